' Checks a road-survey entry form for complete input, shows local help pages in an embedded
' browser, and appends survey log lines to a text file for each link. The method checksave tests
' the text boxes and a set of rating strings, adds one message per failed check to
' fErrorNotComplete's list, and shows that form modally when the shared ietsfalse flag is True.
' Each help button builds a path from dynamicloc, loads it into web1 and calls bringhelptofront,
' and pichelpbut hides both again. Starting a survey resets the distance and station counters and
' enables item logging. loginvitem_Click and LogDistance then append comma-separated GPS records
' to a file named from tLink.
Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Runs every check before showing anything, so the user sees all failing fields at once.
    ''' ietsfalse is only ever set to True here, so the dialog decision also depends on the value
    ''' the flag held before the call.
    ''' </summary>
    Public Sub checksave()
        Dim btRoadWidth, btStartDesc, btEndDesc, btctype1, btEvaluator As Boolean
        Dim btStartKM, btEndKM As Boolean
        btRoadWidth = False
        btStartDesc = False
        btEndDesc = False
        btctype1 = False
        btEvaluator = False
        btStartKM = False
        btEndKM = False

        ' Clearing first means the list holds only the messages from this call, not from earlier
        ' checks.
        fErrorNotComplete.ListBox1.Items.Clear()

        ' Val reads the leading number and gives 0 for text that does not start with one. So
        ' "abc", "0" and "-2" fail, while "3.5" and "3.5m" (Val gives 3.5) pass.
        If (tRoadWidth.Text = "") Or (Val(tRoadWidth.Text) <= 0) Then
            btRoadWidth = False
        Else
            btRoadWidth = True
        End If
        If (tstartdesc.Text = "") Then
            btStartDesc = False
        Else
            btStartDesc = True
        End If
        If (tenddesc.Text = "") Then
            btEndDesc = False
        Else
            btEndDesc = True
        End If

        If (ctype1.Text = "") Then
            btctype1 = False
        Else
            btctype1 = True
        End If

        ' The prompt texts "Evaluator", "Start km" and "End km" count as empty, just like a blank
        ' box.
        If (tevaluator.Text = "") Or (tevaluator.Text = "Evaluator") Then
            btEvaluator = False
        Else
            btEvaluator = True
        End If

        If (tstartkm.Text = "") Or (tstartkm.Text = "Start km") Then
            btStartKM = False
        Else
            btStartKM = True
        End If

        If (tendkm.Text = "") Or (tendkm.Text = "End km") Then
            btEndKM = False
        Else
            btEndKM = True
        End If

        ' Messages are added in this fixed order: evaluator, end km, start km, width,
        ' descriptions, type, then the ratings.
        If btEvaluator = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Evaluator Field")
        End If


        If btEndKM = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road End KM")
        End If

        If btStartKM = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Start KM")
        End If

        If btRoadWidth = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Width Invalid")
        End If

        If btStartDesc = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Start Description Missing")
        End If

        If btEndDesc = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("End description Missing")
        End If

        If btctype1 = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Type Missing")
        End If



        ' Only the first character is tested, so "3 - Fair" passes because Mid gives "3". An empty
        ' string gives "" and fails. General performance accepts 1 to 5, while the gravel,
        ' profile, drainage and riding ratings below accept 0 to 4.
        If Not ((Mid(GeneralPerformance1, 1, 1) = "1") Or (Mid(GeneralPerformance1, 1, 1) = "2") Or (Mid(GeneralPerformance1, 1, 1) = "3") Or (Mid(GeneralPerformance1, 1, 1) = "4") Or (Mid(GeneralPerformance1, 1, 1) = "5")) Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("General Performance")
        End If

        ' Unlike the ratings, Moisture is compared as a whole string, so it must be exactly "0" or
        ' "1". For example, "1 wet" fails.
        If Not (Moisture = "0" Or Moisture = "1") Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Moisture")
        End If

        If Not ((Mid(GravQuantity, 1, 1) = "0") Or (Mid(GravQuantity, 1, 1) = "1") Or (Mid(GravQuantity, 1, 1) = "2") Or (Mid(GravQuantity, 1, 1) = "3") Or (Mid(GravQuantity, 1, 1) = "4")) Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Gravel Quantity")
        End If

        If Not ((Mid(GravQuality, 1, 1) = "0") Or (Mid(GravQuality, 1, 1) = "1") Or (Mid(GravQuality, 1, 1) = "2") Or (Mid(GravQuality, 1, 1) = "3") Or (Mid(GravQuality, 1, 1) = "4")) Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Gravel Quality")
        End If

        If Not ((Mid(RoadProfile, 1, 1) = "0") Or (Mid(RoadProfile, 1, 1) = "1") Or (Mid(RoadProfile, 1, 1) = "2") Or (Mid(RoadProfile, 1, 1) = "3") Or (Mid(RoadProfile, 1, 1) = "4")) Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Profile/Shape")
        End If

        If Not ((Mid(Drainage, 1, 1) = "0") Or (Mid(Drainage, 1, 1) = "1") Or (Mid(Drainage, 1, 1) = "2") Or (Mid(Drainage, 1, 1) = "3") Or (Mid(Drainage, 1, 1) = "4")) Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Drainage")
        End If


        If Not ((Mid(RidingQuality, 1, 1) = "0") Or (Mid(RidingQuality, 1, 1) = "1") Or (Mid(RidingQuality, 1, 1) = "2") Or (Mid(RidingQuality, 1, 1) = "3") Or (Mid(RidingQuality, 1, 1) = "4")) Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Riding Quality")
        End If

        ' ShowDialog is modal, so the caller waits here until the error list form is closed.
        If ietsfalse = True Then
            fErrorNotComplete.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Makes both the browser and the close picture visible and raises them above the other
    ''' controls. The picture is brought forward after the browser so that it stays on top of it.
    ''' </summary>
    Sub bringhelptofront()
        web1.Visible = True
        web1.BringToFront()
        pichelpbut.Visible = True
        pichelpbut.BringToFront()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim linkstring As String
        ' dynamicloc is joined directly to the relative path. With "C:\App\" the result is
        ' "C:\App\HELP-QUARETRA12\generalperformance.htm", so dynamicloc must end with a separator.
        linkstring = dynamicloc & "HELP-QUARETRA12\generalperformance.htm"
        ' WebBrowser.Navigate starts loading the page without waiting for it. The panel is shown
        ' right away and the page fills in when it arrives.
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub pichelpbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim linkstring As String
        ' Same pattern as Button3: dynamicloc is joined to a relative page name under
        ' HELP-QUARETRA12.
        linkstring = dynamicloc & "HELP-QUARETRA12\gravelquantity.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\gravelquality.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\roadprofile.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\drainage.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\ridingquality.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\maintenance.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\moisture.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    ''' <summary>
    ''' Hides the help panel and its close picture. The loaded page stays in web1, so the next
    ''' bringhelptofront without Navigate shows it again.
    ''' </summary>
    Private Sub pichelpbut_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pichelpbut.Click
        pichelpbut.Visible = False
        web1.Visible = False
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\potholes.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\extent.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    ''' <summary>
    ''' Shows the help panel without navigating, so web1 shows whatever page it last loaded.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        bringhelptofront()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\rutting.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\erosiontransverse.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\erosionlongitudinal.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\corrugation.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\loosematerial.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\stoniembed.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\stoniloose.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub


    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\dustiness.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\slipperiness.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\skidresistance.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\trafficability.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim linkstring As String
        linkstring = dynamicloc & "HELP-QUARETRA12\isolatedprobs.htm"
        web1.Navigate(linkstring)
        bringhelptofront()
    End Sub

    ''' <summary>
    ''' Only non-empty text is stored, trimmed, and then saved through rewriteconfig. Clearing the
    ''' box leaves the earlier evaluator value in place.
    ''' </summary>
    Private Sub tevaluator_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tevaluator.Leave
        If tevaluator.Text <> "" Then
            evaluator = Trim(tevaluator.Text)
            rewriteconfig()
        End If
    End Sub

    ''' <summary>
    ''' The configuration is written before Close, so the current settings are saved when the form
    ''' is closed with this button.
    ''' </summary>
    Private Sub ButClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click
        rewriteconfig()
        Me.Close()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Disabling the timer first makes each tick a one-shot. clean then runs once per enable,
        ' and klaargeload is set only after clean returns.
        Timer2.Enabled = False
        clean()
        klaargeload = True

    End Sub

    ''' <summary>
    ''' Appends one inventory record for the item chosen in cInventory, using the current GPS time,
    ''' position, elevation and distance label.
    ''' </summary>
    Private Sub loginvitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginvitem.Click
        Dim fn, capsfn As String

        Dim tline As String
        tline = tLink.Text
        ' Underscores in the link name become '#', so the only '_' left marks the suffix. For
        ' example, "R12_A" gives "R12#A#QUARETRA12#_INVENTORY.txt".
        tline = Replace(tline, "_", "#")
        fn = Trim(tline) & "#" & "QUARETRA12" & "#" & "_" & "INVENTORY.txt"

        ' The file is opened with fn. capsfn collapses doubled backslashes and is used only in the
        ' text shown in lloginv.
        fn = fMain.tDataDirectoryData.Text & "\" & fn
        capsfn = Replace(fn, "\\", "\")

        ' With append set to True, StreamWriter creates the file if it is missing and otherwise
        ' adds to its end. Using closes the file after each record, so every click writes and
        ' releases it.
        Using objWriter As New System.IO.StreamWriter(fn, True)

            ' Field layout: item, time to 3 decimals, latitude and longitude to 7, elevation to 1,
            ' then the distance label. For example, gtime 12.5 and lat -25.7461 become "12.500"
            ' and "-25.7461000".
            objWriter.WriteLine(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
            lloginv.Items.Add(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & " ----> " & capsfn)


        End Using
    End Sub

    ''' <summary>
    ''' Writes the same record layout as loginvitem_Click, but with the literal "Distance" as the
    ''' first field. It shows fn as built, without collapsing backslashes.
    ''' </summary>
    Private Sub LogDistance()
        Dim fn As String

        Dim tline As String
        tline = tLink.Text
        tline = Replace(tline, "_", "#")
        ' Writes to the same QUARETRA12 inventory file as loginvitem_Click.
        fn = Trim(tline) & "#" & "QUARETRA12" & "#" & "_" & "INVENTORY.txt"

        fn = fMain.tDataDirectoryData.Text & "\" & fn

        Using objWriter As New System.IO.StreamWriter(fn, True)
            objWriter.WriteLine("Distance" & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
            lloginv.Items.Add("Distance" & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & fn)
        End Using

    End Sub
    ''' <summary>
    ''' nlarge is set to 0 before the link check, so it is zeroed even when the survey does not
    ''' start.
    ''' </summary>
    Private Sub buttonsurveystarted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonsurveystarted.Click

        nlarge = 0
        ' "Not Selected" is the tLink text that means no link is chosen. The survey will not start
        ' without a link, because the log file name is built from it.
        If tLink.Text = "Not Selected" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        Else
            loginvitem.Enabled = True

            bsurveystarted = True

            buttonsurveystarted.Text = "End Survey"
            buttonsurveystarted.BackColor = Color.Red
            ' The button turns red and reads "End Survey", but it is disabled, so it cannot be
            ' clicked again from this handler.
            buttonsurveystarted.Enabled = False
            ' Distance, station counters and afstand all restart from zero. bfirstcoordinate is
            ' set to True, and the label says "Waiting for GPS" until a coordinate arrives.
            totaldistance = 0
            bfirstcoordinate = True
            afstand = 0
            nStation = 0
            nStation10 = 0

            ltotalafstand.Text = "Waiting for GPS"
        End If

    End Sub


    Private Sub ButReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButReset.Click
        ' Reset uses the same clean routine that the Timer2 tick runs once after start-up.
        clean()
    End Sub

    Private Sub croadlistname_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles croadlistname.SelectedValueChanged

    End Sub
End Class
