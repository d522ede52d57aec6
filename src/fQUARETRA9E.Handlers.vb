' Handles user interaction on the road survey form. Enter in the data fields moves focus to
' Button2, help buttons load pages into the web1 browser, and the inventory and distance loggers
' append comma-separated time, position, elevation and chainage records to a text file for each
' link. Starting a survey needs a selected link and zeroes the distance and station counters that
' the chainage display is built from. Picking a ccRoadList entry splits it on spaces into name,
' start km, end km and a status tag, and fills the road fields. For a [PART] or [DONE] tag it also
' reloads the saved ratings, redraws the buttons and recomputes VCI. The selection handlers do
' nothing until klaargeload is set.
Imports System.Data.OleDb

Imports System.IO
Imports Microsoft.Win32

Imports AForge.Video
Imports AForge.Video.DirectShow


Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text is cleared only when it still equals the placeholder exactly, so clicking into text
    ''' the user has typed keeps it.
    ''' </summary>
    Private Sub tattentionother_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tAttentionOther.MouseClick
        If (Me.tAttentionOther.Text = "Enter any relevant information about road attention here") Then
            Me.tAttentionOther.Text = ""
            Me.tAttentionOther.ForeColor = Color.Black
        End If
    End Sub

    Private Sub tattentionother_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        'Return key pressed = char 13 in Asc
        If e.KeyChar = Convert.ToChar(13) Then

        End If
    End Sub

    ''' <summary>
    ''' Enter (character 13) moves focus to Button2. e.Handled is not set, so the key still reaches
    ''' the text box.
    ''' </summary>
    Private Sub tattentionother_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tAttentionOther.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Button2 is where every Enter keypress on this form sends focus; clicking it only beeps.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Beep()
    End Sub


    Public Sub sitaanoverall(ByVal i As String)

    End Sub


    Private Sub bverypoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bpoorvpoor.Click, bfairpoor.Click, bgoodfair.Click, bvgoodgood.Click, bfair.Click, bgood.Click, bpoor.Click, bverypoor.Click, bverygood.Click

    End Sub

    Private Sub troadno_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadNo.KeyPress
        Call checkvirenter(sender, e)
    End Sub
    Private Sub tstartkm_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tStartkm.KeyPress
        Call checkvirenter(sender, e)
    End Sub
    ''' <summary>
    ''' Shared Enter handler for the road fields. The sender is ignored, so every field sends focus
    ''' to the same Button2.
    ''' </summary>
    Private Sub checkvirenter(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub
    Private Sub tstartdesc_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        Call checkvirenter(sender, e)
    End Sub

    Private Sub tregion_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tregion.KeyPress
        Call checkvirenter(sender, e)
    End Sub
    Private Sub tendkm_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tEndkm.KeyPress
        Call checkvirenter(sender, e)
    End Sub
    Private Sub tenddesc_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        Call checkvirenter(sender, e)
    End Sub

    Private Sub troadtype_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles troadtype.KeyPress
        Call checkvirenter(sender, e)
    End Sub
    Private Sub tshoulderwidth_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tshoulderwidth.KeyPress
        Call checkvirenter(sender, e)
    End Sub
    Private Sub troadwidth_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tRoadWidth.KeyPress
        Call checkvirenter(sender, e)
    End Sub

    Private Sub tassessor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tAssessor.KeyPress
        Call checkvirenter(sender, e)
    End Sub

    ''' <summary>
    ''' clean(0) is the full reset; road selection calls clean(1) instead.
    ''' </summary>
    Private Sub butreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butreset.Click
        Call clean(0)
    End Sub

    Private Sub butAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAbout.Click

    End Sub
    ''' <summary>
    ''' Both controls are brought to the front so the help page and its close picture cover the
    ''' form; clicking pichelpbut hides both again.
    ''' </summary>
    Public Sub bringhelptofront()
        web1.Visible = True
        web1.BringToFront()
        pichelpbut.Visible = True
        pichelpbut.BringToFront()
    End Sub
    Private Sub pichelpbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pichelpbut.Click
        pichelpbut.Visible = False
        web1.Visible = False
    End Sub

    ''' <summary>
    ''' Each button maps to the help slot with its own number, so Button16 opens shoulderwidth.htm.
    ''' The exceptions are Button3, which maps to slot 38 (VCI.htm), and Button5, which maps to
    ''' roadtype.htm.
    ''' </summary>
    Private Sub HELPButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click, Button37.Click, Button36.Click, Button35.Click, Button34.Click, Button33.Click, Button31.Click, Button30.Click, Button3.Click, Button27.Click, Button26.Click, Button25.Click, Button24.Click, Button23.Click, Button22.Click, Button21.Click, Button20.Click, Button19.Click, Button18.Click, Button17.Click, Button16.Click, Button12.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button28.Click
        ' Slots 0 to 40 exist, but only 5 to 38 are filled.
        Dim shelp(40) As String
        shelp(6) = "climate.htm"
        shelp(7) = "roadclass.htm"
        shelp(8) = "terrain.htm"
        shelp(9) = "trafficclass.htm"
        shelp(10) = "f3help.htm"
        shelp(11) = "f4help.htm"
        shelp(12) = "roadcategory.htm"
        shelp(13) = "f5help.htm"
        shelp(14) = "f6help.htm"
        shelp(15) = "f7help.htm"
        shelp(16) = "shoulderwidth.htm"
        shelp(17) = "roadwidth.htm"
        shelp(18) = "surfacingtype.htm"
        shelp(19) = "f1help.htm"
        shelp(20) = "f2help.htm"
        shelp(21) = "f8help.htm"
        shelp(22) = "f9help.htm"
        shelp(23) = "f10help.htm"
        shelp(24) = "f11help.htm"
        shelp(25) = "f12help.htm"
        shelp(26) = "f13help.htm"
        shelp(27) = "f14help.htm"
        shelp(28) = "f15help.htm"
        shelp(29) = "f17help.htm"
        shelp(30) = "f16help.htm"
        shelp(31) = "f18help.htm"
        shelp(32) = "f19help.htm"
        shelp(33) = "f20help.htm"
        shelp(34) = "f21help.htm"
        shelp(35) = "f22help.htm"
        shelp(36) = "pavementcondition.htm"
        shelp(37) = "typeofattention.htm"
        shelp(38) = "VCI.htm"
        shelp(5) = "roadtype.htm"

        Dim ii As Integer
        If sender Is Button6 Then ii = 6
        If sender Is Button7 Then ii = 7
        If sender Is Button8 Then ii = 8
        If sender Is Button9 Then ii = 9
        If sender Is Button12 Then ii = 12
        If sender Is Button16 Then ii = 16
        If sender Is Button17 Then ii = 17
        If sender Is Button18 Then ii = 18
        If sender Is Button19 Then ii = 19
        If sender Is Button20 Then ii = 20
        If sender Is Button21 Then ii = 21
        If sender Is Button22 Then ii = 22
        If sender Is Button23 Then ii = 23
        If sender Is Button24 Then ii = 24
        If sender Is Button25 Then ii = 25
        If sender Is Button26 Then ii = 26
        If sender Is Button27 Then ii = 27
        If sender Is Button28 Then ii = 28
        If sender Is Button29 Then ii = 29
        If sender Is Button30 Then ii = 30
        If sender Is Button31 Then ii = 31
        If sender Is Button32 Then ii = 32
        If sender Is Button33 Then ii = 33
        If sender Is Button34 Then ii = 34
        If sender Is Button35 Then ii = 35
        If sender Is Button36 Then ii = 36
        If sender Is Button37 Then ii = 37 'method rating
        If sender Is Button3 Then ii = 38 'vci
        If sender Is Button5 Then ii = 5

        ' dynamicloc is joined directly to the folder name, so it must already end with a path
        ' separator.
        web1.Navigate(dynamicloc & "HELP-QUARETRA9\" & shelp(ii))
        bringhelptofront()
    End Sub

    ''' <summary>
    ''' Appends one inventory record for the current link and echoes the same line to lloginv, with
    ''' "----&gt;" and the file path added. For example, gtime 12.5 is written as "12.500", and lat
    ''' and lon get seven decimals.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginvitem.Click
        Dim filetarget As String
        Dim t As String = tLink.Text
        ' Underscores become "#", so link "N1_05" logs to "N1#05#QUARETRA9E#_INVENTORY.txt" in the data
        ' directory.
        t = Replace(t, "_", "#")
        filetarget = Trim(t) & "#QUARETRA9E#_INVENTORY.txt"

        ' The folder comes from the data directory text box on fMain. The StreamWriter opens in
        ' append mode and creates the file if it does not exist.
        filetarget = fMain.tDataDirectoryData.Text + "\" + filetarget
        Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(filetarget, True)
            writer.WriteLine(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
            lloginv.Items.Add(cInventory.Text & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & filetarget)
        End Using
        ' The beep is the audible confirmation that the record was written.
        Beep()
    End Sub

    ''' <summary>
    ''' Builds the same file name and record layout as the inventory logger, but writes the literal
    ''' "Distance" in place of the inventory item, so both kinds of record share one file.
    ''' </summary>
    Private Sub LogDistance()
        Dim filetarget As String
        Dim t As String = tLink.Text
        t = Replace(t, "_", "#")
        filetarget = Trim(t) & "#QUARETRA9E#_INVENTORY.txt"

        filetarget = fMain.tDataDirectoryData.Text + "\" + filetarget
        Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(filetarget, True)
            writer.WriteLine("Distance," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
            lloginv.Items.Add("Distance," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & filetarget)
        End Using
    End Sub

    ''' <summary>
    ''' nlarge is reset even when the link check below rejects the start.
    ''' </summary>
    Private Sub buttonsurveystarted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonsurveystarted.Click

        nlarge = 0
        If (tLink.Text = "Not Selected") Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        ElseIf (tLink.Text = "") Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        Else
            ' While a survey runs, the user cannot exit or move to another link, and inventory
            ' logging is switched on.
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
            ' Chainage is the metres travelled divided by 1000, plus the start km. Right after the
            ' reset it equals the start km, so "12.5" shows as "12.500". Val gives 0 for
            ' non-numeric text.
            ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")
        End If
    End Sub

    ''' <summary>
    ''' The config is rewritten before the form closes.
    ''' </summary>
    Private Sub butExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExit.Click
        rewriteconfig()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the second space-separated token into the start km. For "N1_05 12.3 18.7 [PART]" it
    ''' copies "12.3". Text with an empty first token, or with no space, is ignored.
    ''' </summary>
    Private Sub cRoadList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccRoadList.TextChanged
        Dim auparts() As String
        auparts = Split(ccRoadList.Text, " ")
        If auparts(0) = "" Or UBound(auparts) < 1 Then
            Exit Sub
        End If

        tStartkm.Text = auparts(1)
    End Sub

    Private Sub rb5km_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb5km.CheckedChanged

    End Sub

    ''' <summary>
    ''' After loading, changing the road list name clears the remembered selection (-1) and the
    ''' error list.
    ''' </summary>
    Private Sub croadlistname_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccRoadlistName.SelectedValueChanged
        If (Not klaargeload) Then
            Exit Sub
        End If
        prevselectedindex = -1
        roadlisterrors.Items.Clear()
    End Sub

    Private Sub cRoadList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccRoadList.SelectedIndexChanged
        Dim auparts() As String
        Dim targetfilename As String

        ' Entries starting with "-" are separators. Selecting one moves the selection up one item,
        ' which raises this event again for that item. This check runs even before klaargeload is
        ' set.
        If (Mid(ccRoadList.Text, 1, 1) = "-") Then
            ccRoadList.SelectedIndex = ccRoadList.SelectedIndex - 1
            Exit Sub
        End If
        If (Not klaargeload) Then
            Exit Sub
        End If
        ' The accepted index is kept in prevselectedindex, which changing the road list name
        ' resets to -1.
        prevselectedindex = ccRoadList.SelectedIndex

        auparts = Split(ccRoadList.Text, " ")
        If (auparts(0) = "") Or (Mid(auparts(0), 1, 1) = "-") Then
            Exit Sub
        End If
        ' nnn counts the entries that get past the checks above.
        nnn = nnn + 1

        ' clean(1) clears the form before the new road's values are filled in.
        Call clean(1)
        'pick up road properties
        tRoadNo.Text = Mid(auparts(0), 1, InStr(auparts(0), "_") - 1)
        tStartkm.Text = auparts(1)
        tEndkm.Text = auparts(2)

        ' Both the segment and the section take the text after the last underscore, so "N1_05"
        ' gives "05".
        tsegment.Text = Mid(auparts(0), InStrRev(auparts(0), "_") + 1)

        tsegstartkm.Text = auparts(1)
        tsegendkm.Text = auparts(2)
        ' The end km is also kept in regtekm, separately from the text boxes.
        regtekm = auparts(2)

        tsection.Text = Mid(auparts(0), InStrRev(auparts(0), "_") + 1)

        ' Entries reaching this point need a fourth token. The tag is compared case-insensitively,
        ' and its brackets are stripped before it is passed as the file name, so "[PART]" becomes
        ' "PART".
        If UCase(auparts(3)) = "[PART]" Or UCase(auparts(3)) = "[DONE]" Then
            targetfilename = Mid(auparts(3), 2, Len(auparts(3)) - 2)
            Call ReadInitialValuesFromFile(targetfilename)
            ' Walks 23 items by 6 methods and redraws only the nonzero ratings. Then, for each
            ' item, it redraws the extent if one is set.
            For s2 As Integer = 0 To 22
                For imethod As Integer = 0 To 5
                    If dbutton(s2, imethod) <> 0 Then
                        ShowButtonDegree(s2, imethod, 0)
                    End If
                Next
                If dbuttonExtent(s2) <> 0 Then
                    ShowButtonExtent(s2, dbuttonExtent(s2))
                End If
            Next
            ' VCI is recomputed only after all the restored buttons are shown, and then the matrix
            ' is written.
            Call Calculate_VCI()
            writematrix()
        End If
    End Sub

End Class
