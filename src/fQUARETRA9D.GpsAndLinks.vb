' Keeps a road-inventory survey form in step with the GPS readings shown on fMain, and turns them
' into distance travelled along a road link. Timer1_Tick copies the position on each tick. Once a
' survey is started, it writes a start record to a per-link inventory file and then adds up the
' distances between accepted fixes, which come from fMain.getdWGS84. It beeps every 100 m, and
' every 10 m it logs the distance and may take a photo. Timer2_Tick runs once after loading: it
' marks the form loaded and calls clean(0), which resets survey state and controls and then calls
' readconfig to restore the fields that rewriteconfig saved. The next and previous link buttons
' search fMainGUI's link table for the neighbouring link number on the same road and reset the
' form for that link.
Imports System.IO

Partial Public Class fQUARETRA9D
    Inherits Form

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick

        ' Each tick mirrors fMain's labels and parses them with Val, so a label that is not
        ' numeric gives 0 rather than an error.
        ltyd.Text = fMain.ltyd.Text
        gtime = Val(ltyd.Text)

        llat.Text = fMain.llat.Text
        lat = Val(llat.Text)

        llon.Text = fMain.llon.Text
        lon = Val(llon.Text)

        lelev.Text = fMain.lelev.Text
        elev = Val(lelev.Text)

        lgpsfix.BackColor = fMain.lgpsfix.BackColor
        lgpsfix.Text = fMain.lgpsfix.Text

        If bsurveystarted Then

            ' nlarge counts consecutive ticks whose step was over 50 m, and any accepted step
            ' resets it to 0. More than 200 rejected ticks in a row end the survey, zero the
            ' distances and reset the whole form through clean(0).
            If nlarge > 200 Then
                bsurveystarted = False
                MsgBox("The GPS distance jumped more that 50m and could not recover within 30 seconds", MsgBoxStyle.Critical)
                afstand = 0
                totaldistance = 0
                clean(0)
                bfirstcoordinate = True
                Exit Sub
            End If

            If bsurveystarted Then
                ' The chainage shown is in km: metres divided by 1000, plus the start km typed in
                ' tStartkm. For example, 2350 m with a start of 1.5 shows "3.850". The "Start km"
                ' placeholder text parses to 0.
                ltotalafstand.Text = Format((totaldistance / 1000 + Val(tStartkm.Text)), "#0.000")

                If bfirstcoordinate Then
                    ' # for _ in link names for filenames
                    Dim v1name As String = tLink.Text
                    v1name = Replace(v1name, "_", "#")
                    ' For example, link "R101_003" gives the file "R101#003#QUARETRA9D#_INVENTORY.txt".
                    Dim sfile As String = Trim(v1name) & "#" & Trim("QUARETRA9D") & "#" & Trim("_INVENTORY.txt")
                    ' The file goes in fMain's data directory and is opened for appending, so each
                    ' survey start adds a line to an existing inventory file instead of replacing
                    ' it.
                    sfile = fMain.tDataDirectoryData.Text & "\" & sfile

                    Using w2 As StreamWriter = New StreamWriter(sfile, True)
                        w2.WriteLine("Survey Started," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Me.ltotalafstand.Text)
                        ' The same record is shown in lloginv with the target path appended, so
                        ' the operator can see where it was written.
                        lloginv.Items.Add("Survey Started," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Me.ltotalafstand.Text & "---->" & sfile)
                    End Using
                    Beep()

                    If bUseCamera = True Then
                        TakePhoto()
                    End If

                    ' The first fix only writes the start record and adds no distance, because
                    ' there is no earlier point yet; it still sets oldlat/oldlon below for the
                    ' next tick.
                    bfirstcoordinate = False
                Else
                    If fMain.bbDebug Then
                        ' In debug mode every tick counts 1.1 m whatever the GPS says, so a 10 m
                        ' log falls due about every tenth tick.
                        afstand = 1.1
                    Else
                        afstand = fMain.getdWGS84(lat, oldlat, lon, oldlon)
                        ' A step over 50 m is rejected. The sub exits before the old position is
                        ' updated, so the next tick measures from the last accepted point again.
                        If afstand > 50 Then
                            nlarge += 1 ' Nalainvdist jumped more than 50 metres
                            Exit Sub
                        End If
                    End If
                    nlarge = 0
                    totaldistance += afstand
                    ltotalafstand.Text = Format((totaldistance / 1000 + Val(tStartkm.Text)), "#0.000")

                    ' clean(0) sets nstation and nstation10 to 0, so the first measured tick meets
                    ' both tests (0 >= 0). Each crossing raises its counter by only one. For
                    ' example, with nstation10 = 10 and totaldistance = 105, the 10 m test passes
                    ' (105 >= 100), one record is logged, nstation10 becomes 11, and the next
                    ' record needs 110 m; a larger jump is caught up one mark per tick.
                    If totaldistance >= 100 * nstation Then
                        Beep()
                        nstation += 1
                    End If
                    If totaldistance >= 10 * nstation10 Then
                        LogDistance()
                        If bUseCamera = True Then
                            TakePhoto()
                        End If
                        nstation10 += 1
                    End If
                End If

                ' The previous position is stored only for the first fix and for accepted steps.
                oldlat = lat
                oldlon = lon
                oldelev = elev
                oldgtime = gtime
            End If

        End If
    End Sub
    ''' <summary>
    ''' Reads configfile line by line. For each key found anywhere in a line, it keeps the text
    ''' after the first "=": Mid is 1-based, so IndexOf + 2 is the first character after the "=",
    ''' and the length argument runs past the end, so the rest of the line is kept. A key that
    ''' appears again later overwrites the earlier value.
    ''' </summary>
    Private Sub readconfig()
        Using reader As StreamReader = New StreamReader(configfile)
            Dim v As String = reader.ReadLine
            Do Until v Is Nothing

                If v.IndexOf(Trim("Evaluator=")) > -1 Then
                    tAssessor.Text = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("Road Width=")) > -1 Then
                    tRoadWidth.Text = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("Road Type=")) > -1 Then
                    troadtype.Text = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("Shoulder Width=")) > -1 Then
                    tshoulderwidth.Text = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("DM=")) > -1 Then
                    ' DM, LM, LMs and LINK go into fields instead of controls; DM, LM and LMs are
                    ' used by the LM decision below.
                    SelectedDM = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("LM=")) > -1 Then
                    SelectedLM = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("LMs=")) > -1 Then
                    SelectedLMs = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                If v.IndexOf(Trim("LINK=")) > -1 Then
                    SelectedLink = Mid(v, (v.IndexOf("=")) + 2, v.Length - 1)
                End If
                v = reader.ReadLine
            Loop
        End Using

        ' An fMain LM beginning with ALL means no LM restriction, as the map reads it: the form
        ' keeps its district, LM and LMs, so a link picked on the map keeps its district and LM.
        ' Otherwise, when the saved LM differs from the one on fMain, the saved LMs and assessor are
        ' dropped and the district comes from the table below. An LM not in the table leaves
        ' tDistrict unchanged.
        If Mid(UCase(fMain.LabelLM.Text), 1, 3) = "ALL" Then
        ElseIf Not SelectedLM = fMain.LabelLM.Text Then
            tLM.Text = fMain.LabelLM.Text
            tLMs.Text = "None"
            tAssessor.Text = "None"

            'SMALL LOCAL MUNICIPALITIES

            If tLM.Text = "MAKHADO" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "MUTALE" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "MUSINA" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "THULAMELA" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "BLOUBERG" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "AGANANG" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "MOLEMOLE" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "POLOKWANE" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "LEPELLENKUMPI" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "MOGALAKWENA" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "LEPHALALE" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "MODIMOLLE" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "THABAZIMBI" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "BELABELA" Then tDistrict.Text = "WATERBERG"


            If tLM.Text = "MARULENG" Then tDistrict.Text = "MOPANI"   'TZANEEN
            If tLM.Text = "GREATERTZANEEN" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERGIYANI" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERLETABA" Then tDistrict.Text = "MOPANI"

            If tLM.Text = "FETAKGOMO" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "GREATERTUBATSE" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "MAKHUDUTHAMAGA" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "ELIASMOTSOALEDI" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "GREATERMARBLEHALL" Then tDistrict.Text = "SEHUKHUNE"


        Else
            ' The saved LM matches fMain's, so the saved LM, LMs and district are restored as they
            ' were.
            tLM.Text = SelectedLM
            tLMs.Text = SelectedLMs
            tDistrict.Text = SelectedDM
        End If

    End Sub
    ''' <summary>
    ''' Overwrites configfile with one key=value line per field, in the form readconfig parses back.
    ''' </summary>
    Private Sub rewriteconfig()

        Using w As StreamWriter = New StreamWriter(configfile)
            w.WriteLine("Evaluator=" & tAssessor.Text)
            w.WriteLine("Road Width=" & tRoadWidth.Text)
            w.WriteLine("Road Type=" & troadtype.Text)
            w.WriteLine("Shoulder Width=" & tshoulderwidth.Text)
            w.WriteLine("DM=" & tDistrict.Text)
            w.WriteLine("LM=" & tLM.Text)
            w.WriteLine("LMs=" & tLMs.Text)

            w.WriteLine("LINK=" & tLink.Text)

        End Using

    End Sub
    ''' <summary>
    ''' Does nothing until Timer2_Tick has set klaargeload, so calls made while the form is still
    ''' loading are ignored. Only option1 = 0 is handled.
    ''' </summary>
    Private Sub clean(ByVal option1 As Integer)
        'option1 = 0 basic start

        If Not klaargeload Then
            Exit Sub
        End If

        If (option1 = 0) Then
            lgpsfix.BackColor = Color.Red
            lgpsfix.Text = "No Fix"
            ltotalafstand.Text = "Survey not Started"
            tLink.Text = "Not Selected"
            roadlisterrors.Items.Clear()
            bfirstcoordinate = True
            totaldistance = 0.0
            afstand = 0.0
            nstation = 0
            nstation10 = 0
            butExit.Enabled = True
            loginvitem.Enabled = False
            bsurveystarted = False
            buttonsurveystarted.BackColor = Color.LightGreen
            buttonsurveystarted.Enabled = True
            lloginv.Items.Clear()       'listbox sigbaar.  nael log.


            troadtype.Text = ""
            tregion.Text = ""


            magsave = False


            attentionnone.Checked = False


            ' Each combo box goes back to its first list item; this needs every list to hold at
            ' least one item.
            cblockstab.Text = cblockstab.Items.Item(0)
            clongslip.Text = clongslip.Items.Item(0)
            cpatch.Text = cpatch.Items.Item(0)
            ctrafcls.Text = ctrafcls.Items.Item(0)
            cterrain.Text = cterrain.Items.Item(0)
            croadcls.Text = croadcls.Items.Item(0)

            cpavestruct.Text = cpavestruct.Items.Item(0)
            cpavestructage.Text = cpavestructage.Items.Item(0)
            cpavesurfage.Text = cpavesurfage.Items.Item(0)
            cclimate.Text = cclimate.Items.Item(0)
            croadcat.Text = croadcat.Items.Item(0)


            Dim m As Integer = 0
            Dim n As Integer

            ' Clears dbuttonExtent and dbutton for rows 0 to 122 and columns 0 to 5 before
            ' writematrix. Only rows 3 to 17, 31 and 71 are then redrawn with degree and extent 0.
            Do Until m > 122
                dbuttonExtent(m) = 0
                For n = 0 To 5
                    dbutton(m, n) = 0
                Next
                m += 1
            Loop

            Call writematrix()

            For m = 3 To 17
                For n = 1 To 5
                    ShowButtonDegree(m, n, 0)
                    ShowButtonExtent(m, 0)
                Next
            Next

            m = 31
            For n = 1 To 5
                ShowButtonDegree(m, n, 0)
                ShowButtonExtent(m, 0)
            Next
            m = 71
            For n = 1 To 5
                ShowButtonDegree(m, n, 0)
                ShowButtonExtent(m, 0)
            Next
            StartValues()


            tRoadNo.ForeColor = Color.DarkBlue
            tRoadNo.Text = "Road No"

            tStartkm.ForeColor = Color.DarkBlue
            tStartkm.Text = "Start km"

            tStartDesc.ForeColor = Color.DarkBlue
            tStartDesc.Text = "Start Description"

            tEndDesc.ForeColor = Color.DarkBlue
            tEndDesc.Text = "End Description"

            tEndkm.ForeColor = Color.DarkBlue
            tEndkm.Text = "End km"

            'Pavement puntjies
            tAttentionOther.ForeColor = Color.DarkBlue
            tAttentionOther.Text = "Enter any relevant information about road attention here"

            cclimate.Text = cclimate.Items(0)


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

            ' readconfig runs after the fields are blanked, so the saved assessor, road width,
            ' road type and shoulder width refill them.
            readconfig()


            TabControl1.SelectTab(0)
        End If
    End Sub
    ''' <summary>
    ''' Haversine distance. a5 is the square root of the haversine term, and 2·atan(a5/√(1−a5²))
    ''' equals 2·asin(a5); the result is scaled by a radius of 6356.752 km and returned in metres.
    ''' Despite their names, lat1 and lon1 hold the two latitudes and lat3 and lon3 the two
    ''' longitudes. A value out of range becomes 0, and longitudes below 0 count as out of range.
    ''' Example: latitudes 0.001° apart at the same longitude give 1.74533e-5 rad × 6356752 ≈ 110.9
    ''' m.
    ''' </summary>
    Private Function getdWGS84(ByVal lat As Object, ByVal olat As Object, ByVal lon As Object, ByVal olon As Object) As Double
        Dim PI As Double = 3.141592653589793

        If lat < -90 Or lat > 90 Then lat = 0
        If olat < -90 Or olat > 90 Then olat = 0
        If lon < 0 Or lon > 360 Then lon = 0
        If olon < 0 Or olon > 360 Then olon = 0

        Dim lat1 As Double = lat * (PI / 180)
        Dim lon1 As Double = olat * (PI / 180) '// radians

        Dim lat3 As Double = lon * (PI / 180)
        Dim lon3 As Double = olon * (PI / 180)  '// radians

        Dim a1 As Double = (lat1 - lon1) / 2
        Dim a2 As Double = (lat3 - lon3) / 2
        Dim a3 As Double = Math.Pow(Math.Sin(a1), 2)
        Dim a34 As Double = Math.Pow(Math.Sin(a2), 2)
        Dim a5 As Double = Math.Pow(a3 + Math.Cos(lat1) * Math.Cos(lon1) * a34, 0.5)
        Dim a6 As Double = 2 * Math.Atan(a5 / Math.Pow(1 - Math.Pow(a5, 2), 0.5))

        Return a6 * 6356.752 * 1000    '//CORRECT FOR SOUTH AFRICA


    End Function
    ''' <summary>
    ''' Disables itself first so it runs only once. It sets klaargeload before clean(0) because
    ''' clean exits while that flag is False.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

        Timer2.Enabled = False

        klaargeload = True
        tLink.Text = "Not Selected"

        clean(0)

        ' Selects the tenth item of cmbRA, so that list needs at least ten entries.
        cmbRA.Text = cmbRA.Items.Item(9)

    End Sub
    ''' <summary>
    ''' Only errorbox 0 has an effect, which is to add the message to roadlisterrors; other values
    ''' are ignored.
    ''' </summary>
    Sub write_error(ByVal hello As String, ByVal errorbox As Integer)


        Select Case errorbox
            Case 0
                roadlisterrors.Items.Add(hello)

        End Select


    End Sub

    ''' <summary>
    ''' Link names take the form road_number. The road is the text before the first underscore, and
    ''' the number is Val of the rest: "R101_003" gives road "R101" and number 3. An underscore at
    ''' position 1 or 2, or no underscore, is rejected.
    ''' </summary>
    Private Sub ButNextLink_Click(sender As System.Object, e As System.EventArgs) Handles ButNextLink.Click
        Dim j As Integer
        Dim k As Long
        Dim J_Link As String

        Dim J_Chosen_Link As Long = fMainGUI.nSelectedLink
        Dim J_Selected_Link As Long
        Dim J_Road As String
        Dim J_Road_Extract As String
        Dim J_Link_Split As String
        Dim J_New_Link_No As Integer

        Dim b_Link_Found As Boolean = False

        Dim iG As Integer

        Dim nLink As Long
        Dim nItem As Integer

        If fMainGUI.nSelectedLink <= 0 Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)
            Exit Sub
        End If

        If tLink.Text = "Not Selected" Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)
            Exit Sub
        End If


        J_Selected_Link = fMainGUI.Links(J_Chosen_Link, 0)
        J_Road = fMainGUI.gps_Link(J_Selected_Link)
        ListLinks.Items.Clear()
        ListBox3.Items.Clear()


        j = InStr(tLink.Text, "_")
        If j <= 2 Then
            Beep()
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & j)
            Exit Sub
        End If

        J_Road = Mid(tLink.Text, 1, j - 1)
        J_Link_Split = Mid(tLink.Text, (j + 1))
        J_New_Link_No = Val(J_Link_Split)


        ' Links(k, 0) maps position k to an index into gps_Link. Each matching link is listed as
        ' "k name" so that k can be read back later to look up Links(k, 2).
        For k = 1 To fMainGUI.nLinks
            J_Selected_Link = fMainGUI.Links(k, 0)
            j = InStr(fMainGUI.gps_Link(J_Selected_Link), "_")
            If j > 1 Then
                J_Road_Extract = Mid(fMainGUI.gps_Link(J_Selected_Link), 1, j - 1)
                If J_Road = J_Road_Extract Then

                    ListLinks.Items.Add(k & " " & fMainGUI.gps_Link(J_Selected_Link))
                End If
            End If
        Next
        J_Link = tLink.Text
        ' Tries each following number in three-digit form ("R101_004", "R101_005", … up to 999),
        ' so gaps in the numbering are skipped. The first match jumps to L70 with nLink holding
        ' its position k. ListBox3 records every comparison made.
        For iG = J_New_Link_No + 1 To 999
            J_Link = J_Road & "_" + Format(iG, "000")

            For nItem = 0 To ListLinks.Items.Count - 1
                j = InStr(ListLinks.Items(nItem), " ")
                J_Road_Extract = Mid(ListLinks.Items(nItem), (j + 1))
                nLink = Val(Mid(ListLinks.Items(nItem), 1, j - 1))
                ListBox3.Items.Add("----" & J_Road_Extract & " " & nLink)

                If J_Road_Extract = J_Link Then ' Found object
                    b_Link_Found = True
                    GoTo L70
                End If
            Next

        Next
L70:

        If b_Link_Found Then
            ' clean(0) sets tLink back to "Not Selected" and reruns readconfig, so the new link
            ' and kms are filled in after it. The end km is Links(nLink, 2) / 1000, so 2450 shows
            ' "2.450".
            clean(0)

            tLink.Text = J_Link
            tStartkm.Text = "0.000"
            If nLink > 0 Then
                tEndkm.Text = Format(fMainGUI.Links(nLink, 2) / 1000, "#0.000")
            End If
            ' Storing the new position in fMainGUI makes the next click search from this link.
            fMainGUI.nSelectedLink = nLink
            fMainGUI.LSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If
        ' These run only when a link was found, after the link and km fields are set.
        GetExistingData()
        GetPreviousEndDistance()
    End Sub

    ''' <summary>
    ''' Works like ButNextLink_Click but counts down from the number minus one to 1. For "R101_003"
    ''' it tries "R101_002" and then "R101_001"; a link numbered 1 or lower finds nothing and
    ''' reports no more links.
    ''' </summary>
    Private Sub ButPrevLink_Click(sender As System.Object, e As System.EventArgs) Handles ButPrevLink.Click
        Dim j As Integer
        Dim k As Long
        Dim J_Link As String

        Dim J_Chosen_Link As Long = fMainGUI.nSelectedLink
        Dim J_Selected_Link As Long
        Dim J_Road As String
        Dim J_Road_Extract As String
        Dim J_Link_Split As String
        Dim J_New_Link_No As Integer

        Dim b_Link_Found As Boolean = False

        Dim iG As Integer

        Dim nLink As Long
        Dim nItem As Integer

        If fMainGUI.nSelectedLink <= 0 Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)
            Exit Sub
        End If

        If tLink.Text = "Not Selected" Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)
            Exit Sub
        End If


        J_Selected_Link = fMainGUI.Links(J_Chosen_Link, 0)
        J_Road = fMainGUI.gps_Link(J_Selected_Link)
        ListLinks.Items.Clear()
        ListBox3.Items.Clear()


        j = InStr(tLink.Text, "_")
        If j <= 2 Then
            Beep()
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & j)
            Exit Sub
        End If

        J_Road = Mid(tLink.Text, 1, j - 1)
        J_Link_Split = Mid(tLink.Text, (j + 1))
        J_New_Link_No = Val(J_Link_Split)


        For k = 1 To fMainGUI.nLinks
            J_Selected_Link = fMainGUI.Links(k, 0)
            j = InStr(fMainGUI.gps_Link(J_Selected_Link), "_")
            If j > 1 Then
                J_Road_Extract = Mid(fMainGUI.gps_Link(J_Selected_Link), 1, j - 1)
                If J_Road = J_Road_Extract Then

                    ListLinks.Items.Add(k & " " & fMainGUI.gps_Link(J_Selected_Link))
                End If
            End If
        Next
        J_Link = tLink.Text
        ' The first lower number found is the closest one below the current link, so a missing
        ' number in the sequence is stepped over.
        For iG = J_New_Link_No - 1 To 1 Step -1
            J_Link = J_Road & "_" + Format(iG, "000")

            For nItem = 0 To ListLinks.Items.Count - 1
                j = InStr(ListLinks.Items(nItem), " ")
                J_Road_Extract = Mid(ListLinks.Items(nItem), (j + 1))
                nLink = Val(Mid(ListLinks.Items(nItem), 1, j - 1))
                ListBox3.Items.Add("----" & J_Road_Extract & " " & nLink)

                If J_Road_Extract = J_Link Then ' Found object
                    b_Link_Found = True
                    GoTo L70
                End If
            Next

        Next
L70:

        If b_Link_Found Then
            clean(0)

            ' Set after clean(0) for the same reason as in ButNextLink_Click: clean resets tLink
            ' and reloads the saved config.
            tLink.Text = J_Link
            tStartkm.Text = "0.000"
            If nLink > 0 Then
                tEndkm.Text = Format(fMainGUI.Links(nLink, 2) / 1000, "#0.000")
            End If
            fMainGUI.nSelectedLink = nLink
            fMainGUI.LSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If
        GetExistingData()
        GetPreviousEndDistance()


    End Sub

End Class
