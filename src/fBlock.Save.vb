' Saves the survey of one road link and handles the form's rating buttons. butSave_Click writes a
' per-link condition file of button-grid rows and Key=value lines. When GPS is in use it also
' appends a "Survey Ended" row to the link's inventory log, then keeps one row per link in
' StatusNewA.txt or StatusA.txt before resetting the distance counters. The other handlers pass a
' code such as "2.5" or "B" to a rating routine, move focus to Button2 when Enter is pressed, or
' show and hide the help browser. The save, loginvitem_Click and LogDistance all build the same
' inventory file name from the link text, so they share one log per link.
Imports System.IO
Imports ArcViewShapeFileDLLNET

Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    Private Sub butSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSave.Click
        ' Mid takes the first 12 characters, so any link text that begins with "Not Selected" is
        ' refused, as is an empty one. In both cases nothing is written.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then MsgBox("Please select a Link") : Exit Sub


        ' ietsfalse is cleared and oSaveStatus is set to 1 before checksave runs. Both are read
        ' back right after it, so whatever checksave leaves in them decides whether the save goes
        ' on and which suffix the file gets.
        ietsfalse = False

        'check for all values. sofar only tlink.text added.....
        oSaveStatus = 1
        checksave() ' use minimal checks

        ' Status 0 leaves without writing anything. Status 1 maps to DONE, 2 to PART and 3 to
        ' CONSTR. Any other value keeps DONE but skips the GPS and camera block further down.
        Dim scode As String
        scode = "DONE"
        If oSaveStatus = 0 Then scode = "RETRY" : Exit Sub
        If oSaveStatus = 1 Then scode = "DONE"
        ' PART and CONSTR clear ietsfalse, so a save with these codes is never stopped by the
        ' check on the next line.
        If oSaveStatus = 2 Then scode = "PART" : ietsfalse = False
        If oSaveStatus = 3 Then scode = "CONSTR" : ietsfalse = False
        ' Only a status of 1, or one outside 0 to 3, can reach this line with ietsfalse still
        ' True.
        If ietsfalse = True Then Exit Sub


        Dim ok, datafil, OutFile As String
        ok = tLink.Text
        ok = Replace(ok, "_", "#")
        ' For example, link "N2_07" saved as CONSTR gives "N2#07#TMHBP#_CONSTR.txt". Because '_'
        ' becomes '#', the only underscore left marks the status suffix.
        datafil = Trim(ok) & "#TMHBP#_" & scode & ".txt"
        ' The status label is set before the directory is prepended, so it shows the bare file
        ' name.
        tStatus.Text = "last file saved : " & datafil
        datafil = fMain.tDataDirectoryData.Text & "\" & datafil
        ' The StreamWriter is opened without append, so saving the same link with the same code
        ' again replaces the earlier file.
        Using outf = New System.IO.StreamWriter(datafil)  ' REMEMBER to DISPOSE...........
            Dim adjstr As String
            Dim ifx, ifx2 As Integer

            ' Grid rows 0 to 22 and then 50 to 53 are written, 27 lines in all. Each line holds
            ' the six dbutton values and the row's dbuttonExtent, seven numbers each followed by a
            ' comma.
            For ifx = 0 To 22
                adjstr = ""
                For ifx2 = 0 To 5
                    ' The "#0" format writes whole numbers with at least one digit, so 0 is
                    ' written as "0" and never as an empty field.
                    adjstr = adjstr & Format(dbutton(ifx, ifx2), "#0") & ","
                Next
                adjstr = adjstr & Format(dbuttonExtent(ifx), "#0") & ","
                outf.WriteLine(adjstr)
            Next
            For ifx = 50 To 53
                adjstr = ""
                For ifx2 = 0 To 5
                    adjstr = adjstr & Format(dbutton(ifx, ifx2), "#0") & ","
                Next
                adjstr = adjstr & Format(dbuttonExtent(ifx), "#0") & ","
                outf.WriteLine(adjstr)
            Next

            ' From here on, every line is either a "##### n: ... #####" section header or a
            ' Key=value pair, which sSplit below can read back.
            outf.WriteLine("##### 1: ROAD INFORMATION #####")
            outf.WriteLine("District=" & Trim(tDistrict.Text))
            outf.WriteLine("Local Municipality=" & Trim(tLM.Text))
            outf.WriteLine("Village Name=" & Trim(tVillageName.Text))
            outf.WriteLine("Roadno=" & Trim(tRoadNo.Text))
            outf.WriteLine("Road Name=" & Trim(tRoadName.Text))
            outf.WriteLine("Assessor=" & tAssessor.Text)
            outf.WriteLine("Road Start Desc=" & Trim(tRStartDesc.Text))
            outf.WriteLine("Road End Desc=" & Trim(tREndDesc.Text))
            outf.WriteLine("Date=" & Trim(lDate.Text))
            ' TimeOfDay is the current clock time at the moment of saving, not a value taken from
            ' the form.
            outf.WriteLine("Time=" & TimeOfDay)

            outf.WriteLine("##### 2: LINK INFORMATION #####")
            outf.WriteLine("Link Name=" & Trim(tLink.Text))
            outf.WriteLine("Link Problem Code=" & Trim(tLinkPCode.Text))
            ' Val gives 0 for text that is not numeric, so a blank start is written as "0.000";
            ' "12.5" becomes "12.500".
            outf.WriteLine("Startkm=" & Format(Val(tStartkm.Text), "#0.000"))
            ' "Start Desc" is the box's placeholder text, so an untouched box is saved as NA.
            If tStartDesc.Text = "Start Desc" Then
                outf.WriteLine("Start Desc=NA")
            Else
                outf.WriteLine("Start Desc=" & tStartDesc.Text)
            End If
            outf.WriteLine("Endkm=" & Format(Val(tEndkm.Text), "#0.000"))
            If tEndDesc.Text = "End Desc" Then
                outf.WriteLine("End Desc=NA")
            Else
                outf.WriteLine("End Desc=" & tEndDesc.Text)
            End If
            outf.WriteLine("Comments=" & Trim(tComments.Text))
            outf.WriteLine("Link Width=" & tRoadWidth.Text)
            outf.WriteLine("Link Surface Type=" & tSurfType.Text)
            outf.WriteLine("Shoulder Type=" & Trim(tShoulderType.Text))
            outf.WriteLine("Shoulder Width=" & Trim(tShoulderWidth.Text))
            outf.WriteLine("##### 2: GENERAL #####")
            outf.WriteLine("Shape=" & Trim(cmbShape.Text))
            outf.WriteLine("Lay Pattern=" & Trim(cmbLayPattern.Text))
            outf.WriteLine("Thickness=" & Trim(tThickness.Text))
            outf.WriteLine("Chamfer=" & Trim(cmbChamfers.Text))
            outf.WriteLine("##### 3: SURFACE ASSESSMENT #####")
            ' The keys come from the label captions, so renaming a label changes the key written
            ' to the file.
            outf.WriteLine(labF3.Text & "_DEGREE=" & sDegree(3))
            outf.WriteLine(labF3.Text & "_EXTENT=" & sExtent(3))
            outf.WriteLine(labF4.Text & "_DEGREE=" & sDegree(4))
            outf.WriteLine(labF4.Text & "_EXTENT=" & sExtent(4))
            outf.WriteLine(labF5.Text & "_DEGREE=" & sDegree(5))
            outf.WriteLine(labF5.Text & "_EXTENT=" & sExtent(5))
            outf.WriteLine("##### 4: STRUCTURAL ASSESSMENT #####")
            outf.WriteLine(labF12.Text & "_DEGREE=" & sDegree(12))
            outf.WriteLine(labF12.Text & "_EXTENT=" & sExtent(12))
            outf.WriteLine(labF13.Text & "_DEGREE=" & sDegree(13))
            outf.WriteLine(labF13.Text & "_EXTENT=" & sExtent(13))
            outf.WriteLine(labF14.Text & "_DEGREE=" & sDegree(14))
            outf.WriteLine(labF14.Text & "_EXTENT=" & sExtent(14))
            'F15 for all practical purposes....
            outf.WriteLine(labF16.Text & "_DEGREE=" & sDegree(16))
            outf.WriteLine(labF16.Text & "_EXTENT=" & sExtent(16))
            outf.WriteLine(labF15.Text & "_DEGREE=" & sDegree(15))
            outf.WriteLine(labF15.Text & "_EXTENT=" & sExtent(15))
            outf.WriteLine(labF8.Text & "_DEGREE=" & sDegree(8))
            outf.WriteLine(labF8.Text & "_EXTENT=" & sExtent(8))
            outf.WriteLine(labF9.Text & "_DEGREE=" & sDegree(9))
            'F8 visible...
            outf.WriteLine("##### 5: FUNCTIONAL CRITERIA #####")
            outf.WriteLine(labF10.Text & "_DEGREE=" & sDegree(10))
            outf.WriteLine(labF10.Text & "_EXTENT=" & sExtent(10))
            outf.WriteLine(LabF11.Text & "_DEGREE=" & sDegree(11))
            outf.WriteLine(LabF11.Text & "_EXTENT=" & sExtent(11))
            outf.WriteLine(labF17.Text & "_DEGREE=" & sDegree(17))
            outf.WriteLine(labF17.Text & "_EXTENT=" & sExtent(17))
            ' Index 53 has only a DEGREE line here, as do 50, 51 and 52 in the sections below.
            outf.WriteLine(labF53.Text & "_DEGREE=" & sDegree(53))

            outf.WriteLine("##### 6: SUMMARY #####")
            outf.WriteLine(labF50.Text & "_DEGREE=" & sDegree(50))
            outf.WriteLine(labF51.Text & "_DEGREE=" & sDegree(51))

            outf.WriteLine("##### 7: OTHER #####")
            outf.WriteLine(labF52.Text & "_DEGREE=" & sDegree(52))


        End Using

        ' to verify some other points & save running save data
        If oSaveStatus = 1 Or oSaveStatus = 2 Or oSaveStatus = 3 Then
            ' This block runs only for statuses 1 to 3, which means rVCI is reset only after a
            ' normal, partial or construction save.
            rVCI = 0

            ' The inventory file is opened for append, so the "Survey Ended" row is added after
            ' any rows already logged for this link.
            If bUseGPS = True Then
                ok = tLink.Text
                ok = Replace(ok, "_", "#")
                Dim invfil As String
                invfil = Trim(ok) & "#TMHBP#_" & "INVENTORY.txt"
                invfil = fMain.tDataDirectoryData.Text & "\" & invfil
                Using outf = New System.IO.StreamWriter(invfil, True)  ' REMEMBER to DISPOSE...........
                    ' totaldistance is divided by 1000 and shown with three decimals, so 1234
                    ' becomes "1.234", the same form LogDistance uses.
                    outf.WriteLine("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Format(totaldistance / 1000, "#0.000"))
                    ' The list entry ends with datafil, the condition file just written, not the
                    ' inventory file.
                    lloginv.Items.Add("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Format(totaldistance / 1000, "#0.000") & "---->" & datafil)
                End Using
            End If
            If bUseCamera = True Then TakePhoto()
        End If


        Dim vreadline, v7 As String
        Dim vFound, vNeedToAdd As Boolean

        vreadline = ""
        vFound = False
        vNeedToAdd = False

        ' The current StatusNewA.txt is renamed to the _tmp name and then rewritten row by row
        ' from it. Any older _tmp file is deleted first so the rename cannot collide.
        OutFile = Application.StartupPath & "\StatusNewA.txt"
        Dim OutFile2 = Application.StartupPath & "\StatusNewA_tmp.txt"
        If File.Exists(OutFile2) = True Then File.Delete(OutFile2)
        If File.Exists(OutFile) = True Then File.Move(OutFile, OutFile2)
        ' If StatusNewA.txt did not exist, there is no _tmp file, vFound stays False and the
        ' StatusA branch below handles the row.
        If File.Exists(OutFile2) = True Then
            Dim sr As New StreamReader(OutFile2)
            Dim sw As New StreamWriter(OutFile)
            ' Peek returns -1 at end of file, so the loop reads every line.
            While sr.Peek <> -1   ' End Of File Reached
                v7 = sr.ReadLine() ' reads one Line (Original BEWARE linecntn1v7 not used !!)
                ' Blank lines are skipped and not copied, so they disappear from the rewritten
                ' file.
                If Trim(v7) = "" Then
                Else
                    Dim v11() As String
                    v11 = Split(sansSpace(v7), ",")

                    ' Every row with the same district, municipality, village and link is
                    ' dropped. If there are several, only the last one's trailing fields are
                    ' kept, so duplicates collapse into one row. Both sides are compared
                    ' without spaces.
                    If UBound(v11) >= 3 AndAlso (Trim(v11(0)) = sansSpace(tDistrict.Text) And Trim(v11(1)) = sansSpace(tLM.Text) And Trim(v11(2)) = sansSpace(tVillageName.Text) And Trim(v11(3)) = sansSpace(tLink.Text)) Then
                        ' this is the entry we need to replace
                        vFound = True : vNeedToAdd = True : vreadline = v7
                    Else
                        ' Rows for other links, and rows with fewer than four fields, are copied
                        ' through unchanged and in their original order.
                        sw.WriteLine(v7)
                    End If

                End If

            End While
            ' The replacement row goes to the end of the file, not to where the old row was.
            If vFound = True Then
                Dim v12() As String
                v12 = Split(sansSpace(vreadline), ",")

                ' The matched row must split into at least thirteen comma fields. Its fields 9
                ' to 12 (sLat, sLon, eLat, eLon) are carried to the end of the new row, after
                ' the status "NEW-" plus the code (for example "NEW-PART") and the date.
                v7 = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & "," & "TMHBP" & "," & tStartkm.Text & "," & tEndkm.Text & "," & "NEW-" & scode & "," & lDate.Text & "," & v12(9) & "," & v12(10) & "," & v12(11) & "," & v12(12)
                sw.WriteLine(v7)
            End If
            ' Closing sw flushes the new StatusNewA.txt. The _tmp copy is left on disk and is
            ' deleted at the start of the next save.
            sr.Close()
            sw.Close()
        End If
        ' A match in StatusNewA.txt means StatusA.txt is left untouched for this save. Only links
        ' without a StatusNewA row reach the Else branch.
        If vNeedToAdd = True Then
            'write the new line to the statuscfccontract file....

        Else ' Overwrite the original file stuff

            OutFile = Application.StartupPath & "\StatusA.txt"
            OutFile2 = Application.StartupPath & "\StatusA_tmp.txt"
            ' A missing StatusA.txt is first created with the header row alone, so the
            ' rename-and-copy below always has a source file.
            If File.Exists(OutFile) = False Then
                Dim outf As New StreamWriter(OutFile)
                outf.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
                outf.Close()
            End If
            If File.Exists(OutFile2) = True Then File.Delete(OutFile2)
            If File.Exists(OutFile) = True Then File.Move(OutFile, OutFile2)
            If File.Exists(OutFile2) = True Then
                Dim sr2 As New StreamReader(OutFile2)
                Dim sw2 As New StreamWriter(OutFile)
                While sr2.Peek <> -1   ' End Of File Reached
                    v7 = sr2.ReadLine() ' reads one Line (Original BEWARE linecntn1v7 not used !!)
                    Dim v11() As String

                    v11 = Split(sansSpace(v7), ",")
                    ' Lines of fewer than four comma fields, blank ones included, are kept as
                    ' they are. The header row is kept unless its first four fields equal the
                    ' current district, municipality, village and link, spaces stripped.
                    If UBound(v11) >= 3 AndAlso (Trim(v11(0)) = sansSpace(tDistrict.Text) And Trim(v11(1)) = sansSpace(tLM.Text) And Trim(v11(2)) = sansSpace(tVillageName.Text) And Trim(v11(3)) = sansSpace(tLink.Text)) Then
                        ' this is the entry we need to replace
                        vFound = True
                    Else
                        sw2.WriteLine(v7)
                    End If

                End While
                ' The new row is appended whether or not an old one was removed. It has nine
                ' fields: the code is written without the "NEW-" prefix and there are no
                ' coordinate columns.
                v7 = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & "," & "TMHBP" & "," & tStartkm.Text & "," & tEndkm.Text & "," & scode & "," & lDate.Text
                sw2.WriteLine(v7)
                sr2.Close()
                sw2.Close()
            End If

        End If

        ' The distance and station counters are cleared after every save that gets this far, so
        ' the next link starts from zero.
        totaldistance = 0
        afstand = 0
        nstation = 0
        nstation10 = 0
        ' Statuses 1 and 3 move on to the next link. A PART save stays on the current link.
        If oSaveStatus = 1 Or oSaveStatus = 3 Then ButNextLink_Click(sender, e) ' go play appropiate next section.....

    End Sub


    ''' <summary>
    ''' Only checking the box acts. It marks a choice as made, sets all four priorities to "/" and
    ''' turns all twelve A/B/C buttons off. Unchecking changes nothing.
    ''' </summary>
    Private Sub attentionnone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles attentionnone.CheckedChanged
        If attentionnone.Checked = True Then
            attentiongekies = True
            attentionroutinepriority = "/"c
            attentionresealpriority = "/"c
            attentionlightrehabpriority = "/"c

            attentionheavyrehabpriority = "/"c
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

        End If

    End Sub

    Private Sub attentionroutine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Each of the three buttons passes its own letter, A, B or C, to the same routine. The three
    ''' handlers below follow the same pattern for reseal, light rehab and heavy rehab.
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


    Private Sub tattentionother_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tattentionother.MouseClick
        ' initial text Enter any relevant information about road attention here
        If tattentionother.Text = "Enter any relevant information about road attention here" Then
            tattentionother.Text = ""
            tattentionother.ForeColor = Color.Black
        End If

    End Sub
    ' this is now waisted...
    Private Sub tattentionother_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(13) Then

        End If
    End Sub

    Private Sub tattentionother_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tattentionother.KeyPress
        ' Asc 13 is Enter. It moves focus to Button2, whose Click only beeps; focusing the button
        ' does not click it.
        If Asc(e.KeyChar) = 13 Then Button2.Focus()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Beep()

    End Sub


    ''' <summary>
    ''' All nine images are first set to OFF and then at most one is turned ON. For example, "2.5"
    ''' lights bfairpoor. A code matching none of them leaves all nine off, yet the choice is still
    ''' marked as made and the code is stored.
    ''' </summary>
    Sub sitaanoverall(ByVal i As String)
        bverypoor.Image = BUTOVERALLPAVEMENTverypoorOFF
        bpoorvpoor.Image = BUTOVERALLPAVEMENTvpoorpoorOFF
        bpoor.Image = BUTOVERALLPAVEMENTpoorOFF
        bfairpoor.Image = BUTOVERALLPAVEMENTfairpoorOFF
        bfair.Image = BUTOVERALLPAVEMENTfairOFF
        bgoodfair.Image = BUTOVERALLPAVEMENTgoodfairOFF
        bgood.Image = BUTOVERALLPAVEMENTgoodOFF
        bvgoodgood.Image = BUTOVERALLPAVEMENTvgoodgoodOFF
        bverygood.Image = BUTOVERALLPAVEMENTverygoodOFF
        If i = "1" Then bverypoor.Image = BUTOVERALLPAVEMENTverypoorON
        If i = "1.5" Then bpoorvpoor.Image = BUTOVERALLPAVEMENTvpoorpoorON
        If i = "2" Then bpoor.Image = BUTOVERALLPAVEMENTpoorON
        If i = "2.5" Then bfairpoor.Image = BUTOVERALLPAVEMENTfairpoorON
        If i = "3" Then bfair.Image = BUTOVERALLPAVEMENTfairON
        If i = "3.5" Then bgoodfair.Image = BUTOVERALLPAVEMENTgoodfairON
        If i = "4" Then bgood.Image = BUTOVERALLPAVEMENTgoodON
        If i = "4.5" Then bvgoodgood.Image = BUTOVERALLPAVEMENTvgoodgoodON
        If i = "5" Then bverygood.Image = BUTOVERALLPAVEMENTverygoodON
        overallpavementgekies = True
        overallpavement = i
    End Sub


    Private Sub bverypoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bgood.Click, _
                    bgoodfair.Click, bfair.Click, bfairpoor.Click, bpoor.Click, bpoorvpoor.Click, bverygood.Click, _
                    bvgoodgood.Click, bverypoor.Click
        ' The scale runs from "1" for very poor to "5" for very good, in steps of 0.5.
        If sender Is bverypoor Then sitaanoverall("1")
        If sender Is bpoorvpoor Then sitaanoverall("1.5")
        If sender Is bpoor Then sitaanoverall("2")
        If sender Is bfairpoor Then sitaanoverall("2.5")
        If sender Is bfair Then sitaanoverall("3")
        If sender Is bgoodfair Then sitaanoverall("3.5")
        If sender Is bgood Then sitaanoverall("4")
        If sender Is bvgoodgood Then sitaanoverall("4.5")
        If sender Is bverygood Then sitaanoverall("5")

    End Sub


    Private Sub troadno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadNo.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tstartkm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tStartkm.KeyPress
        checkvirenter(sender, e)

    End Sub

    ''' <summary>
    ''' The key-press handlers below all share this Enter-to-Button2 behaviour.
    ''' </summary>
    Private Sub checkvirenter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 13 Then Button2.Focus()
    End Sub

    Private Sub tstartdesc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tStartDesc.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tregion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tregion.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tendkm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tEndkm.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tenddesc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tEndDesc.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub troadtype_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles troadtype.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tshoulderwidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tShoulderWidth.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub troadwidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadWidth.KeyPress
        checkvirenter(sender, e)
    End Sub

    Private Sub tassessor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tAssessor.KeyPress
        checkvirenter(sender, e)
    End Sub


    Private Sub bF18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f18vgood.Click, _
            f18vpoor.Click, f18vgoodgood.Click, f18goodfair.Click, f18fair.Click, f18good.Click, _
            f18fairpoor.Click, f18poor.Click, f18poorvpoor.Click

        ' This scale runs the opposite way from sitaanoverall: very good is "1" and very poor is
        ' "5". bF19_Click uses the same order.
        If sender Is f18vgood Then sitaanf18("1")
        If sender Is f18vgoodgood Then sitaanf18("1.5")
        If sender Is f18good Then sitaanf18("2")
        If sender Is f18goodfair Then sitaanf18("2.5")
        If sender Is f18fair Then sitaanf18("3")
        If sender Is f18fairpoor Then sitaanf18("3.5")
        If sender Is f18poor Then sitaanf18("4")
        If sender Is f18poorvpoor Then sitaanf18("4.5")
        If sender Is f18vpoor Then sitaanf18("5")

    End Sub

    Private Sub bF19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f19vgood.Click, _
        f19vpoor.Click, f19vgoodgood.Click, f19goodfair.Click, f19fair.Click, f19good.Click, _
        f19fairpoor.Click, f19poor.Click, f19poorvpoor.Click
        If sender Is f19vgood Then sitaanf19("1")
        If sender Is f19vgoodgood Then sitaanf19("1.5")
        If sender Is f19good Then sitaanf19("2")
        If sender Is f19goodfair Then sitaanf19("2.5")
        If sender Is f19fair Then sitaanf19("3")
        If sender Is f19fairpoor Then sitaanf19("3.5")
        If sender Is f19poor Then sitaanf19("4")
        If sender Is f19poorvpoor Then sitaanf19("4.5")
        If sender Is f19vpoor Then sitaanf19("5")

    End Sub

    Private Sub bF20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bf20inadequate.Click, _
            bf20warning.Click, bf20adequate.Click

        ' F20 has three levels, from "1" for adequate to "3" for inadequate, and no "0" option.
        ' F21 and F22 below add "0" for none.
        If sender Is bf20adequate Then sitaanf20("1"c)
        If sender Is bf20warning Then sitaanf20("2"c)
        If sender Is bf20inadequate Then sitaanf20("3"c)

    End Sub

    Private Sub bF21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bf21unsafe.Click, _
              bf21warning.Click, bf21safe.Click, bf21none.Click

        If sender Is bf21none Then sitaanf21("0"c)
        If sender Is bf21safe Then sitaanf21("1"c)
        If sender Is bf21warning Then sitaanf21("2"c)
        If sender Is bf21unsafe Then sitaanf21("3"c)
    End Sub

    Private Sub bF22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f22vgood.Click, _
            f22vpoor.Click, f22fair.Click, f22none.Click

        If sender Is f22none Then sitaanf22("0"c)
        If sender Is f22vgood Then sitaanf22("1"c)
        If sender Is f22fair Then sitaanf22("2"c)
        If sender Is f22vpoor Then sitaanf22("3"c)

    End Sub

    ''' <summary>
    ''' clean is called with 0 to reset the form's assessment values.
    ''' </summary>
    Private Sub butreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butreset.Click
        'try a reset when pavementstuff happens
        clean(0) ' added calculations to clean routine 

    End Sub

    Private Sub butAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAbout.Click
    End Sub

    ''' <summary>
    ''' Shows the help browser together with the picture button that closes it, both brought in
    ''' front of the other controls.
    ''' </summary>
    Sub bringhelptofront()
        web1.Visible = True
        web1.BringToFront()
        pichelpbut.Visible = True
        pichelpbut.BringToFront()
    End Sub

    ''' <summary>
    ''' Hides both help controls again; they stay loaded and bringhelptofront can show them once
    ''' more.
    ''' </summary>
    Private Sub pichelpbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pichelpbut.Click
        pichelpbut.Visible = False
        web1.Visible = False
    End Sub

    Private Sub HELPButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click, _
        Button20.Click, Button19.Click, Button18.Click, Button17.Click, Button16.Click, Button15.Click, _
        Button14.Click, Button13.Click, Button12.Click, Button11.Click, Button10.Click, Button9.Click, Button8.Click, _
        Button7.Click, Button6.Click, Button5.Click, Button34.Click, Button33.Click, Button32.Click, _
        Button31.Click, Button30.Click, Button36.Click, Button35.Click, Button37.Click, Button23.Click, Button24.Click, _
        Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button3.Click, Button22.Click


    End Sub


    Private Sub loginvitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginvitem.Click
        Dim fn, capsfn As String

        Dim tline As String
        tline = tLink.Text
        ' Underscores in the link name become '#', so the only '_' left marks the suffix. For
        ' example, "R12_A" gives "R12#A#TMHBP#_INVENTORY.txt".
        tline = Replace(tline, "_", "#")
        fn = Trim(tline) & "#" & "TMHBP" & "#" & "_" & "INVENTORY.txt"

        fn = fMain.tDataDirectoryData.Text & "\" & fn
        ' capsfn only tidies the path shown in the list: a data directory text ending in a
        ' backslash gives a doubled one in fn. The file itself is opened through fn.
        capsfn = Replace(fn, "\\", "\")

        Using objWriter As New System.IO.StreamWriter(fn, True)

            ' Each click appends one row: the chosen inventory item, GPS time, latitude,
            ' longitude, elevation and the distance label text as shown.
            objWriter.WriteLine(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
            lloginv.Items.Add(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & " ----> " & capsfn)


        End Using
    End Sub

    ''' <summary>
    ''' Appends a "Distance" row to the same per-link inventory file the save and loginvitem_Click
    ''' use, with totaldistance divided by 1000 and shown with three decimals.
    ''' </summary>
    Private Sub LogDistance()

        Dim datafil As String

        Dim ok As String

        ok = tLink.Text
        ok = Replace(ok, "_", "#")
        datafil = Trim(ok) & "#TMHBP#_" & "INVENTORY.txt"
        datafil = fMain.tDataDirectoryData.Text & "\" & datafil
        Using outf = New System.IO.StreamWriter(datafil, True)  ' REMEMBER to DISPOSE...........
            outf.WriteLine("Distance," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Format(totaldistance / 1000, "#0.000"))
            lloginv.Items.Add("Distance," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Format(totaldistance / 1000, "#0.000") & "---->" & datafil)
        End Using

    End Sub

    Private Sub butExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExit.Click
        Me.Close()
    End Sub

    Private Sub rb5km_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb5km.CheckedChanged
    End Sub

    Private Sub croadlistname_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccRoadlistName.SelectedValueChanged

        ' klaargeload stops this from acting while the list is still being filled. After that, any
        ' change of road clears the previous selection index and the error list.
        If klaargeload = False Then Exit Sub
        prevselectedindex = -1
        roadlisterrors.Items.Clear() ' otherwise check next section. eg you did not load new road within 10m
    End Sub
    ''' <summary>
    ''' Returns the trimmed text after the first "=" and an empty string when there is none. For
    ''' example, "Roadno= 12 " gives "12", and "a=b=c" gives "b=c". This matches the Key=value lines
    ''' the save writes.
    ''' </summary>
    Function sSplit(ByVal s As String) As String
        Dim equalSign As Integer

        equalSign = InStr(s, "=")

        If equalSign > 0 Then
            sSplit = Trim(Mid(s, equalSign + 1))
        Else
            sSplit = ""
        End If
    End Function

End Class
