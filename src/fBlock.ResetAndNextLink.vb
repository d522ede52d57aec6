' Clears the survey form back to its starting state and moves it to the next link of the current
' road, reloading previously saved ratings for that link. Timer2 fires once after start-up, sets
' klaargeload and calls clean(0), which does nothing until that flag is True. ButNextLink_Click
' takes the road prefix from the link name in tLink and searches fMainGUI's link table for the
' next higher-numbered link with that prefix. It then resets the form through clean(0) and updates
' the shared selection in fMainGUI. Finally it looks the link up in StatusA.txt to find a data
' subfolder, reads the first matching record file into dbutton and dbuttonExtent, redraws the
' buttons from them and calls Calculate_VCI and writematrix.
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form only when option1 is 0; any other value leaves everything untouched. Because
    ''' it overwrites the link name, km fields, ratings and all selection flags, callers must clear
    ''' first and write new values afterwards, as ButNextLink_Click does.
    ''' </summary>
    Private Sub clean(ByVal option1 As Integer)
        Dim g As Integer, n As Integer
        ' Returns without resetting anything until Timer2_Tick has set klaargeload to True.
        If Not klaargeload Then Exit Sub
        Select Case option1
            Case 0
                lgpsfix.BackColor = Color.Red
                lgpsfix.Text = "No Fix"
                ltotalafstand.Text = "Survey not Started"
                tLink.Text = "Not Selected"
                roadlisterrors.Items.Clear()
                bfirstcoordinate = True
                totaldistance = 0
                afstand = 0
                nstation = 0
                nstation10 = 0
                butExit.Enabled = True
                loginvitem.Enabled = False
                bsurveystarted = False
                buttonsurveystarted.BackColor = Color.LightGreen
                buttonsurveystarted.Enabled = True
                ButPrevLink.Visible = True : ButNextLink.Visible = True
                lloginv.Items.Clear()
                troadtype.Text = ""
                tregion.Text = ""

                magsave = False
                ' Rating buttons show their state through their image, so each is cleared by
                ' assigning its OFF bitmap.
                f18vgood.Image = bf18vgoodOFF
                f18vgoodgood.Image = bf18vgoodgoodOFF
                f18good.Image = bf18goodOFF
                f18goodfair.Image = bf18goodfairOFF
                f18fair.Image = bf18fairOFF
                f18fairpoor.Image = bf18fairpoorOFF
                f18poor.Image = bf18poorOFF
                f18poorvpoor.Image = bf18poorvpoorOFF
                f18vpoor.Image = bf18vpoorOFF
                chf18corrugation.Checked = False
                chf18patching.Checked = False
                chf18potholes.Checked = False
                chf18undulation.Checked = False
                f19vgood.Image = BF19vgoodOFF
                f19vgoodgood.Image = BF19vgoodgoodOFF
                f19good.Image = BF19goodOFF
                f19goodfair.Image = BF19goodfairOFF
                f19fair.Image = BF19fairOFF
                f19fairpoor.Image = BF19fairpoorOFF
                f19poor.Image = BF19poorOFF
                f19poorvpoor.Image = BF19poorvpoorOFF
                f19vpoor.Image = BF19vpoorOFF
                chf19bleeding.Checked = False
                chf19polished.Checked = False
                bf20adequate.Image = Bf20adequateOFF
                bf20inadequate.Image = Bf20inadequateOFF
                bf20warning.Image = Bf20warningOFF
                chf20alignment.Checked = False
                chf20rutting.Checked = False
                chf20shoulders.Checked = False
                chf20sidedrains.Checked = False
                bf21none.Image = Bf21noneOFF
                bf21safe.Image = Bf21safeOFF
                bf21warning.Image = Bf21warningOFF
                bf21unsafe.Image = Bf21unsafeOFF
                chf21edge.Checked = False
                chf21eroded.Checked = False
                chf21lgravel.Checked = False
                chf21narrow.Checked = False
                chf21qgrowth.Checked = False
                chf21steep.Checked = False
                chf21toohigh.Checked = False
                f22none.Image = Bf22noneOFF
                f22vgood.Image = Bf22vgoodOFF
                f22fair.Image = Bf22fairOFF
                f22vpoor.Image = Bf22vpoorOFF
                bverypoor.Image = BUTOVERALLPAVEMENTverypoorOFF
                bpoorvpoor.Image = BUTOVERALLPAVEMENTvpoorpoorOFF
                bpoor.Image = BUTOVERALLPAVEMENTpoorOFF
                bfairpoor.Image = BUTOVERALLPAVEMENTfairpoorOFF
                bfair.Image = BUTOVERALLPAVEMENTfairOFF
                bgoodfair.Image = BUTOVERALLPAVEMENTgoodfairOFF
                bgood.Image = BUTOVERALLPAVEMENTgoodOFF
                bvgoodgood.Image = BUTOVERALLPAVEMENTvgoodgoodOFF
                bverygood.Image = BUTOVERALLPAVEMENTverygoodOFF
                attentionnone.Checked = False
                ' cagloss defaults to its second entry, index 1, while the other combos default to
                ' index 0, so cagloss needs at least two items and the others at least one, or
                ' Items() throws.
                cagloss.Text = cagloss.Items(1)
                cblockstab.Text = cblockstab.Items(0)
                clongslip.Text = clongslip.Items(0)
                cpatch.Text = cpatch.Items(0)
                ctrafcls.Text = ctrafcls.Items(0)
                csurftype.Text = csurftype.Items(0)
                cterrain.Text = cterrain.Items(0)
                croadcls.Text = croadcls.Items(0)
                cpavestruct.Text = cpavestruct.Items(0)
                cpavestructage.Text = cpavestructage.Items(0)
                cpavesurfage.Text = cpavesurfage.Items(0)
                csurftype.Text = csurftype.Items(0)
                cclimate.Text = cclimate.Items(0)
                cf1.Text = cf1.Items(0)
                cff2.Text = cff2.Items(0)
                croadcat.Text = croadcat.Items(0)
                cmbShape.Text = cmbShape.Items(0)
                cmbLayPattern.Text = cmbLayPattern.Items(0)
                cmbChamfers.Text = cmbChamfers.Items(0)
                battentionroutinea.Image = BUTattentionAOFF
                battentionroutineb.Image = BUTattentionBOFF
                battentionroutinec.Image = BUTattentionCOFF
                battentionresealA.Image = BUTattentionAOFF
                battentionresealB.Image = BUTattentionBOFF
                battentionresealC.Image = BUTattentionCOFF
                battentionlrehabA.Image = BUTattentionAOFF
                battentionlrehabB.Image = BUTattentionBOFF
                battentionlrehabC.Image = BUTattentionCOFF
                battentionhrehabA.Image = BUTattentionAOFF
                battentionhrehabB.Image = BUTattentionBOFF
                battentionhrehabC.Image = BUTattentionCOFF

                ' Zeroes the whole rating matrix, rows 0 to 53 and columns 0 to 5, before
                ' writematrix runs on it.
                For g = 0 To 53
                    dbuttonExtent(g) = 0
                    For n = 0 To 5
                        dbutton(g, n) = 0
                    Next
                Next
                writematrix()

                ' Redraws rows 3 to 17 with degree 0 for columns 1 to 5; the extent call takes
                ' only the row, so it is simply repeated five times per row.
                For g = 3 To 17
                    For n = 1 To 5
                        Call ShowButtonDegree(g, n, 0)
                        Call ShowButtonExtent(g, 0)
                    Next
                Next
                ' Rows 50 to 53 get their degree buttons redrawn but no extent call.
                For g = 50 To 53
                    For n = 1 To 5
                        Call ShowButtonDegree(g, n, 0)
                    Next
                Next

                ' The header fields get their prompt text back, shown in dark blue.
                tRoadNo.ForeColor = Color.DarkBlue : tRoadNo.Text = "Road No"
                tStartkm.ForeColor = Color.DarkBlue : tStartkm.Text = "Start KM"
                tStartDesc.ForeColor = Color.DarkBlue : tStartDesc.Text = "Start DESC"
                tEndDesc.ForeColor = Color.DarkBlue : tEndDesc.Text = "END DESC"
                tEndkm.ForeColor = Color.DarkBlue : tEndkm.Text = "END KM"

                tattentionother.ForeColor = Color.DarkBlue : tattentionother.Text = "Enter any relevant information about road attention here"

                csurftype.Text = csurftype.Items(0)
                cclimate.Text = cclimate.Items(0)
                cmbShape.Text = cmbShape.Items(0)
                cmbLayPattern.Text = cmbLayPattern.Items(0)
                cmbChamfers.Text = cmbChamfers.Items(0)
                cf1.Text = cf1.Items(0)
                cff2.Text = cff2.Items(0)

                ' Clears every gekies flag: the d and e pairs for rows 3 to 17, the single ones
                ' for 18 to 22 and 50 to 52, and the header flags below.
                f3dgekies = False
                f4dgekies = False
                f5dgekies = False
                f6dgekies = False
                f7dgekies = False
                f8dgekies = False
                f9dgekies = False
                f10dgekies = False
                f11dgekies = False
                f12dgekies = False
                f13dgekies = False
                f14dgekies = False
                f15dgekies = False
                f16dgekies = False
                f17dgekies = False
                f3egekies = False
                f4egekies = False
                f5egekies = False
                f6egekies = False
                f7egekies = False
                f8egekies = False
                f9egekies = False
                f10egekies = False
                f11egekies = False
                f12egekies = False
                f13egekies = False
                f14egekies = False
                f15egekies = False
                f16egekies = False
                f17egekies = False
                f18gekies = False
                f19gekies = False
                f20gekies = False
                f21gekies = False
                f22gekies = False
                f50gekies = False
                f51gekies = False
                f52gekies = False

                overallpavementgekies = False
                attentiongekies = False
                roadgekies = False
                startgekies = False
                regiongekies = False
                roadtypegekies = False
                endgekies = False

                chpatchcuttings.Checked = False
                chpatchgeneral.Checked = False
                chpatchgradients.Checked = False
                chpatchstruct.Checked = False
                chpatchvalleys.Checked = False
                chfailcuttings.Checked = False
                chfailgeneral.Checked = False
                chfailgradients.Checked = False
                chfailstruct.Checked = False
                chfailvalleys.Checked = False
                ' Returns the view to the first tab once all values are cleared.
                TabControl1.SelectTab(0)

                tRoadName.Text = "" : tComments.Text = ""
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' One-shot start-up tick: the timer is disabled first so this body runs once, and klaargeload
    ''' must be set before clean(0) because clean exits immediately while it is False.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


        Timer2.Enabled = False
        klaargeload = True
        tLink.Text = "Not Selected"

        clean(0)

    End Sub
    ''' <summary>
    ''' Appends the message to roadlisterrors only when errorbox is 0; any other errorbox value
    ''' drops it.
    ''' </summary>
    Public Sub write_error(ByVal hello As String, ByVal errorbox As Integer)

        Select Case errorbox
            Case 0
                roadlisterrors.Items.Add(hello)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Link names are expected as prefix_number; the search picks the lowest existing number above
    ''' the current one, so gaps in the numbering are skipped, and then loads saved data for the
    ''' chosen link.
    ''' </summary>
    Private Sub ButNextLink_Click(sender As Object, e As EventArgs) Handles ButNextLink.Click
        Dim drow As Integer, i As Long, no As String, nostart As String, nostart1 As String, oldsnr As Long, newsnr As Long, u As Long
        Dim no1 As String, snr As String, oldlinkname As String, now As String, bnextlinkfound As Boolean = False, nextlinkno As Integer, afo As Integer

        oldsnr = fMainGUI.nSelectedLink

        ' Both fMainGUI's selection index and tLink must show a selected link; if either check
        ' fails, the click ends with a message.
        If fMainGUI.nSelectedLink <= 0 Then
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)
            Exit Sub
        End If
        If tLink.Text = "Not Selected" Then
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)
            Exit Sub
        End If

        ' Links(row, 0) is the key into gps_Link; further down, oldsnr is reused as a plain Links
        ' row number.
        oldsnr = fMainGUI.Links(fMainGUI.nSelectedLink, 0)

        oldlinkname = fMainGUI.gps_Link(oldsnr)

        ' ListLinks collects the candidate links, and ListBox3 receives a trace line for every
        ' comparison made in the search.
        ListLinks.Items.Clear()
        ListBox3.Items.Clear()

        'No next link as end of road, so find link names with same prefix(road name) by looping through links with _ and adding to listlinks each time

        drow = InStr(tLink.Text, "_") : If drow <= 2 Then
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & drow)
            Exit Sub
        End If

        ' Example: for R12_003 the underscore is at position 4, giving no = R12, no1 = 003 and
        ' nextlinkno = 3. The guard above rejects names with no underscore or with a prefix
        ' shorter than two characters.
        no = Mid(tLink.Text, 1, drow - 1)
        no1 = Mid(tLink.Text, drow + 1)
        nextlinkno = Val(no1)


        ' Every Links row whose name has the same prefix is listed as "row name", e.g. "7
        ' R12_004"; the search later reads back the row number, not the gps_Link key.
        For i = 1 To fMainGUI.nLinks
            oldsnr = (fMainGUI.Links(i, 0))
            drow = InStr(fMainGUI.gps_Link(oldsnr), "_") : If drow > 1 Then
                nostart = Mid(fMainGUI.gps_Link(oldsnr), 1, drow - 1)
                If no = nostart Then
                    ListLinks.Items.Add(i & " " & fMainGUI.gps_Link(oldsnr))
                End If
            End If
        Next i

        ' Now check the list of links with the prefix, but start numbers sequentialy increasing from the next to the selected link

        snr = tLink.Text
        Dim ii As Integer

        ' Tries each number from nextlinkno + 1 up to 999, zero-padded to three digits: for
        ' R12_003 it tries R12_004, then R12_005 and so on. Only names whose suffix is written
        ' with three digits can match.
        For i = nextlinkno + 1 To 999
            snr = no & "_" + Format(i, "000")

            'Loop checking for name
            For ii = 0 To ListLinks.Items.Count - 1
                ' Each entry splits at its first space: the row number before it goes to oldsnr
                ' and the link name after it goes to nostart.
                drow = InStr(ListLinks.Items(ii), " ")

                nostart = Mid(ListLinks.Items(ii), drow + 1)
                oldsnr = Val(Mid(ListLinks.Items(ii), 1, drow - 1))
                ListBox3.Items.Add("----" & nostart & " " & oldsnr)
                If nostart = snr Then
                    bnextlinkfound = True
                    Exit For
                End If
            Next
            ' On a match, oldsnr still holds the matched entry's Links row, and the code below
            ' relies on that.
            If bnextlinkfound Then Exit For
        Next

        If bnextlinkfound Then
            ' clean(0) wipes tLink and the km fields, so it must run before the new link's values
            ' are written.
            clean(0)
            tLink.Text = snr
            tStartkm.Text = "0.000"
            ' Links(row, 2) is divided by 1000 and shown with three decimals, so 2345 becomes
            ' 2.345.
            If oldsnr > 0 Then tEndkm.Text = Format(fMainGUI.Links(oldsnr, 2) / 1000, "#0.000")
            ' Updates the shared selection in fMainGUI so that later clicks continue from this
            ' link.
            fMainGUI.nSelectedLink = oldsnr
            fMainGUI.LSelectedLink.Text = tLink.Text

        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If

        'Laai data

        Dim fi As String, s As String
        Dim gdatadirectory As String, g1 As String
        Dim databasefolder As String, ekst As String, filesarray() As String, b As Boolean, betaling As String
        now = tLink.Text

        ' Underscores become # to match the data file names, so R12_004 gives R12#004.
        now = Replace(now, "_", "#")

        ' StatusA.txt in the start-up folder links a village and link name to a data subfolder
        ' held in field 8.
        fi = Application.StartupPath & "\StatusA.txt"

        s = "" : b = False : betaling = "" : ekst = "" : gdatadirectory = ""

        ' If the file is missing, b stays False, nothing is loaded and the form stays cleared.
        If IO.File.Exists(fi) Then
            Using ReadFile As New System.IO.StreamReader(fi)
                Do While ReadFile.Peek <> -1
                    s = ReadFile.ReadLine
                    ' Each line goes through sansSpace before it is split on commas, and the
                    ' village and link from the form go through it too, so both sides are compared
                    ' alike.
                    filesarray = Split(sansSpace(s), ",")
                    If UBound(filesarray) < 8 Then Continue Do
                    ' Lines with fewer than nine comma fields, blank ones included, are skipped;
                    ' field 8 is the data subfolder.
                    If Trim(filesarray(4)) = "TMHBP" And Trim(filesarray(7)) = "DONE" And Trim(filesarray(2)) = sansSpace(tVillageName.Text) And Trim(filesarray(3)) = sansSpace(tLink.Text) Then
                        ' The first DONE line wins. The file is reopened for a PART pass only if
                        ' no DONE line was found, so DONE always takes priority over PART for the
                        ' same link.
                        b = True
                        betaling = filesarray(8)
                        Exit Do
                    End If
                Loop
            End Using
            If Not b Then
                Using ReadFile As New System.IO.StreamReader(fi)
                    Do While ReadFile.Peek <> -1
                        s = ReadFile.ReadLine
                        filesarray = Split(sansSpace(s), ",")
                        If UBound(filesarray) < 8 Then Continue Do
                        If Trim(filesarray(4)) = "TMHBP" And Trim(filesarray(7)) = "PART" And Trim(filesarray(2)) = sansSpace(tVillageName.Text) And Trim(filesarray(3)) = sansSpace(tLink.Text) Then
                            b = True
                            betaling = filesarray(8)
                            Exit Do
                        End If
                    Loop
                End Using
            End If
        End If


        If b Then
            ' The path is built from the part of fMain.tDataDirectoryData that comes before its
            ' first \data; if that text has no \data, nothing is loaded.
            drow = InStr(fMain.tDataDirectoryData.Text, "\data")
            If drow > 0 Then

                ekst = Mid(fMain.tDataDirectoryData.Text, 1, drow - 1)

                gdatadirectory = ekst & "\data\" & betaling
                ' Example: link R12_004 with subfolder S gives the pattern
                ' ...\data\S\R12#004#TMHBP#*.txt.
                databasefolder = gdatadirectory & "\" & Trim(now) & "#TMHBP#" & "*.txt"

                s = Dir(databasefolder, vbNormal)

                While s <> ""
                    ' Files whose names contain INVENTORY are passed over by fetching the next Dir
                    ' result.
                    If s.Contains("INVENTORY") Then
                        s = Dir()
                        Continue While

                    End If

                    g1 = gdatadirectory & "\" & s
                    ' Only the first other file that Dir returns is read, because Exit While below
                    ' ends the loop after it.
                    ReadInitialValuesFromFile(g1)

                    ' Only non-zero cells are redrawn, since clean(0) has already zeroed the
                    ' matrix; rows 0 to 22 and 50 to 53 are covered.
                    For i = 0 To 22
                        For u = 0 To 5
                            If dbutton(i, u) <> 0 Then Call ShowButtonDegree(i, u, 0)
                        Next
                        If dbuttonExtent(i) <> 0 Then Call ShowButtonExtent(i, dbuttonExtent(i))

                    Next
                    For i = 50 To 53
                        For u = 0 To 5
                            If dbutton(i, u) <> 0 Then Call ShowButtonDegree(i, u, 0)
                        Next
                    Next

                    ' Calculate_VCI and writematrix run only after the buttons reflect the file's
                    ' values.
                    Call Calculate_VCI()
                    Call writematrix()
                    Exit While

                End While
            End If
        Else

        End If

    End Sub
End Class
