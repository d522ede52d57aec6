' Turns the survey form's rating buttons into score strings for the sitaan routines, opens HTML
' help pages in an embedded browser, and appends inventory and distance records to a text file for
' each link. It also fills the link fields when a road-list entry is picked. The handlers share
' form state: tLink names the output file, and gtime, lat, lon, elev and ltotalafstand make up
' each record. Starting a survey resets the distance counters that later records use. Picking a
' road-list entry calls clean(1) before filling fields. For entries tagged [PART] or [DONE] it
' then reads stored values, redraws the buttons, and calls Calculate_VCI and then writematrix.
Imports ArcViewShapeFileDLLNET
Imports System.IO
Imports System.Data.OleDb
Imports System.Net.Sockets

Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Nine buttons map onto a half-step scale from "1" to "5", and the in-between buttons such as
    ''' f18goodfair give values like "2.5". The score is passed as text. Each If is tested
    ''' separately, but a sender is a single control, so at most one call runs.
    ''' </summary>
    Private Sub bF18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles f18vgood.Click, f18vpoor.Click, f18poor.Click, f18good.Click, f18fair.Click, f18vgoodgood.Click, f18goodfair.Click, f18fairpoor.Click, f18poorvpoor.Click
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
    ''' Uses the same half-step 1 to 5 scale as bF18_Click, routed to sitaanf19.
    ''' </summary>
    Private Sub bF19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles f19vgood.Click, f19vpoor.Click, f19poor.Click, f19good.Click, f19fair.Click, f19vgoodgood.Click, f19goodfair.Click, f19fairpoor.Click, f19poorvpoor.Click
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
    ''' Has only three levels, "1" to "3", with no zero option.
    ''' </summary>
    Private Sub bF20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bf20adequate.Click, bf20warning.Click, bf20inadequate.Click
        If sender Is bf20adequate Then sitaanf20("1")
        If sender Is bf20warning Then sitaanf20("2")
        If sender Is bf20inadequate Then sitaanf20("3")

    End Sub

    ''' <summary>
    ''' Unlike bF20_Click, this group has a "0" button for none, followed by 1 to 3.
    ''' </summary>
    Private Sub bF21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bf21none.Click, bf21safe.Click, bf21warning.Click, bf21unsafe.Click
        If sender Is bf21none Then sitaanf21("0")
        If sender Is bf21safe Then sitaanf21("1")
        If sender Is bf21warning Then sitaanf21("2")
        If sender Is bf21unsafe Then sitaanf21("3")

    End Sub

    ''' <summary>
    ''' Uses a 0 to 3 scale where vgood is 1, fair is 2 and vpoor is 3, with no good or poor step
    ''' between them.
    ''' </summary>
    Private Sub bF22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles f22none.Click, f22vgood.Click, f22fair.Click, f22vpoor.Click
        If sender Is f22none Then sitaanf22("0")
        If sender Is f22vgood Then sitaanf22("1")
        If sender Is f22fair Then sitaanf22("2")
        If sender Is f22vpoor Then sitaanf22("3")
    End Sub


    ''' <summary>
    ''' Passes 0, whereas a road-list selection calls clean(1).
    ''' </summary>
    Private Sub butreset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butreset.Click
        clean(0)
    End Sub

    Private Sub butAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butAbout.Click
    End Sub
    ''' <summary>
    ''' pichelpbut is brought to front after web1, so it sits on top of the browser and can be
    ''' clicked to hide the help.
    ''' </summary>
    Public Sub bringhelptofront()
        web1.Visible = True
        web1.BringToFront()
        pichelpbut.Visible = True
        pichelpbut.BringToFront()
    End Sub

    ''' <summary>
    ''' Undoes bringhelptofront by hiding both controls.
    ''' </summary>
    Private Sub pichelpbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pichelpbut.Click
        pichelpbut.Visible = False
        web1.Visible = False
    End Sub
    ''' <summary>
    ''' Maps each help button to a page under the HELP-QUARETRA9 folder. Each button's number is its slot
    ''' in htmf, except Button3, which uses slot 38. Slots 0 to 4, 39 and 40 stay empty, so any new
    ''' button needs its page filled in here first.
    ''' </summary>
    Private Sub HELPButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button36.Click, Button35.Click, Button34.Click, Button33.Click, Button32.Click, Button31.Click, Button30.Click, Button28.Click, Button27.Click, Button26.Click, Button25.Click, Button24.Click, Button23.Click, Button22.Click, Button21.Click, Button17.Click, Button16.Click, Button12.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button37.Click, Button3.Click
        Dim htmf(40) As String
        htmf(5) = "roadtype.htm"
        htmf(6) = "climate.htm"
        htmf(7) = "roadclass.htm"
        htmf(8) = "terrain.htm"
        htmf(9) = "trafficclass.htm"
        htmf(10) = "f3help.htm"
        htmf(11) = "f4help.htm"
        htmf(12) = "roadcategory.htm"
        htmf(13) = "f5help.htm"
        htmf(14) = "f6help.htm"
        htmf(15) = "f7help.htm"
        htmf(16) = "shoulderwidth.htm"
        htmf(17) = "roadwidth.htm"
        htmf(18) = "surfacingtype.htm"
        htmf(19) = "f1help.htm"
        htmf(20) = "f2help.htm"
        htmf(21) = "f8help.htm"
        htmf(22) = "f9help.htm"
        htmf(23) = "f10help.htm"
        htmf(24) = "f11help.htm"
        htmf(25) = "f12help.htm"
        htmf(26) = "f13help.htm"
        htmf(27) = "f14help.htm"
        htmf(28) = "f15help.htm"
        htmf(29) = "f17help.htm"
        htmf(30) = "f16help.htm"
        htmf(31) = "f18help.htm"
        htmf(32) = "f19help.htm"
        htmf(33) = "f20help.htm"
        htmf(34) = "f21help.htm"
        htmf(35) = "f22help.htm"
        htmf(36) = "pavementcondition.htm"
        htmf(37) = "typeofattention.htm"
        htmf(38) = "VCI.htm"

        ' i starts at 0 and is set only by the If below that matches sender. For example, Button3
        ' gives i = 38, so the path ends in "HELP-QUARETRA9\VCI.htm".
        Dim i As Integer
        If sender Is Button6 Then
            i = 6
        End If
        If sender Is Button7 Then
            i = 7
        End If
        If sender Is Button8 Then
            i = 8
        End If
        If sender Is Button9 Then
            i = 9
        End If
        If sender Is Button12 Then
            i = 12
        End If
        If sender Is Button16 Then
            i = 16

        End If
        If sender Is Button17 Then
            i = 17
        End If

        If sender Is Button21 Then
            i = 21
        End If
        If sender Is Button22 Then
            i = 22
        End If
        If sender Is Button23 Then
            i = 23
        End If
        If sender Is Button24 Then
            i = 24
        End If
        If sender Is Button25 Then
            i = 25

        End If
        If sender Is Button26 Then
            i = 26
        End If

        If sender Is Button27 Then
            i = 27
        End If
        If sender Is Button28 Then
            i = 28
        End If
        If sender Is Button29 Then
            i = 29
        End If
        If sender Is Button30 Then
            i = 30
        End If
        If sender Is Button31 Then
            i = 31

        End If
        If sender Is Button32 Then
            i = 32
        End If

        If sender Is Button33 Then
            i = 33
        End If
        If sender Is Button34 Then
            i = 34
        End If
        If sender Is Button35 Then
            i = 35

        End If
        If sender Is Button36 Then
            i = 36
        End If
        If sender Is Button37 Then
            i = 37
        End If

        If sender Is Button3 Then
            i = 38
        End If

        If sender Is Button5 Then
            i = 5
        End If


        ' dynamicloc is joined straight to the folder name, so it must end in a path separator.
        ' The page is navigated first and the browser is shown afterwards.
        web1.Navigate(Me.dynamicloc + "HELP-QUARETRA9\" + htmf(i))
        bringhelptofront()

    End Sub
    ''' <summary>
    ''' Builds the per-link inventory file name by replacing "_" with "#", trimming, and adding a
    ''' suffix. For example, link "R21_3" goes to "R21#3#QUARETRA9D#_INVENTORY.txt" in the data
    ''' directory.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginvitem.Click
        Dim name As String
        name = tLink.Text
        name = Replace(name, "_", "#")
        name = Trim(name) + "#QUARETRA9D#_INVENTORY.txt"
        name = fMain.tDataDirectoryData.Text + "\" + name

        ' Opening with append set to True adds one line per click and creates the file if it is
        ' missing. Using closes the file after every record.
        Using sw As StreamWriter = New StreamWriter(name, True)

            ' The record layout is: item text, gtime to 3 decimals, lat and lon to 7 decimals,
            ' elev to 1 decimal, then the chainage text. For example, gtime 12.3456 is written as
            ' "12.346".
            sw.WriteLine(cInventory.Text + "," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text)
            'log
            With lloginv
                ' The list entry repeats the record and adds "---->" plus the full file path, so
                ' the operator can see where the line went.
                .Items.Add(cInventory.Text + "," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text + "---->" + name)
            End With

        End Using
        ' The beep sounds only after the file has been closed.
        Beep()

    End Sub
    ''' <summary>
    ''' Writes the same layout as Button38_Click to the same per-link file, with the literal
    ''' "Distance" in place of the inventory text. Both kinds of rows therefore interleave in one
    ''' file. No beep is sounded.
    ''' </summary>
    Private Sub LogDistance()
        Dim name As String
        name = tLink.Text
        name = Replace(name, "_", "#")
        name = Trim(name) + "#QUARETRA9D#_INVENTORY.txt"
        name = fMain.tDataDirectoryData.Text + "\" + name
        Using sw As StreamWriter = New StreamWriter(name, True)
            sw.WriteLine("Distance" + "," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text)
            'log
            With lloginv
                .Items.Add("Distance" + "," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text + "---->" + name)
            End With

        End Using


    End Sub
    Private Sub buttonsurveystarted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonsurveystarted.Click
        ' nlarge is reset even when the link check below fails.
        nlarge = 0
        ' Both "Not Selected" and empty text count as no link. In that case the survey is not
        ' started and no other control changes.
        If tLink.Text = "Not Selected" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        ElseIf tLink.Text = "" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        Else
            ' Exit is disabled and link navigation is hidden during the survey, which keeps tLink,
            ' and so the output file name, fixed. Inventory logging only becomes enabled here.
            butExit.Enabled = False
            loginvitem.Enabled = True
            bsurveystarted = True
            buttonsurveystarted.BackColor = Color.Red
            buttonsurveystarted.Enabled = False
            ButPrevLink.Visible = False
            ButNextLink.Visible = False
            totaldistance = 0
            ' bfirstcoordinate marks the next coordinate received as the first one of the survey.
            bfirstcoordinate = True
            afstand = 0
            nstation = 0
            nstation10 = 0
            ' Chainage in km is totaldistance in metres divided by 1000, plus the start km. With
            ' total 0 and tStartkm "12.5", the label shows "12.500". Val gives 0 for text that is
            ' not numeric.
            ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")

        End If
    End Sub

    Private Sub butExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExit.Click
        ' The config is rewritten before the form closes.
        rewriteconfig()
        Me.Close()
    End Sub

    Private Sub cRoadList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccRoadList.TextChanged
        Dim roadpart() As String

        ' Field 1 of the space-separated entry is the start km. For example, "R21_3 12.5 18.0
        ' [PART]" sets tStartkm to "12.5".
        roadpart = Split(ccRoadList.Text, " ")

        ' Split on empty text returns one empty element, so the first test exits for a blank
        ' entry. The UBound test exits when there is no second field.
        If roadpart(0) = "" Then Exit Sub
        If UBound(roadpart) < 1 Then Exit Sub

        tStartkm.Text = roadpart(1)

    End Sub

    Private Sub rb5km_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb5km.CheckedChanged

    End Sub

    Private Sub croadlistname_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccRoadlistName.SelectedValueChanged
        ' Changes are ignored until klaargeload is set. After that, prevselectedindex becomes -1,
        ' so no earlier road-list selection is remembered, and the error list is cleared.
        If klaargeload = False Then Exit Sub
        prevselectedindex = -1
        roadlisterrors.Items.Clear()

    End Sub


    Private Sub cRoadList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccRoadList.SelectedIndexChanged

        ' Entries starting with "-" act as separators. Selecting one moves the selection up one
        ' entry, which raises this event again for that entry. This check runs before the
        ' klaargeload guard, so separators are skipped even while loading.
        If Mid(ccRoadList.Text, 1, 1) = "-" Then
            ccRoadList.SelectedIndex = ccRoadList.SelectedIndex - 1
            Exit Sub
        End If

        If klaargeload = False Then Exit Sub
        prevselectedindex = ccRoadList.SelectedIndex
        Dim roadpart() As String

        ' Expects four space-separated fields: link name, start km, end km and a status tag.
        roadpart = Split(ccRoadList.Text, " ")

        If roadpart(0) = "" Or Mid(roadpart(0), 1, 1) = "-" Then Exit Sub
        nnn = nnn + 1
        clean(1)
        ' The road number is the text before the first "_", and the segment and section are the
        ' text after the last "_". For example, "R21_3" gives tRoadNo "R21" and tsegment "3".
        tRoadNo.Text = Mid(roadpart(0), 1, InStr(roadpart(0), "_") - 1)
        tStartkm.Text = roadpart(1)
        tEndkm.Text = roadpart(2)
        tsegment.Text = Mid(roadpart(0), InStrRev(roadpart(0), "_") + 1)

        tsegstartkm.Text = roadpart(1)
        tsegendkm.Text = roadpart(2)
        regtekm = roadpart(2)
        tsection.Text = Mid(roadpart(0), InStrRev(roadpart(0), "_") + 1)

        ' Only entries tagged "[PART]" or "[DONE]" (case-insensitive) load stored ratings. Other
        ' entries keep the state left by clean(1).
        If UCase(roadpart(3)) = "[PART]" Or UCase(roadpart(3)) = "[DONE]" Then
            Dim i, j As Integer
            Dim roadlist As String

            i = 0

            ' The brackets are stripped, so "[PART]" becomes "PART" before it is passed to
            ' ReadInitialValuesFromFile.
            roadlist = Mid(roadpart(3), 2, Len(roadpart(3)) - 2)
            ReadInitialValuesFromFile(roadlist)


            ' Walks 23 rows by 6 columns of dbutton and redraws each nonzero cell, plus the extent
            ' of every row whose dbuttonExtent is set. Calculate_VCI and writematrix run only
            ' after all buttons are restored.
            For i = 0 To 22
                For j = 0 To 5
                    If Me.dbutton(i, j) <> 0 Then
                        ShowButtonDegree(i, j, 0)
                    End If
                Next

                If Me.dbuttonExtent(i) Then
                    ShowButtonExtent(i, Me.dbuttonExtent(i))
                End If
            Next
            Calculate_VCI()

            writematrix()
        Else
        End If
    End Sub
End Class
