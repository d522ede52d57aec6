' Saves a finished road-condition assessment for the selected link to a text file, records the
' link's status in a shared status file, and then readies the form for the next link. The save
' handler checks that a link is chosen and a survey has started. It then lets checksave set
' oSaveStatus and maps that value to DONE, PART or CONSTR; a value of 0 stops the save. It writes
' the dbutton/dbuttonExtent grid followed by Key=Value sections built from the form's controls,
' may append an end-of-survey line to an inventory log and take a photo, and then rewrites
' StatusNewA.txt or, when the link is not listed there, StatusA.txt. Form fields such as rVCI, the
' distance and station counters and bsurveystarted are shared with the rest of the form, and they
' are reset after a successful save.
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the save in a fixed order: validation, checksave, data file, inventory log and photo,
    ''' status file update, then reset for the next link. Each early check only shows a message and
    ''' returns, so nothing is written until a link is chosen and a survey is running.
    ''' </summary>
    Private Sub butSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSave.Click
        ' The link counts as unselected when the box is empty or when its first 12 characters are
        ' the "Not Selected" placeholder, so longer text starting that way also matches.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then MsgBox("Please select a Link") : Exit Sub
        If bsurveystarted = False Then MsgBox("Please Start the Survey") : Exit Sub
        ' bsurveystarted alone is not enough; the distance label must also have left its "Survey
        ' Not Started" text.
        If ltotalafstand.Text = "Survey Not Started" Then MsgBox("Please Start the Survey") : Exit Sub

        ' With GPS, the end kilometer is copied from the running distance label and rounded to
        ' three decimals, so "4.5123" becomes 4.512.
        If fMain.bUseGPS Then tEndkm.Text = Format(Val(ltotalafstand.Text), "#0.000") ' End-kilometer.

        ' ietsfalse and oSaveStatus are set before checksave so that its result, and not a value
        ' left by an earlier save, decides what happens next.
        ietsfalse = False
        oSaveStatus = 1
        Dim sStatus As String = "DONE"
        checksave()
        ' Status 0 means checksave refused the save, so the handler returns without writing any
        ' file or resetting the form.
        If oSaveStatus = 0 Then sStatus = "RETRY" : Exit Sub

        If oSaveStatus = 1 Then sStatus = "DONE"
        ' For PART and CONSTR, ietsfalse is forced back to False, so these saves go ahead whatever
        ' checksave left in it; only a DONE save can be held back by ietsfalse.
        If oSaveStatus = 2 Then sStatus = "PART" : ietsfalse = False
        If oSaveStatus = 3 Then sStatus = "CONSTR" : ietsfalse = False

        ' When ietsfalse is still True, the handler ends without a message and without writing
        ' anything.
        If ietsfalse = False Then
            ' These codes are cleared first because each one is later set only when one of its
            ' option buttons is checked. If no button is checked, the file gets an empty value
            ' instead of the previous link's answer.
            tTexture = ""
            tVoids = ""
            tALActive = ""
            tRouteClass = ""
            tTraffic = ""
            tGradient = ""
            tTerrain = ""
            tRQ = ""
            tRQProblem = ""
            tSkid = ""
            tSkidProblem = ""
            tSDrain = ""
            tSDrainProblem = ""
            tSHU = ""
            tSHUProblem = ""
            tEDProblem = ""
            tOPC = ""
            tOPProblems = ""

            'Status save
            Dim sFileName As String
            sFileName = tLink.Text
            ' Underscores in the link become '#', so the underscore before the status is the only
            ' one in the name. For example, "N_12" with DONE gives "N#12#QUARETRA9B#_DONE.txt".
            sFileName = Replace(sFileName, "_", "#")
            sFileName = Trim(sFileName) & "#" & "QUARETRA9B" & "#" & "_" & sStatus & ".txt"
            tStatus.Text = "last file saved : " & sFileName
            ' The status label shows only the file name; the file itself is placed in the data
            ' directory taken from fMain.
            sFileName = fMain.tDataDirectoryData.Text & "\" & sFileName

            Dim iRow As Integer
            Dim iCol As Integer
            Dim sTxt As String

            ' The writer is opened without append, so saving the same link again with the same
            ' status replaces that file, while a different status produces a separate file.
            Using sw As New System.IO.StreamWriter(sFileName)
                With sw

                    ' The grid part has 123 rows, indexes 0 to 122, each holding the six dbutton
                    ' cells and then the row's extent, with every value followed by a comma. Cells
                    ' 0,2,0,0,1,0 with extent 3 are written as "0,2,0,0,1,0,3,". The "#0" format
                    ' rounds, so 2.6 is written as 3.
                    For iRow = 0 To 122

                        sTxt = ""
                        For iCol = 0 To 5
                            sTxt = sTxt + Format(dbutton(iRow, iCol), "#0") & ","
                        Next iCol
                        sTxt = sTxt + Format(dbuttonExtent(iRow), "#0") + ","

                        .WriteLine(sTxt)

                    Next iRow

                    ' After the grid, each "#####" heading starts a section, and every entry below
                    ' it is one Key=Value line.
                    .WriteLine("##### Visual Assessment: Flexible Pavements #####")
                    .WriteLine("District=" & Trim(tDistrict.Text))
                    .WriteLine("Local Municipality=" & Trim(tLM.Text))
                    .WriteLine("Link Name=" & Trim(tLink.Text))
                    ' Text still equal to its placeholder is written as an empty value. The start
                    ' and end descriptions below follow the same rule, and so do the comments,
                    ' which are matched by their "Enter " prefix.
                    If tRoadNo.Text = "Road No" Then .WriteLine("Road No=") Else .WriteLine("Road No=" & Trim(tRoadNo.Text))
                    .WriteLine("Road Name=" & Trim(tRoadName.Text))
                    .WriteLine("Road Comments=" & Trim(tRoadComments.Text))
                    .WriteLine("Village Name=" & Trim(tVillageName.Text))
                    .WriteLine("Date=" & Trim(lDate.Text))
                    ' The time is taken at the moment of saving, whereas the date comes from the
                    ' lDate label.
                    .WriteLine("Time=" & TimeOfDay())

                    ' Val reads only the leading number in the box, so text that is not a number
                    ' is written as 0.000.
                    .WriteLine("Start km=" & Format(Val(tStartkm.Text), "#0.000")) ' Start-kilometer.
                    If tStartDesc.Text = "Start Description" Then .WriteLine("Start Description=") Else .WriteLine("Start Description=" & tStartDesc.Text)

                    .WriteLine("End km=" & Format(Val(tEndkm.Text), "#0.000")) ' End-kilometer.
                    If tEndDesc.Text = "End Description" Then .WriteLine("End Description=") Else .WriteLine("End Description=" & tEndDesc.Text)

                    ' Each group maps its checked button to a code. If more than one button in a
                    ' group were checked, the last test would win; if none is checked, the value
                    ' stays empty from the clearing above.
                    If rbRC1.Checked = True Then tRouteClass = "1"
                    If rbRC2.Checked = True Then tRouteClass = "2"
                    If rbRC3.Checked = True Then tRouteClass = "3"
                    If rbRC4.Checked = True Then tRouteClass = "4"
                    If rbRC5.Checked = True Then tRouteClass = "5"

                    If rbTR1.Checked = True Then tTraffic = "VL"
                    If rbTR2.Checked = True Then tTraffic = "L"
                    If rbTR3.Checked = True Then tTraffic = "M"
                    If rbTR4.Checked = True Then tTraffic = "H"
                    If rbTR5.Checked = True Then tTraffic = "VH"

                    If rbGR1.Checked = True Then tGradient = "Flat"
                    If rbGR2.Checked = True Then tGradient = "Medium"
                    If rbGR3.Checked = True Then tGradient = "Steep"

                    If rbTE1.Checked = True Then tTerrain = "Flat"
                    If rbTE2.Checked = True Then tTerrain = "Rolling"
                    If rbTE3.Checked = True Then tTerrain = "Mount"

                    .WriteLine("Route Class=" & tRouteClass)
                    .WriteLine("Traffic=" & tTraffic)
                    .WriteLine("Gradient=" & tGradient)
                    .WriteLine("Terrain=" & tTerrain)
                    .WriteLine("Assessor=" & tAssessor.Text)
                    .WriteLine("Road Width=" & tRoadWidth.Text)

                    .WriteLine("##### Engineering Assessment : Surfacing #####")
                    .WriteLine("Current Surfacing=" & cSurfType.Text)

                    If rbTEX1.Checked = True Then tTexture = "Coarse"
                    If rbTEX2.Checked = True Then tTexture = "Medium"
                    If rbTEX3.Checked = True Then tTexture = "Fine"
                    If rbTEX4.Checked = True Then tTexture = "Varying"

                    If rbVOIDS1.Checked = True Then tVoids = "Many"
                    If rbVOIDS2.Checked = True Then tVoids = "Few"
                    If rbVOIDS3.Checked = True Then tVoids = "None"
                    If rbVOIDS4.Checked = True Then tVoids = "Varying"

                    If rbALA.Checked = True Then tALActive = "A"
                    If rbALN.Checked = True Then tALActive = "N"

                    .WriteLine("Texture=" & tTexture)
                    .WriteLine("Voids=" & tVoids)
                    ' Each defect's degree comes from its LF label through Val, so a label without
                    ' a number writes 0. Its extent is read from dbuttonExtent at the defect's
                    ' row, which is the same value already written in the grid part.
                    .WriteLine("Surfacing Failures (Degree)=" & Format(Val(LF3d.Text), "0"))
                    .WriteLine("Surfacing Failures (Extent)=" & Format(dbuttonExtent(3), "0"))
                    .WriteLine("Surfacing Patching (Degree)=" & Format(Val(LF3ad.Text), "0"))
                    ' The patching entry reads grid row 31, and the deformation/shoving entry
                    ' (label LF7ad) reads row 71; both rows lie inside the 0 to 122 grid.
                    .WriteLine("Surfacing Patching (Extent)=" & Format(dbuttonExtent(31), "0"))
                    .WriteLine("Surfacing Cracks (Degree)=" & Format(Val(LF4d.Text), "0"))
                    .WriteLine("Surfacing Cracks (Extent)=" & Format(dbuttonExtent(4), "0"))
                    .WriteLine("Binder Condition (Dry/Brittle) (Degree)=" & Format(Val(LF6d.Text), "0"))
                    .WriteLine("Binder Condition (Dry/Brittle) (Extent)=" & Format(dbuttonExtent(6), "0"))
                    .WriteLine("Aggregate Loss (Active or Not Active)=" & tALActive)
                    .WriteLine("Aggregate Loss (Degree)=" & Format(Val(LF5d.Text), "0"))
                    .WriteLine("Aggregate Loss (Extent)=" & Format(dbuttonExtent(5), "0"))
                    .WriteLine("Bleeding/Flushing (Degree)=" & Format(Val(LF7d.Text), "0"))
                    .WriteLine("Bleeding/Flushing (Extent)=" & Format(dbuttonExtent(7), "0"))
                    .WriteLine("Surfacing Deformation/Shoving (Degree)=" & Format(Val(LF7ad.Text), "0"))
                    .WriteLine("Surfacing Deformation/Shoving (Extent)=" & Format(dbuttonExtent(71), "0"))

                    .WriteLine("##### Engineering Assessment : Structural #####")
                    ' Structural defects read grid rows 8 to 16, matching the number in their LF
                    ' label names.
                    .WriteLine("Block Cracks (Degree)=" & Format(Val(LF8d.Text), "0"))
                    .WriteLine("Block Cracks (Extent)=" & Format(dbuttonExtent(8), "0"))
                    .WriteLine("Longitudinal Cracks (Degree)=" & Format(Val(LF9d.Text), "0"))
                    .WriteLine("Longitudinal Cracks (Extent)=" & Format(dbuttonExtent(9), "0"))
                    .WriteLine("Transverse Cracks (Degree)=" & Format(Val(LF10d.Text), "0"))
                    .WriteLine("Transverse Cracks (Extent)=" & Format(dbuttonExtent(10), "0"))
                    .WriteLine("Crocodile Cracks (Degree)=" & Format(Val(LF11d.Text), "0"))
                    .WriteLine("Crocodile Cracks (Extent)=" & Format(dbuttonExtent(11), "0"))
                    .WriteLine("Pumping (Degree)=" & Format(Val(LF12d.Text), "0"))
                    .WriteLine("Pumping (Extent)=" & Format(dbuttonExtent(12), "0"))
                    .WriteLine("Rutting (Degree)=" & Format(Val(LF13d.Text), "0"))
                    .WriteLine("Rutting (Extent)=" & Format(dbuttonExtent(13), "0"))
                    .WriteLine("Undulations/Settlement (Degree)=" & Format(Val(LF14d.Text), "0"))
                    .WriteLine("Undulations/Settlement (Extent)=" & Format(dbuttonExtent(14), "0"))
                    .WriteLine("Patching (Degree)=" & Format(Val(LF15d.Text), "0"))
                    .WriteLine("Patching (Extent)=" & Format(dbuttonExtent(15), "0"))
                    .WriteLine("Failures/Potholes (Degree)=" & Format(Val(LF16d.Text), "0"))
                    .WriteLine("Failures/Potholes (Extent)=" & Format(dbuttonExtent(16), "0"))

                    .WriteLine("##### Functional Assessment #####")

                    If rbRQ1.Checked = True Then tRQ = "1"
                    If rbRQ2.Checked = True Then tRQ = "2"
                    If rbRQ3.Checked = True Then tRQ = "3"
                    If rbRQ4.Checked = True Then tRQ = "4"
                    If rbRQ5.Checked = True Then tRQ = "5"

                    ' Ticked problems are joined with commas in box order. When the first box is
                    ' unticked, the list starts with a comma that the check below strips: boxes 2
                    ' and 4 ticked with texts "B" and "D" give ",B,D", which becomes "B,D".
                    If cbRQ1.Checked = True Then tRQProblem = Trim(cbRQ1.Text)
                    If cbRQ2.Checked = True Then tRQProblem = tRQProblem & "," & Trim(cbRQ2.Text)
                    If cbRQ3.Checked = True Then tRQProblem = tRQProblem & "," & Trim(cbRQ3.Text)
                    If cbRQ4.Checked = True Then tRQProblem = tRQProblem & "," & Trim(cbRQ4.Text)
                    If cbRQ5.Checked = True Then tRQProblem = tRQProblem & "," & Trim(cbRQ5.Text)
                    If tRQProblem <> "" Then
                        ' Mid from position 2 drops just the one leading comma; the empty test
                        ' before it skips lists with nothing ticked.
                        If Mid(tRQProblem, 1, 1) = "," Then tRQProblem = Mid(tRQProblem, 2)
                    End If

                    If rbSkid1.Checked = True Then tSkid = "1"
                    If rbSkid2.Checked = True Then tSkid = "2"
                    If rbSkid3.Checked = True Then tSkid = "3"
                    If rbSkid4.Checked = True Then tSkid = "4"
                    If rbSkid5.Checked = True Then tSkid = "5"

                    ' Skid problems use the same join-and-strip rule, with two boxes.
                    If cbSkid1.Checked = True Then tSkidProblem = Trim(cbSkid1.Text)
                    If cbSkid2.Checked = True Then tSkidProblem = tSkidProblem & "," & Trim(cbSkid2.Text)
                    If tSkidProblem <> "" Then
                        If Mid(tSkidProblem, 1, 1) = "," Then tSkidProblem = Mid(tSkidProblem, 2)
                    End If

                    If rbSD1.Checked = True Then tSDrain = "1"
                    If rbSD2.Checked = True Then tSDrain = "2"
                    If rbSD3.Checked = True Then tSDrain = "3"
                    If rbSD4.Checked = True Then tSDrain = "4"
                    If rbSD5.Checked = True Then tSDrain = "5"

                    If cbSD1.Checked = True Then tSDrainProblem = Trim(cbSD1.Text)
                    If cbSD2.Checked = True Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD2.Text)
                    If cbSD3.Checked = True Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD3.Text)
                    If cbSD4.Checked = True Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD4.Text)
                    If tSDrainProblem <> "" Then
                        If Mid(tSDrainProblem, 1, 1) = "," Then tSDrainProblem = Mid(tSDrainProblem, 2)
                    End If

                    ' The shoulder rating is the only one here that accepts 0 as well as 1 to 5.
                    If rbSH0.Checked = True Then tSHU = "0"
                    If rbSH1.Checked = True Then tSHU = "1"
                    If rbSH2.Checked = True Then tSHU = "2"
                    If rbSH3.Checked = True Then tSHU = "3"
                    If rbSH4.Checked = True Then tSHU = "4"
                    If rbSH5.Checked = True Then tSHU = "5"

                    If cbSH1.Checked = True Then tSHUProblem = Trim(cbSH1.Text)
                    If cbSH2.Checked = True Then tSHUProblem = tSHUProblem & "," & Trim(cbSH2.Text)
                    If cbSH3.Checked = True Then tSHUProblem = tSHUProblem & "," & Trim(cbSH3.Text)
                    If cbSH4.Checked = True Then tSHUProblem = tSHUProblem & "," & Trim(cbSH4.Text)
                    If cbSH5.Checked = True Then tSHUProblem = tSHUProblem & "," & Trim(cbSH5.Text)
                    If tSHUProblem <> "" Then
                        If Mid(tSHUProblem, 1, 1) = "," Then tSHUProblem = Mid(tSHUProblem, 2)
                    End If

                    ' Edge defect problems are gathered here but written after the edge defect
                    ' degree and extent, at the end of the functional section.
                    If cbED1.Checked = True Then tEDProblem = Trim(cbED1.Text)
                    If cbED2.Checked = True Then tEDProblem = tEDProblem & "," & Trim(cbED2.Text)
                    If cbED3.Checked = True Then tEDProblem = tEDProblem & "," & Trim(cbED3.Text)
                    If tEDProblem <> "" Then
                        If Mid(tEDProblem, 1, 1) = "," Then tEDProblem = Mid(tEDProblem, 2)
                    End If

                    .WriteLine("Roughness=" & tRQ)
                    .WriteLine("Roughness (Problem)=" & tRQProblem)
                    .WriteLine("Skid Resistance=" & tSkid)
                    .WriteLine("Skid Resistance (Problem)=" & tSkidProblem)
                    .WriteLine("Surface Drainage=" & tSDrain)
                    .WriteLine("Surface Drainage (Problem)=" & tSDrainProblem)
                    .WriteLine("Shoulders (Unpaved)=" & tSHU)
                    .WriteLine("Shoulders (Unpaved)(Problem)=" & tSHUProblem)

                    .WriteLine("Edge Defects (Degree)=" & Format(Val(LF17d.Text), "0"))

                    ' Edge defects read grid row 17.
                    .WriteLine("Edge Defects (Extent)=" & Format(dbuttonExtent(17), "0"))
                    .WriteLine("Edge Defects (Problem)=" & tEDProblem)

                    .WriteLine("##### Summary #####")

                    If rbOPC1.Checked = True Then tOPC = "1"
                    If rbOPC2.Checked = True Then tOPC = "2"
                    If rbOPC3.Checked = True Then tOPC = "3"
                    If rbOPC4.Checked = True Then tOPC = "4"
                    If rbOPC5.Checked = True Then tOPC = "5"

                    ' Other problems use the same join-and-strip rule as the lists above.
                    If cbOP1.Checked = True Then tOPProblems = Trim(cbOP1.Text)
                    If cbOP2.Checked = True Then tOPProblems = tOPProblems & "," & Trim(cbOP2.Text)
                    If cbOP3.Checked = True Then tOPProblems = tOPProblems & "," & Trim(cbOP3.Text)
                    If cbOP4.Checked = True Then tOPProblems = tOPProblems & "," & Trim(cbOP4.Text)
                    If tOPProblems <> "" Then
                        If Mid(tOPProblems, 1, 1) = "," Then tOPProblems = Mid(tOPProblems, 2)
                    End If
                    .WriteLine("Overall Pavement Condition=" & tOPC)
                    .WriteLine("Other Problems=" & tOPProblems)

                    ' Text that begins with "Enter " is taken as the untouched prompt and written
                    ' as an empty comment.
                    If Mid(tAttentionOther.Text, 1, 6) = "Enter " Then
                        .WriteLine("Comments=")
                    Else
                        .WriteLine("Comments=" & tAttentionOther.Text)
                    End If

                    ' write rVCI
                    .WriteLine("VCI=" & Format(rVCI, "#0"))

                End With
            End Using

            ' These steps run only for a status of 1, 2 or 3. rVCI is cleared after being written,
            ' so the next link starts from 0.
            If oSaveStatus = 1 Or oSaveStatus = 2 Or oSaveStatus = 3 Then

                rVCI = 0

                'Debuglog write
                If bUseGPS Or fMain.bbDebug Then
                    ' The inventory line is appended, not overwritten, to the link's INVENTORY
                    ' file, which uses the same "#" naming as the data file. The same text,
                    ' followed by "---->" and the full data file path, is also added to the
                    ' lloginv list.
                    Dim sFileNameInv As String

                    sFileNameInv = tLink.Text
                    sFileNameInv = Replace(sFileNameInv, "_", "#")

                    sFileNameInv = Trim(sFileNameInv) & "#" & "QUARETRA9B" & "#" & "_INVENTORY.txt"
                    sFileNameInv = fMain.tDataDirectoryData.Text & "\" & sFileNameInv

                    Using swInv As New System.IO.StreamWriter(sFileNameInv, True)
                        With swInv
                            ' The fields are GPS time with three decimals, latitude and longitude
                            ' with seven, elevation with one, and the distance label text exactly
                            ' as shown.
                            .WriteLine("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
                            lloginv.Items.Add("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & sFileName)
                        End With
                    End Using
                End If

                ' The photo is taken only after the data file has been written.
                If bUseCamera Then TakePhoto()

            End If

            ' StatusNewA.txt is moved to a _tmp copy and then rebuilt line by line from that copy,
            ' so the file is replaced rather than edited in place. The tmp copy stays on disk
            ' until the next save deletes it.
            Dim sLine As String
            Dim bEvent As Boolean = False
            Dim sDataOld As String = ""
            Dim sDataa() As String
            Dim bNewstyle As Boolean = False

            'NewStyle addition
            Dim sFileNameStatus As String
            sFileNameStatus = Application.StartupPath & "\" & "StatusNewA.txt"
            Dim sFileNameStatustmp As String
            sFileNameStatustmp = Application.StartupPath & "\" & "StatusNewA_tmp.txt"

            ' Any old tmp file must be removed before the move, because File.Move fails when the
            ' target already exists.
            If System.IO.File.Exists(sFileNameStatustmp) = True Then System.IO.File.Delete(sFileNameStatustmp)

            If System.IO.File.Exists(sFileNameStatus) Then System.IO.File.Move(sFileNameStatus, sFileNameStatustmp)

            ' When StatusNewA.txt does not exist, nothing is moved, this block is skipped, and
            ' bNewstyle stays False, so the StatusA.txt branch runs instead.
            If System.IO.File.Exists(sFileNameStatustmp) Then

                Dim oRead As New System.IO.StreamReader(sFileNameStatustmp)
                Dim oWrite As New System.IO.StreamWriter(sFileNameStatus)

                While oRead.Peek <> -1
                    sLine = oRead.ReadLine()
                    ' Blank lines are dropped from this file, whereas the StatusA.txt pass keeps
                    ' them.
                    If Trim(sLine) = "" Then Continue While
                    ' Lines of fewer than four fields are kept as they are.
                    sDataa = Split(sansSpace(sLine), ",")

                    ' A line matches when its first four fields equal the district, municipality,
                    ' village and link after both sides pass through sansSpace. Matching lines are
                    ' left out of the rewrite; if several match, all are dropped and only the last
                    ' one is kept in sDataOld.
                    If UBound(sDataa) >= 3 AndAlso (Trim(sDataa(0)) = sansSpace(tDistrict.Text) And Trim(sDataa(1)) = sansSpace(tLM.Text) And Trim(sDataa(2)) = sansSpace(tVillageName.Text) And Trim(sDataa(3)) = sansSpace(tLink.Text)) Then
                        bEvent = True
                        bNewstyle = True
                        sDataOld = sLine
                        Continue While
                    End If

                    oWrite.WriteLine(sLine)

                End While
                ' The rebuilt line for the link is added at the end of the file, not at the old
                ' line's position.
                If bEvent = True Then

                    sDataa = Split(sansSpace(sDataOld), ",")
                    ' The rebuilt line keeps the old line's coordinates (sLat, sLon, eLat, eLon)
                    ' at its end, so the old line needs all thirteen fields. The status gets a
                    ' "NEW-" prefix, e.g. "NEW-PART".
                    sLine = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & "," & "QUARETRA9B" & "," & tStartkm.Text & "," & tEndkm.Text & "," & "NEW-" & sStatus & "," & lDate.Text & "," & sDataa(9) & "," & sDataa(10) & "," & sDataa(11) & "," & sDataa(12)
                    oWrite.WriteLine(sLine)

                End If

                oRead.Close()
                oWrite.Close()

            End If

            ' When the link was found in StatusNewA.txt, nothing more is done; otherwise
            ' StatusA.txt is updated instead.
            If bNewstyle = True Then

            Else

                sFileNameStatus = Application.StartupPath & "\" & "StatusA.txt"
                sFileNameStatustmp = Application.StartupPath & "\" & "StatusA_tmp.txt"

                ' A missing StatusA.txt is first created with its header, so the move below always
                ' finds a file, and the header is then copied like any other line that does not
                ' match.
                If System.IO.File.Exists(sFileNameStatus) = False Then
                    Dim oHeader As New System.IO.StreamWriter(sFileNameStatus)
                    oHeader.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
                    oHeader.Close()
                End If

                If System.IO.File.Exists(sFileNameStatustmp) = True Then System.IO.File.Delete(sFileNameStatustmp)

                If System.IO.File.Exists(sFileNameStatus) Then System.IO.File.Move(sFileNameStatus, sFileNameStatustmp)

                If System.IO.File.Exists(sFileNameStatustmp) Then
                    Dim oRead As New System.IO.StreamReader(sFileNameStatustmp)
                    Dim oWrite As New System.IO.StreamWriter(sFileNameStatus)

                    While oRead.Peek <> -1
                        sLine = oRead.ReadLine()
                        ' Lines of fewer than four fields, blank ones included, are kept as they are.
                        sDataa = Split(sansSpace(sLine), ",")

                        ' The match is the same as for StatusNewA.txt. Here every old line for the
                        ' link is dropped, and the fresh line written after the loop replaces
                        ' them.
                        If UBound(sDataa) >= 3 AndAlso (Trim(sDataa(0)) = sansSpace(tDistrict.Text) And Trim(sDataa(1)) = sansSpace(tLM.Text) And Trim(sDataa(2)) = sansSpace(tVillageName.Text) And Trim(sDataa(3)) = sansSpace(tLink.Text)) Then
                            bEvent = True
                        Else
                            oWrite.WriteLine(sLine)
                        End If

                    End While

                    ' Written whether or not a match was found, so the first save of a link adds
                    ' it. The line fills only the first nine of the header's thirteen columns,
                    ' e.g. "D1,LM2,V3,N_12,QUARETRA9B,0.000,4.512,DONE,01/01".
                    sLine = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & "," & "QUARETRA9B" & "," & tStartkm.Text & "," & tEndkm.Text & "," & sStatus & "," & lDate.Text

                    oWrite.WriteLine(sLine)

                    oRead.Close()
                    oWrite.Close()
                End If

            End If

            ' The distance and station counters are cleared after any save that reaches this
            ' point.
            totaldistance = 0
            afstand = 0
            nstation = 0
            nstation10 = 0

            ' After a save with status 1 to 3, the form moves to the next link through its own
            ' button handler and then returns the survey controls to the not-started state.
            If oSaveStatus = 1 Or oSaveStatus = 3 Or oSaveStatus = 2 Then
                ButNextLink_Click(sender, e)
                bfirstcoordinate = True
                totaldistance = 0
                afstand = 0
                nstation = 0
                nstation10 = 0
                butExit.Enabled = True

                loginvitem.Enabled = False

                ' With bsurveystarted False, the check at the top of this handler blocks another
                ' save until the survey is started again.
                bsurveystarted = False
                buttonsurveystarted.BackColor = Color.LightGreen
                buttonsurveystarted.Enabled = True

                ButPrevLink.Enabled = True
                ButNextLink.Enabled = True
                ButPrevLink.Visible = True
                ButNextLink.Visible = True
                ' The finished link's inventory entries are cleared from the list, and the first
                ' tab is shown.
                lloginv.Items.Clear()
                TabControl1.SelectedTab = TabPage1
            End If

        End If
    End Sub

    Private Sub attentionnone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles attentionnone.CheckedChanged

    End Sub
    Private Sub attentionroutine_CheckedChanged(sender As Object, e As EventArgs)

    End Sub
End Class
