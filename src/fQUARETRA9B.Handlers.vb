Imports System.IO

Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three buttons share this handler, and the sender's identity picks the letter "A", "B" or "C"
    ''' passed to sitaanattentionroutine. Each test is a separate If rather than ElseIf, but a
    ''' sender is one object, so at most one call is made per click. A sender that is none of the
    ''' three makes no call.
    ''' </summary>
    Private Sub bAttentionRoutine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionroutinec.Click, battentionroutineb.Click, battentionroutinea.Click
        If sender Is battentionroutinea Then sitaanattentionroutine("A")
        If sender Is battentionroutineb Then sitaanattentionroutine("B")
        If sender Is battentionroutinec Then sitaanattentionroutine("C")
    End Sub
    ''' <summary>
    ''' Same sender-to-letter dispatch as the routine buttons, here for sitaanattentionreseal.
    ''' </summary>
    Private Sub bAttentionReseal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionresealC.Click, battentionresealB.Click, battentionresealA.Click
        If sender Is battentionresealA Then sitaanattentionreseal("A")
        If sender Is battentionresealB Then sitaanattentionreseal("B")
        If sender Is battentionresealC Then sitaanattentionreseal("C")
    End Sub
    ''' <summary>
    ''' Same dispatch, mapping the three light rehab buttons to "A", "B" or "C" for
    ''' sitaanattentionlrehab.
    ''' </summary>
    Private Sub bAttentionLightRehab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionlrehabC.Click, _
        battentionlrehabB.Click, battentionlrehabA.Click
        If sender Is battentionlrehabA Then sitaanattentionlrehab("A")
        If sender Is battentionlrehabB Then sitaanattentionlrehab("B")
        If sender Is battentionlrehabC Then sitaanattentionlrehab("C")
    End Sub
    ''' <summary>
    ''' Same dispatch for the heavy rehab buttons, calling sitaanattentionhrehab.
    ''' </summary>
    Private Sub bAttentionHeavyRehab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles battentionhrehabC.Click, _
        battentionhrehabB.Click, battentionhrehabA.Click

        If sender Is battentionhrehabA Then sitaanattentionhrehab("A")
        If sender Is battentionhrehabB Then sitaanattentionhrehab("B")
        If sender Is battentionhrehabC Then sitaanattentionhrehab("C")
    End Sub
    Private Sub tattentionother_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tAttentionOther.MouseClick
        ' The prompt is cleared only when the box still holds this exact sentence, so the user's
        ' own text is never wiped by a later click. Any change to the prompt wording must be made
        ' here and wherever the prompt is set, or the clearing stops.
        If tAttentionOther.Text = "Enter any relevant information about road attention here" Then
            tAttentionOther.Text = ""
            tAttentionOther.ForeColor = Color.Black
        End If
    End Sub
    Private Sub tattentionother_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(13) Then
        End If
    End Sub

    Private Sub tattentionother_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tAttentionOther.KeyPress
        ' Enter (character code 13) moves focus to Button2, which only beeps when clicked. Moving
        ' focus does not raise its Click, and e.Handled is left unchanged.
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Button2 is the focus target for Enter in the text boxes, and clicking it gives an audible
    ''' beep.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Beep()
    End Sub

    Public Sub sitaanoverall(ByVal i As String)

    End Sub

    Private Sub bverypoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bgoodfair.Click, _
        bvgoodgood.Click, bfairpoor.Click, bpoorvpoor.Click, bfair.Click, bgood.Click, bpoor.Click, _
        bverypoor.Click, bverygood.Click
    End Sub
    ''' <summary>
    ''' Each text box's KeyPress delegates to checkvirenter, so Enter behaves the same in every
    ''' field.
    ''' </summary>
    Private Sub troadno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadNo.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tstartkm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tStartkm.KeyPress
        checkvirenter(sender, e)
    End Sub
    ''' <summary>
    ''' Shared Enter handling: character code 13 sends focus to Button2, and every other key passes
    ''' through untouched.
    ''' </summary>
    Private Sub checkvirenter(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 13 Then Button2.Focus()
    End Sub
    Private Sub tstartdesc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        checkvirenter(sender, e)
    End Sub
    Private Sub tregion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tregion.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tendkm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tEndkm.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tenddesc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        checkvirenter(sender, e)
    End Sub
    Private Sub troadtype_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles troadtype.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tshoulderwidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tshoulderwidth.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub troadwidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadWidth.KeyPress
        checkvirenter(sender, e)
    End Sub
    Private Sub tassessor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tAssessor.KeyPress
        checkvirenter(sender, e)
    End Sub
    ''' <summary>
    ''' Nine buttons map to scores from 1 to 5 in half steps, passed as strings. For example,
    ''' f18fairpoor sends "3.5" and f18vpoor sends "5".
    ''' </summary>
    Private Sub bF18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f18poorvpoor.Click, f18goodfair.Click, _
        f18vgoodgood.Click, f18fairpoor.Click, f18fair.Click, f18good.Click, f18poor.Click, f18vpoor.Click, f18vgood.Click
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
    ''' <summary>
    ''' Same nine-step mapping as F18, from "1" for f19vgood to "5" for f19vpoor, sent to sitaanf19.
    ''' </summary>
    Private Sub bF19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f19poorvpoor.Click, f19fairpoor.Click, _
        f19goodfair.Click, f19vgoodgood.Click, f19fair.Click, f19good.Click, f19poor.Click, f19vpoor.Click, f19vgood.Click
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
    ''' <summary>
    ''' F20 has three levels: adequate gives "1", warning gives "2" and inadequate gives "3".
    ''' </summary>
    Private Sub bF20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bf20inadequate.Click, bf20warning.Click, _
        bf20adequate.Click
        If sender Is bf20adequate Then sitaanf20("1")
        If sender Is bf20warning Then sitaanf20("2")
        If sender Is bf20inadequate Then sitaanf20("3")
    End Sub
    ''' <summary>
    ''' F21 adds a "0" for none ahead of the three levels safe "1", warning "2" and unsafe "3".
    ''' </summary>
    Private Sub bF21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bf21none.Click, bf21unsafe.Click, _
        bf21warning.Click, bf21safe.Click
        If sender Is bf21none Then sitaanf21("0")
        If sender Is bf21safe Then sitaanf21("1")
        If sender Is bf21warning Then sitaanf21("2")
        If sender Is bf21unsafe Then sitaanf21("3")
    End Sub
    ''' <summary>
    ''' F22 uses "0" for none, and only three rating buttons map to "1", "2" and "3": vgood, fair
    ''' and vpoor.
    ''' </summary>
    Private Sub bF22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f22none.Click, f22vpoor.Click, _
        f22fair.Click, f22vgood.Click
        If sender Is f22none Then sitaanf22("0")
        If sender Is f22vgood Then sitaanf22("1")
        If sender Is f22fair Then sitaanf22("2")
        If sender Is f22vpoor Then sitaanf22("3")
    End Sub
    Private Sub butreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butreset.Click
        ' Reset calls clean with 0, while loading a road list entry calls clean(1), so the
        ' argument separates the two uses.
        clean(0)
    End Sub
    Private Sub butAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAbout.Click
    End Sub
    ''' <summary>
    ''' web1 is raised first and pichelpbut after it, so the close button ends up above the browser
    ''' and stays clickable.
    ''' </summary>
    Public Sub bringhelptofront()
        web1.Visible = True
        web1.BringToFront()
        pichelpbut.Visible = True
        pichelpbut.BringToFront()
    End Sub

    Private Sub pichelpbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pichelpbut.Click
        ' Hiding both controls closes the help view opened by bringhelptofront.
        pichelpbut.Visible = False
        web1.Visible = False
    End Sub

    Private Sub HELPButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click, Button17.Click, _
        Button16.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button12.Click, Button30.Click, Button29.Click, Button28.Click, _
        Button27.Click, Button26.Click, Button35.Click, Button34.Click, Button33.Click, Button32.Click, Button31.Click, Button25.Click, _
        Button24.Click, Button23.Click, Button22.Click, Button21.Click, Button3.Click, Button37.Click, Button36.Click, Button20.Click, _
        Button19.Click, Button18.Click, Button15.Click, Button14.Click, Button13.Click, Button11.Click, Button10.Click

        ' bfile(40) has 41 slots, 0 to 40. Only slots 5 to 38 are filled, and the rest stay
        ' Nothing.
        Dim bfile(40) As String
        bfile(6) = "climate.htm"
        bfile(7) = "roadclass.htm"
        bfile(8) = "terrain.htm"
        bfile(9) = "trafficclass.htm"
        bfile(10) = "f3help.htm"
        bfile(11) = "f4help.htm"
        bfile(12) = "roadcategory.htm"
        bfile(13) = "f5help.htm"
        bfile(14) = "f6help.htm"
        bfile(15) = "f7help.htm"
        bfile(16) = "shoulderwidth.htm"
        bfile(17) = "roadwidth.htm"
        bfile(18) = "surfacingtype.htm"
        bfile(19) = "f1help.htm"
        bfile(20) = "f2help.htm"
        bfile(21) = "f8help.htm"
        bfile(22) = "f9help.htm"
        bfile(23) = "f10help.htm"
        bfile(24) = "f11help.htm"
        bfile(25) = "f12help.htm"
        bfile(26) = "f13help.htm"
        bfile(27) = "f14help.htm"
        bfile(28) = "f15help.htm"
        bfile(29) = "f17help.htm"
        bfile(30) = "f16help.htm"
        bfile(31) = "f18help.htm"
        bfile(32) = "f19help.htm"
        bfile(33) = "f20help.htm"
        bfile(34) = "f21help.htm"
        bfile(35) = "f22help.htm"
        bfile(36) = "pavementcondition.htm"
        bfile(37) = "typeofattention.htm"
        bfile(38) = "VCI.htm"

        ' Slot 5 is set after the others, but every slot index is distinct, so the order of these
        ' assignments does not matter.
        bfile(5) = "roadtype.htm"
        Dim buttonnummer As Integer
        ' Most buttons map to their own number, so Button29 opens bfile(29) = "f17help.htm".
        ' Button3 maps to 38 (VCI.htm) and Button5 to 5. A sender matched by none leaves
        ' buttonnummer at 0, and bfile(0) is Nothing, so the path would end at the help folder.
        If sender Is Button6 Then buttonnummer = 6
        If sender Is Button7 Then buttonnummer = 7
        If sender Is Button8 Then buttonnummer = 8
        If sender Is Button9 Then buttonnummer = 9
        If sender Is Button10 Then buttonnummer = 10
        If sender Is Button11 Then buttonnummer = 11
        If sender Is Button12 Then buttonnummer = 12
        If sender Is Button13 Then buttonnummer = 13
        If sender Is Button14 Then buttonnummer = 14
        If sender Is Button15 Then buttonnummer = 15
        If sender Is Button16 Then buttonnummer = 16
        If sender Is Button17 Then buttonnummer = 17
        If sender Is Button18 Then buttonnummer = 18
        If sender Is Button19 Then buttonnummer = 19
        If sender Is Button20 Then buttonnummer = 20
        If sender Is Button21 Then buttonnummer = 21
        If sender Is Button22 Then buttonnummer = 22
        If sender Is Button23 Then buttonnummer = 23
        If sender Is Button24 Then buttonnummer = 24
        If sender Is Button25 Then buttonnummer = 25
        If sender Is Button26 Then buttonnummer = 26
        If sender Is Button27 Then buttonnummer = 27
        If sender Is Button28 Then buttonnummer = 28
        If sender Is Button29 Then buttonnummer = 29
        If sender Is Button30 Then buttonnummer = 30
        If sender Is Button31 Then buttonnummer = 31
        If sender Is Button32 Then buttonnummer = 32
        If sender Is Button33 Then buttonnummer = 33
        If sender Is Button34 Then buttonnummer = 34
        If sender Is Button35 Then buttonnummer = 35
        If sender Is Button36 Then buttonnummer = 36
        If sender Is Button37 Then buttonnummer = 37
        If sender Is Button3 Then buttonnummer = 38
        If sender Is Button5 Then buttonnummer = 5

        ' dynamicloc is joined to "HELP-QUARETRA9\" with no separator added, so it must end with one.
        web1.Navigate(dynamicloc & "HELP-QUARETRA9\" & bfile(buttonnummer))
        bringhelptofront()
    End Sub

    ''' <summary>
    ''' Appends one comma-separated record to the link's inventory file: the selected item text,
    ''' gtime to 3 decimals, lat and lon to 7, elev to 1, and the current distance label. For
    ''' example, gtime 5.43219 is written as "5.432". A comma inside the item text adds an extra
    ''' field to the line.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginvitem.Click
        Dim bestand, waarde1 As String
        waarde1 = tLink.Text

        waarde1 = Replace(waarde1, "_", "#")

        ' Underscores in the link become "#", so "N1_12" gives "N1#12#QUARETRA9B#_INVENTORY.txt" in the
        ' data directory.
        bestand = Trim(waarde1) & "#QUARETRA9B#" & "_INVENTORY.txt"
        ' The data directory is joined with a single backslash, so the file lands directly in the
        ' directory shown in fMain.
        bestand = fMain.tDataDirectoryData.Text & "\" & bestand
        ' Passing True opens the file for appending and creates it if absent. Using disposes the
        ' writer at End Using, which flushes the line.
        Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(bestand, True)
            writer.WriteLine(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)

            ' The list shows the same record as the file, followed by "---->" and the full file
            ' path.
            lloginv.Items.Add(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & bestand)
        End Using
        Beep()
    End Sub

    ''' <summary>
    ''' Builds the file name exactly as the inventory-item logger does, so "Distance" markers and
    ''' inventory items go to the same file in time order.
    ''' </summary>
    Private Sub LogDistance()

        Dim bestand, waarde1 As String
        waarde1 = tLink.Text

        waarde1 = Replace(waarde1, "_", "#")

        bestand = Trim(waarde1) & "#QUARETRA9B#" & "_INVENTORY.txt"
        bestand = fMain.tDataDirectoryData.Text & "\" & bestand
        Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(bestand, True)
            writer.WriteLine("Distance" & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)

            lloginv.Items.Add("Distance" & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & bestand)
        End Using

    End Sub

    Private Sub buttonsurveystarted_Click(sender As System.Object, e As System.EventArgs) Handles buttonsurveystarted.Click
        ' nlarge is zeroed before the link check, so it is reset even when the survey is refused.
        nlarge = 0
        ' A link of "Not Selected" or an empty string blocks the start. Any other text is
        ' accepted.
        If tLink.Text = "Not Selected" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        ElseIf tLink.Text = "" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        Else
            ' Exit is disabled and link navigation is hidden while surveying, which keeps the
            ' survey on the one link. Inventory logging is enabled from here on.
            butExit.Enabled = False
            loginvitem.Enabled = True
            bsurveystarted = True
            buttonsurveystarted.BackColor = Color.Red
            buttonsurveystarted.Enabled = False
            ButPrevLink.Visible = False
            ButNextLink.Visible = False
            totaldistance = 0
            bfirstcoordinate = True
            afstand = 0
            nstation = 0
            nstation10 = 0
            ' The label starts at the start km because totaldistance was just zeroed. For example,
            ' start km "12.5" gives "12.500". Val reads only a leading number, so non-numeric text
            ' counts as 0.
            ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")

        End If
    End Sub

    Private Sub butExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExit.Click
        ' The configuration is rewritten before the form closes.
        rewriteconfig()
        Me.Close()
    End Sub
    Private Sub cRoadList_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccRoadList.TextChanged
        Dim st(3) As String
        ' Split returns a new array, so the size declared on st is discarded. "N1_12 45.2 60.0
        ' [PART]" gives st(1) = "45.2".
        st = Split(ccRoadList.Text, " ")
        ' An empty first field means no entry is shown, and a single field has no start km.
        If st(0) = "" Then Exit Sub
        If UBound(st) < 1 Then Exit Sub
        tStartkm.Text = st(1)
    End Sub

    Private Sub rb5km_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb5km.CheckedChanged

    End Sub
    Private Sub croadlistname_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccRoadlistName.SelectedValueChanged
        ' Selection changes made before klaargeload is set are ignored. After that, each one
        ' resets prevselectedindex to -1 and clears the listed road list errors.
        If klaargeload = False Then Exit Sub
        prevselectedindex = -1
        roadlisterrors.Items.Clear()
    End Sub

    Private Sub cRoadList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccRoadList.SelectedIndexChanged
        ' Entries starting with "-" act as separators, and selecting one steps back to the entry
        ' above. Setting SelectedIndex raises this event again, so consecutive separators are
        ' skipped one by one.
        If Microsoft.VisualBasic.Mid(ccRoadList.Text, 1, 1) = "-" Then
            ccRoadList.SelectedIndex -= 1
            Exit Sub
        End If
        'introduced nnnn on Friday 13 April 2010 to avoid comboboxt being running recurively (the load of data happenning more than once)
        If klaargeload = False Then Exit Sub
        ' The index is recorded before the entry is parsed, so even entries rejected below update
        ' prevselectedindex.
        prevselectedindex = ccRoadList.SelectedIndex
        Dim st(3) As String
        st = Split(ccRoadList.Text, " ")
        ' Entries need at least four space-separated fields, since st(1) to st(3) are read without
        ' checks. Fewer fields raise an index error.
        If st(0) = "" Or Mid(st(0), 1, 1) = "-" Then Exit Sub
        ' nnn counts how many entries have actually been loaded.
        nnn = nnn + 1
        Call clean(1)

        ' The road number is the text before the first underscore, and the segment is the text
        ' after the last one. "N1_12_3" gives "N1" and "3". Without an underscore, InStr returns 0
        ' and Mid gets length -1, which raises an error.
        tRoadNo.Text = Mid(st(0), 1, InStr(st(0), "_") - 1)
        tStartkm.Text = st(1)
        tEndkm.Text = st(2)

        tsegment.Text = Mid(st(0), InStrRev(st(0), "_") + 1)
        tsegstartkm.Text = st(1)
        tsegendkm.Text = st(2)

        ' regtekm keeps the end km as the entry's raw text.
        regtekm = st(2)

        tsection.Text = Mid(st(0), InStrRev(st(0), "_") + 1)

        ' Only entries tagged [PART] or [DONE], in any letter case, restore saved values. Other
        ' entries stop after the fields above are filled.
        If UCase(st(3)) = "[PART]" Or UCase(st(3)) = "[DONE]" Then


            Dim hole As String
            ' The brackets are stripped but the original case is kept, so "[Part]" passes "Part"
            ' to ReadInitialValuesFromFile.
            hole = Mid(st(3), 2, Len(st(3)) - 2)
            Call ReadInitialValuesFromFile(hole)
            Dim i, j As Integer

            ' Scans all 23 rows of 6 degree cells. Every nonzero cell is redrawn with
            ' ShowButtonDegree, and a nonzero extent passes its stored value to ShowButtonExtent.
            For i = 0 To 22
                For j = 0 To 5
                    If dbutton(i, j) <> 0 Then
                        Call ShowButtonDegree(i, j, 0)
                    End If
                Next
                If dbuttonExtent(i) <> 0 Then Call ShowButtonExtent(i, dbuttonExtent(i))
            Next
            ' Calculate_VCI and writematrix run only after every restored button has been shown,
            ' in that order.
            Call Calculate_VCI()
            writematrix()
            Exit Sub
        End If
    End Sub

End Class
