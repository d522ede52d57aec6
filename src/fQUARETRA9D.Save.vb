' Saves a finished block-pavement visual survey for the selected link, then moves the form on to
' the next link. The save handler checks that a link is chosen and a survey is running, and lets
' checksave decide the outcome status. It then writes a per-link text file: the 123-row button
' grid followed by key=value assessment sections. It may also append a survey-end line to the
' link's inventory log, and it updates a status register in the application folder, trying
' StatusNewA.txt first and falling back to StatusA.txt only when no line there matched the link.
' The other handlers route grouped attention buttons to helper methods by sender, clear the
' comment box placeholder, and move focus to Button2 when Enter is pressed in text boxes.
Imports ArcViewShapeFileDLLNET
Imports System.IO

Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation runs in order: link, survey flag, then the distance label. Any failure shows a
    ''' message and leaves all state untouched. Files are written only after checksave leaves a
    ''' status other than 0 and the failure flag is not set.
    ''' </summary>
    Private Sub butSave_Click(sender As System.Object, e As System.EventArgs) Handles butSave.Click

        Dim statustext As String
        ' lekkerso is only assigned when a StatusNewA.txt line matches, so it starts as the
        ' Boolean default False. It later decides whether StatusA.txt is updated instead.
        Dim lekkerso As Boolean
        ' Mid over 12 characters catches any link text that begins with "Not Selected", whatever
        ' follows it.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then
            MsgBox("Please select a Link")
            Exit Sub
        End If

        If bsurveystarted = False Then
            MsgBox("Please Start the Survey")
            Exit Sub
        End If

        If ltotalafstand.Text = "Survey Not Started" Then
            MsgBox("Please Start the Survey")
            Exit Sub
        End If

        ' With GPS, the end km is taken from the running distance label, so "1.23456" becomes
        ' "1.235" with three decimals. Without GPS the typed value stays.
        If (fMain.bUseGPS) Then
            tEndkm.Text = Format(Val(ltotalafstand.Text), "#0.000")
        End If

        ' ietsfalse is cleared before checksave so that only a problem found during this call can
        ' block the save.
        ietsfalse = False

        ' Status 1 (DONE) is the starting assumption; checksave may change oSaveStatus, and the
        ' checks below map it to the file-name suffix.
        oSaveStatus = 1
        statustext = "DONE"

        checksave()

        ' Status 0 stops the save with no file written and the survey still open.
        If oSaveStatus = 0 Then
            statustext = "RETRY"
            Exit Sub
        End If

        If oSaveStatus = 1 Then
            statustext = "DONE"
        End If

        ' PART and CONSTR clear ietsfalse, so those statuses save even if checksave flagged a
        ' problem; the flag can only block a save whose status is neither 2 nor 3.
        If oSaveStatus = 2 Then
            statustext = "PART"
            ietsfalse = False
        End If

        If oSaveStatus = 3 Then
            statustext = "CONSTR"
            ietsfalse = False
        End If

        ' A flagged save writes nothing: the status text becomes RETRY, but no file, register line
        ' or link change follows.
        If ietsfalse = True Then
            statustext = "RETRY"

        Else

            ' These shared strings are emptied so that a group with no option checked is written
            ' as an empty value rather than the previous link's answer.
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

            Dim tt As String = tLink.Text
            ' Underscores in the link become "#", the separator used in the file name. For
            ' example, link "R_12" saved as DONE gives "R#12#QUARETRA9D#_DONE.txt". Each status gets
            ' its own file, and a save with the same status overwrites the earlier one.
            tt = Replace(tt, "_", "#")
            Dim filename As String = Trim(tt) & "#QUARETRA9D#_" & statustext & ".txt"
            tStatus.Text = "last file saved : " & filename

            ' The file goes into the data folder named on the main form, joined with a backslash.
            filename = fMain.tDataDirectoryData.Text & "\" & filename

            Using sw As StreamWriter = New StreamWriter(filename)
                Dim outline As String

                ' The grid comes first: for each of rows 0 to 122, the six dbutton columns and
                ' then the row's extent, each rounded to a whole number by "#0". A row 0,2,0,0,1,0
                ' with extent 3 is written as "0,2,0,0,1,0,3,", seven values and a trailing comma,
                ' giving 123 lines in all.
                For i As Integer = 0 To 122
                    outline = ""
                    For j As Integer = 0 To 5
                        outline = outline & Format(dbutton(i, j), "#0") & ","
                    Next
                    outline = outline & Format(dbuttonExtent(i), "#0") & ","
                    sw.WriteLine(outline)
                Next

                ' After the grid come sections headed by "#####" lines, with each field written as
                ' Name=value.
                sw.WriteLine("##### Visual Assessment: Block Pavements #####")
                sw.WriteLine("District=" & Trim(tDistrict.Text))
                sw.WriteLine("Local Municipality=" & Trim(tLM.Text))
                sw.WriteLine("Link Name=" & Trim(tLink.Text))
                ' Boxes still showing their placeholder text ("Road No", "Start Description", "End
                ' Description") are written with an empty value.
                If tRoadNo.Text = "Road No" Then
                    sw.WriteLine("Road No=")
                Else
                    sw.WriteLine("Road No=" & Trim(tRoadNo.Text))
                End If
                sw.WriteLine("Road Name=" & Trim(tRoadName.Text))
                sw.WriteLine("Road Comments=" & Trim(tRoadComments.Text))
                sw.WriteLine("Village Name=" & Trim(tVillageName.Text))
                sw.WriteLine("Date=" & Trim(lDate.Text))
                ' TimeOfDay is the clock time at saving, not when the survey began.
                sw.WriteLine("Time=" & TimeOfDay)
                ' Val reads the leading number of the text, so an empty or non-numeric start km is
                ' written as 0.000; the end km below behaves the same.
                sw.WriteLine("Start km=" & Format(Val(tStartkm.Text), "#0.000"))
                If tStartDesc.Text = "Start Description" Then
                    sw.WriteLine("Start Description=")
                Else
                    sw.WriteLine("Start Description=" & tStartDesc.Text)
                End If

                sw.WriteLine("End km=" & Format(Val(tEndkm.Text), "#0.000"))
                If tEndDesc.Text = "End Description" Then
                    sw.WriteLine("End Description=")
                Else
                    sw.WriteLine("End Description=" & tEndDesc.Text)
                End If

                ' Each radio group is checked option by option, so if several were checked the
                ' last would win. With none checked, the value stays empty from the reset above.
                If rbRC1.Checked Then tRouteClass = "1"
                If rbRC2.Checked Then tRouteClass = "2"
                If rbRC3.Checked Then tRouteClass = "3"
                If rbRC4.Checked Then tRouteClass = "4"
                If rbRC5.Checked Then tRouteClass = "5"

                If rbTR1.Checked Then tTraffic = "VL"
                If rbTR2.Checked Then tTraffic = "L"
                If rbTR3.Checked Then tTraffic = "M"
                If rbTR4.Checked Then tTraffic = "H"
                If rbTR5.Checked Then tTraffic = "VH"

                If rbGR1.Checked Then tGradient = "Flat"
                If rbGR2.Checked Then tGradient = "Medium"
                If rbGR3.Checked Then tGradient = "Steep"

                If rbTE1.Checked Then tTerrain = "Flat"
                If rbTE2.Checked Then tTerrain = "Rolling"
                If rbTE3.Checked Then tTerrain = "Mount"

                ' Block shape, lay pattern and chamfer take the radio buttons' own captions,
                ' trimmed, rather than fixed codes.
                If rbBS1.Checked Then tBlockShape = Trim(rbBS1.Text)
                If rbBS2.Checked Then tBlockShape = Trim(rbBS2.Text)
                If rbBS3.Checked Then tBlockShape = Trim(rbBS3.Text)

                If rbLP1.Checked Then tLayPattern = Trim(rbLP1.Text)
                If rbLP2.Checked Then tLayPattern = Trim(rbLP2.Text)
                If rbLP3.Checked Then tLayPattern = Trim(rbLP3.Text)
                If rbLP4.Checked Then tLayPattern = Trim(rbLP4.Text)

                If rbCH1.Checked Then tChamfer = Trim(rbCH1.Text)
                If rbCH2.Checked Then tChamfer = Trim(rbCH2.Text)
                If rbCH3.Checked Then tChamfer = Trim(rbCH3.Text)


                sw.WriteLine("Route Class=" & tRouteClass)

                sw.WriteLine("Traffic=" & tTraffic)

                sw.WriteLine("Gradient=" & tGradient)

                sw.WriteLine("Terrain=" & tTerrain)

                sw.WriteLine("Block Shape=" & tBlockShape)
                sw.WriteLine("Lay Pattern=" & tLayPattern)
                sw.WriteLine("Chamfer=" & tChamfer)
                sw.WriteLine("Block Thickness=" & tBT.Text)

                sw.WriteLine("Assessor=" & tAssessor.Text)


                sw.WriteLine("Road Width=" & tRoadWidth.Text)


                sw.WriteLine("##### Engineering Assessment #####")

                ' Each engineering item pairs a degree read from its LFnd label with the extent
                ' held in dbuttonExtent at the same index, 8 to 14. This is the same array already
                ' written in the grid above.
                sw.WriteLine("Spalled/Cracked/Broken Blocks (Degree)=" & Format(Val(LF8d.Text), "0"))
                sw.WriteLine("Spalled/Cracked/Broken Blocks (Extent)=" & Format(dbuttonExtent(8), "0"))

                sw.WriteLine("Block Surface Integrity (Durability) (Degree)=" & Format(Val(LF9d.Text), "0"))
                sw.WriteLine("Block Surface Integrity (Durability) (Extent)=" & Format(dbuttonExtent(9), "0"))

                sw.WriteLine("Loss of Jointing Sand (Degree)=" & Format(Val(LF10d.Text), "0"))
                sw.WriteLine("Loss of Jointing Sand (Extent)=" & Format(dbuttonExtent(10), "0"))

                sw.WriteLine("Edge Restraint/Anchor Beam Damage (Degree)=" & Format(Val(LF11d.Text), "0"))
                sw.WriteLine("Edge Restraint/Anchor Beam Damage (Extent)=" & Format(dbuttonExtent(11), "0"))

                sw.WriteLine("Rutting (Degree)=" & Format(Val(LF12d.Text), "0"))
                sw.WriteLine("Rutting (Extent)=" & Format(dbuttonExtent(12), "0"))

                sw.WriteLine("Pothole/Patching/Reinstatements (Degree)=" & Format(Val(LF13d.Text), "0"))
                sw.WriteLine("Pothole/Patching/Reinstatements (Extent)=" & Format(dbuttonExtent(13), "0"))

                sw.WriteLine("Undulation/Shoving (Degree)=" & Format(Val(LF14d.Text), "0"))
                sw.WriteLine("Undulation/Shoving (Extent)=" & Format(dbuttonExtent(14), "0"))


                sw.WriteLine("##### Functional Assessment #####")


                If rbRQ1.Checked Then tRQ = "1"
                If rbRQ2.Checked Then tRQ = "2"
                If rbRQ3.Checked Then tRQ = "3"
                If rbRQ4.Checked Then tRQ = "4"
                If rbRQ5.Checked Then tRQ = "5"

                ' Checked problem captions are joined with commas, and every box after the first
                ' adds a leading comma. If the first box is unchecked, the string begins with a
                ' comma: boxes 2 and 4 checked with captions "X" and "Y" give ",X,Y", trimmed
                ' below to "X,Y".
                If cbRQ1.Checked Then tRQProblem = Trim(cbRQ1.Text)
                If cbRQ2.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ2.Text)
                If cbRQ3.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ3.Text)
                If cbRQ4.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ4.Text)


                ' Only one leading comma is stripped, and an empty list stays empty; the drainage,
                ' shoulder and other-problem lists below work the same way.
                If tRQProblem <> "" Then
                    If Mid(tRQProblem, 1, 1) = "," Then
                        tRQProblem = Mid(tRQProblem, 2)
                    End If
                End If

                If (rbSkid1.Checked) Then tSkid = "1"
                If (rbSkid2.Checked) Then tSkid = "2"
                If (rbSkid3.Checked) Then tSkid = "3"
                If (rbSkid4.Checked) Then tSkid = "4"
                If (rbSkid5.Checked) Then tSkid = "5"

                If (rbSD1.Checked) Then tSDrain = "1"
                If (rbSD2.Checked) Then tSDrain = "2"
                If (rbSD3.Checked) Then tSDrain = "3"
                If (rbSD4.Checked) Then tSDrain = "4"
                If (rbSD5.Checked) Then tSDrain = "5"

                If cbSD1.Checked Then tSDrainProblem = Trim(cbSD1.Text)
                If cbSD2.Checked Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD2.Text)
                If cbSD3.Checked Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD3.Text)
                If cbSD4.Checked Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD4.Text)
                If cbSD5.Checked Then tSDrainProblem = tSDrainProblem & "," & Trim(cbSD5.Text)


                If tSDrainProblem <> "" Then
                    If Mid(tSDrainProblem, 1, 1) = "," Then
                        tSDrainProblem = Mid(tSDrainProblem, 2)
                    End If
                End If

                ' Shoulders has an extra "None" option besides the ratings 1 to 5.
                If rbSH0.Checked Then tSHU = "None"
                If rbSH1.Checked Then tSHU = "1"
                If rbSH2.Checked Then tSHU = "2"
                If rbSH3.Checked Then tSHU = "3"
                If rbSH4.Checked Then tSHU = "4"
                If rbSH5.Checked Then tSHU = "5"

                If cbSH1.Checked Then tSHUProblem = Trim(cbSH1.Text)
                If cbSH2.Checked Then tSHUProblem = tSHUProblem & "," & Trim(cbSH2.Text)
                If cbSH3.Checked Then tSHUProblem = tSHUProblem & "," & Trim(cbSH3.Text)
                If cbSH4.Checked Then tSHUProblem = tSHUProblem & "," & Trim(cbSH4.Text)
                If cbSH5.Checked Then tSHUProblem = tSHUProblem & "," & Trim(cbSH5.Text)

                If tSHUProblem <> "" Then
                    If Mid(tSHUProblem, 1, 1) = "," Then
                        tSHUProblem = Mid(tSHUProblem, 2)
                    End If
                End If

                sw.WriteLine("Roughness=" & tRQ)
                sw.WriteLine("Roughness (Problem)=" & tRQProblem)

                sw.WriteLine("Skid Resistance=" & tSkid)

                sw.WriteLine("Surface Drainage=" & tSDrain)
                sw.WriteLine("Surface Drainage (Problem)=" & tSDrainProblem)

                sw.WriteLine("Shoulders (Unpaved)=" & tSHU)
                sw.WriteLine("Shoulders (Unpaved)(Problem)=" & tSHUProblem)


                sw.WriteLine("##### Summary #####")


                If rbOPC1.Checked Then tOPC = "1"
                If rbOPC2.Checked Then tOPC = "2"
                If rbOPC3.Checked Then tOPC = "3"
                If rbOPC4.Checked Then tOPC = "4"
                If rbOPC5.Checked Then tOPC = "5"

                If cbOP1.Checked Then tOPProblems = Trim(cbOP1.Text)
                If cbOP2.Checked Then tOPProblems = tOPProblems & "," & Trim(cbOP2.Text)
                If cbOP3.Checked Then tOPProblems = tOPProblems & "," & Trim(cbOP3.Text)
                If cbOP4.Checked Then tOPProblems = tOPProblems & "," & Trim(cbOP4.Text)

                If tOPProblems <> "" Then
                    If Mid(tOPProblems, 1, 1) = "," Then
                        tOPProblems = Mid(tOPProblems, 2)
                    End If
                End If

                sw.WriteLine("Overall Pavement Condition=" & tOPC)

                sw.WriteLine("Other Problems=" & tOPProblems)
                ' Any text beginning with "Enter ", the start of the placeholder sentence, is
                ' written as an empty comment.
                If Mid(tAttentionOther.Text, 1, 6) = "Enter " Then
                    sw.WriteLine("Comments=")
                Else
                    sw.WriteLine("Comments=" & tAttentionOther.Text)
                End If

                ' rVCI is written as a whole number and reset to zero once the file is closed.
                sw.WriteLine("VCI=" & Format(rVCI, "#0"))

            End Using

            ' After the file is closed, saves with status 1, 2 or 3 also reset the VCI, log the
            ' end of the survey and may take a photo.
            If (oSaveStatus = 1 Or oSaveStatus = 2 Or oSaveStatus = 3) Then
                rVCI = 0

                ' The link's inventory file is opened for appending, so each survey end adds one
                ' line after whatever is already there.
                If bUseGPS Or fMain.bbDebug = True Then

                    tt = tLink.Text
                    tt = Replace(tt, "_", "#")
                    Dim filename2 As String = Trim(tt) & "#QUARETRA9D#_INVENTORY.txt"
                    filename2 = fMain.tDataDirectoryData.Text & "\" & filename2

                    Using sw2 As StreamWriter = New StreamWriter(filename2, True)

                        ' The line holds GPS time to three decimals, latitude and longitude to
                        ' seven, elevation to one, and the distance label as displayed. The list
                        ' box copy adds an arrow and the data file name.
                        sw2.WriteLine("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
                        lloginv.Items.Add("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & filename)

                    End Using
                End If

                If bUseCamera = True Then
                    TakePhoto()
                End If

            End If




            Dim l1 As String
            Dim adminfields() As String
            Dim lex As Boolean = False
            Dim rows As String = ""
            ' The register is rewritten by renaming it to a temporary file, reading that copy and
            ' writing a fresh register. A leftover temporary file is deleted first because
            ' File.Move fails when the target exists.
            Dim filenamestatus As String = Application.StartupPath & "\StatusNewA.txt"
            Dim filenamestatustmp As String = Application.StartupPath & "\StatusNewA_tmp.txt"
            If File.Exists(filenamestatustmp) Then
                File.Delete(filenamestatustmp)
            End If
            If File.Exists(filenamestatus) Then
                File.Move(filenamestatus, filenamestatustmp)
            End If
            ' With no register present, this part is skipped and lekkerso stays False.
            If File.Exists(filenamestatustmp) Then

                ' The temporary copy is left in place after the rewrite and is removed at the
                ' start of the next save.
                Dim sr As StreamReader = New StreamReader(filenamestatustmp)
                Dim sw3 As StreamWriter = New StreamWriter(filenamestatus)

                While sr.Peek() <> -1
                    l1 = sr.ReadLine()
                    ' Blank lines are dropped from this register when it is rewritten.
                    If Trim(l1) = "" Then
                        Continue While
                    End If

                    ' Lines of fewer than four comma fields are kept as they are. A line is matched
                    ' on district, municipality, village and link, both sides without spaces.
                    adminfields = Split(sansSpace(l1), ",")

                    ' remove any to be added
                    If UBound(adminfields) >= 3 AndAlso (Trim(adminfields(0)) = sansSpace(tDistrict.Text) And Trim(adminfields(1)) = sansSpace(tLM.Text) And Trim(adminfields(2)) = sansSpace(tVillageName.Text) And Trim(adminfields(3)) = sansSpace(tLink.Text)) Then
                        lex = True
                        lekkerso = True
                        ' If several lines match, all of them are dropped and only the last one is
                        ' kept in rows, whose coordinates are reused below.
                        rows = l1
                    Else
                        sw3.WriteLine(l1)   ' copy all
                    End If
                End While

                ' lex is True only when a line matched; otherwise the register is rewritten
                ' without any new line.
                If lex = True Then
                    ' update link status - by dropping the old link status line, and adding a replacement link status line
                    adminfields = Split(sansSpace(rows), ",")

                    ' The replacement keeps the old line's coordinates, fields 9 to 12 (sLat, sLon,
                    ' eLat, eLon), so a matched line needs all thirteen fields. It is written at the
                    ' end of the file rather than in the old position, with the status prefixed, for
                    ' example "NEW-PART".
                    l1 = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & ",QUARETRA9D," & tStartkm.Text & "," & tEndkm.Text & ",NEW-" & statustext & "," & lDate.Text & "," & adminfields(9) & "," & adminfields(10) & "," & adminfields(11) & "," & adminfields(12)
                    sw3.WriteLine(l1)
                End If

                sr.Close()
                sw3.Close()

            End If

            ' StatusA.txt is used only when StatusNewA.txt was missing or held no line for this
            ' link.
            If lekkerso = False Then

                filenamestatus = Application.StartupPath & "\StatusA.txt"
                filenamestatustmp = Application.StartupPath & "\StatusA_tmp.txt"

                ' A missing register is first created with its header line, so the
                ' rename-and-rewrite below always has a file to read. The header names thirteen
                ' columns, while lines added here carry only the first nine, without coordinates.
                If File.Exists(filenamestatus) = False Then
                    Dim sw4 As StreamWriter = New StreamWriter(filenamestatus)
                    sw4.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
                    sw4.Close()
                End If

                If File.Exists(filenamestatustmp) Then
                    File.Delete(filenamestatustmp)
                End If
                If File.Exists(filenamestatus) Then
                    File.Move(filenamestatus, filenamestatustmp)
                End If
                If File.Exists(filenamestatustmp) Then


                    Dim sr2 As StreamReader = New StreamReader(filenamestatustmp)
                    Dim sw4 As StreamWriter = New StreamWriter(filenamestatus)

                    While sr2.Peek() <> -1
                        l1 = sr2.ReadLine()
                        adminfields = Split(sansSpace(l1), ",")

                        ' remove any to be added; lines of fewer than four fields, blank ones
                        ' included, are kept as they are
                        If UBound(adminfields) >= 3 AndAlso (Trim(adminfields(0)) = sansSpace(tDistrict.Text) And Trim(adminfields(1)) = sansSpace(tLM.Text) And Trim(adminfields(2)) = sansSpace(tVillageName.Text) And Trim(adminfields(3)) = sansSpace(tLink.Text)) Then
                            lex = True
                        Else
                            sw4.WriteLine(l1)
                        End If
                    End While

                    ' The old lines for the link are dropped, and one new line is appended at the
                    ' end whether or not an old one was found. It carries the plain status, such
                    ' as "DONE", with no "NEW-" prefix.
                    l1 = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & ",QUARETRA9D," & tStartkm.Text & "," & tEndkm.Text & "," & statustext & "," & lDate.Text
                    sw4.WriteLine(l1)

                    sr2.Close()
                    sw4.Close()

                End If

            End If

            ' Distance and station counters are cleared after every save that reached this point,
            ' even when the status does not move on to the next link.
            totaldistance = 0
            afstand = 0
            nstation = 0
            nstation10 = 0

            ' Moving on, ButNextLink_Click selects the next link. The survey state is then reset
            ' after it, so the new link starts with the counters at zero, the survey stopped, and
            ' the start button green and enabled.
            If (oSaveStatus = 1 Or oSaveStatus = 3 Or oSaveStatus = 2) Then
                ButNextLink_Click(sender, e)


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
                ButPrevLink.Enabled = True
                ButNextLink.Enabled = True

                ButPrevLink.Visible = True
                ButNextLink.Visible = True

                ' The inventory log list is cleared and the first tab shown, ready for the next
                ' survey.
                lloginv.Items.Clear()
                TabControl1.SelectedTab = TabPage1

            End If

        End If

    End Sub

    Private Sub attentionnone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles attentionnone.CheckedChanged

    End Sub

    Private Sub attentionroutine_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' One handler serves the three routine-attention buttons, and the sender picks the letter A, B
    ''' or C that is passed on. The reseal, light-rehab and heavy-rehab handlers below follow the
    ''' same pattern.
    ''' </summary>
    Private Sub bAttentionRoutine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionroutinea.Click, battentionroutineb.Click, battentionroutinec.Click

        If sender Is battentionroutinea Then sitaanattentionroutine("A"c)
        If sender Is battentionroutineb Then sitaanattentionroutine("B"c)
        If sender Is battentionroutinec Then sitaanattentionroutine("C"c)

    End Sub

    Private Sub bAttentionReseal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionresealA.Click, battentionresealB.Click, battentionresealC.Click

        If sender Is battentionresealA Then sitaanattentionreseal("A"c)
        If sender Is battentionresealB Then sitaanattentionreseal("B"c)
        If sender Is battentionresealC Then sitaanattentionreseal("C"c)

    End Sub

    Private Sub bAttentionLightRehab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionlrehabA.Click, battentionlrehabB.Click, battentionlrehabC.Click

        If sender Is battentionlrehabA Then sitaanattentionlrehab("A"c)
        If sender Is battentionlrehabB Then sitaanattentionlrehab("B"c)
        If sender Is battentionlrehabC Then sitaanattentionlrehab("C"c)

    End Sub

    Private Sub bAttentionHeavyRehab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionhrehabA.Click, battentionhrehabB.Click, battentionhrehabC.Click

        If sender Is battentionhrehabA Then sitaanattentionhrehab("A"c)
        If sender Is battentionhrehabB Then sitaanattentionhrehab("B"c)
        If sender Is battentionhrehabC Then sitaanattentionhrehab("C"c)

    End Sub

    ''' <summary>
    ''' Clicking clears only the exact placeholder sentence and switches to black text; any other
    ''' text is left, so a typed comment is not lost.
    ''' </summary>
    Private Sub tattentionother_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tAttentionOther.MouseClick
        If tAttentionOther.Text = "Enter any relevant information about road attention here" Then
            tAttentionOther.Text = ""
            tAttentionOther.ForeColor = Color.Black
        End If
    End Sub

    Private Sub tattentionother_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to Button2, so pressing Enter leaves the box; Button2's click only beeps.
    ''' Keys.Enter has the value 13, the carriage-return code that Asc returns for the Enter key.
    ''' </summary>
    Private Sub tattentionother_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tAttentionOther.KeyPress
        If Asc(e.KeyChar) = System.Windows.Forms.Keys.Enter Then
            Button2.Focus()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Beep()
    End Sub

    Public Sub sitaanoverall(ByVal i As String)

    End Sub

    Private Sub bverypoor_Click(sender As System.Object, e As System.EventArgs) Handles bpoorvpoor.Click, bfairpoor.Click, bgoodfair.Click, bvgoodgood.Click, bfair.Click, bgood.Click, bpoor.Click, bverypoor.Click, bverygood.Click

    End Sub

    Private Sub troadno_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadNo.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tstartkm_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tStartkm.KeyPress
        checkvirenter(sender, e)
    End Sub
    ''' <summary>
    ''' Shared Enter handling for the single-line boxes: Enter moves focus to Button2, the same as
    ''' in the comment box.
    ''' </summary>
    Private Sub checkvirenter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = System.Windows.Forms.Keys.Enter Then
            Button2.Focus()
        End If
    End Sub

    Private Sub tstartdesc_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        checkvirenter(sender, e)
    End Sub

    Private Sub tregion_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tregion.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tendkm_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tEndkm.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tenddesc_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        checkvirenter(sender, e)
    End Sub


    Private Sub troadtype_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles troadtype.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tshoulderwidth_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tshoulderwidth.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub troadwidth_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadWidth.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tassessor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tAssessor.KeyPress
        checkvirenter(sender, e)
    End Sub
End Class
