' Turns a mouse click on any of the form's degree buttons into one call to ShowButtonDegree,
' passing a group number, a position from 0 to 5 and a step direction. One handler serves every
' such button through its Handles clause. Afterwards it finds which button was clicked by
' comparing the sender against the form's control fields one by one. The group and position for
' each button are hard-coded pairs, and the direction depends only on which mouse button was
' pressed. The handler keeps no state, so each click is handled on its own.
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wiring a new degree button takes two edits: list its Click event in the Handles clause and
    ''' add a matching sender check below. If the button is listed but has no check, a click beeps
    ''' and calls nothing. If it has a check but is not listed, the handler never runs for it. The
    ''' order of names in the Handles clause has no effect.
    ''' </summary>
    Public Sub DegreeButtonHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        bf11d0.Click, butsbcd4.Click, butsbcd5.Click, butsbcd2.Click, butsbcd3.Click, butsbcd1.Click, butsbcd0.Click, _
        butsbfd4.Click, butsbfd5.Click, butsbfd2.Click, butsbfd3.Click, butsbfd1.Click, butsbfd0.Click, _
        butsald4.Click, butsald5.Click, butsald2.Click, butsald3.Click, butsald1.Click, butsald0.Click, _
        butscd4.Click, butscd5.Click, butscd2.Click, butscd3.Click, butscd1.Click, butscd0.Click, _
        butsfd4.Click, butsfd5.Click, butsfd2.Click, butsfd3.Click, butsfd1.Click, butsfd0.Click, _
        bf16d0.Click, bf14d0.Click, bf16d4.Click, bf16d5.Click, bf16d2.Click, bf16d3.Click, bf16d1.Click, _
        bf15d0.Click, bf15d4.Click, bf15d5.Click, bf15d2.Click, bf15d3.Click, bf15d1.Click, _
        bf13d0.Click, bf14d4.Click, bf14d5.Click, bf14d2.Click, bf14d3.Click, bf14d1.Click, _
        bf13d4.Click, bf13d5.Click, bf13d2.Click, bf13d3.Click, bf13d1.Click, _
        bf12d0.Click, bf11d4.Click, bf11d5.Click, bf11d2.Click, bf11d3.Click, bf11d1.Click, _
        bcld0.Click, bf12d4.Click, bf12d5.Click, bf12d2.Click, bf12d3.Click, bf12d1.Click, _
        bf10d0.Click, bf10d4.Click, bf10d5.Click, bf10d2.Click, bf10d3.Click, bf10d1.Click, _
        bcbsd0.Click, bcld4.Click, bcld5.Click, bcld2.Click, bcld3.Click, bcld1.Click, _
        bcbsd4.Click, bcbsd5.Click, bcbsd2.Click, bcbsd3.Click, bcbsd1.Click, _
        butsdsd4.Click, butsdsd5.Click, butsdsd2.Click, butsdsd3.Click, butsdsd1.Click, butsdsd0.Click, _
        butspd4.Click, butspd5.Click, butspd2.Click, butspd3.Click, butspd1.Click, butspd0.Click, _
        bf17d1.Click, bf17d3.Click, bf17d2.Click, bf17d5.Click, bf17d4.Click, bf17d0.Click
        ' The beep plays on every click before the sender is identified, so it also sounds for a
        ' listed control that matches none of the checks below.
        Beep()

        ' An Integer local starts at 0, so a click reported with any button other than exactly
        ' left or right reaches ShowButtonDegree with a direction of 0.
        Dim direction As Integer
        ' Left gives +1 and right gives -1. Both are exact equality tests on e.Button, so a value
        ' that combines several flags matches neither test and direction stays 0.
        If e.Button = MouseButtons.Left Then direction = 1
        If e.Button = MouseButtons.Right Then direction = -1

        ' Each check compares object identity with Is, so only the field holding the control that
        ' raised the event makes a call. The checks are separate Ifs rather than ElseIf, so all of
        ' them are evaluated on every click. If each field holds a different button, one call is
        ' made at most. For example, a right click on bf12d3 sets direction to -1 and ends in
        ' ShowButtonDegree(12, 3, -1).
        If sender Is butsfd0 Then ShowButtonDegree(3, 0, direction)
        If sender Is butsfd1 Then ShowButtonDegree(3, 1, direction)
        If sender Is butsfd2 Then ShowButtonDegree(3, 2, direction)
        If sender Is butsfd3 Then ShowButtonDegree(3, 3, direction)
        If sender Is butsfd4 Then ShowButtonDegree(3, 4, direction)
        If sender Is butsfd5 Then ShowButtonDegree(3, 5, direction)
        ' The group numbers do not form a contiguous run. The spd buttons use 31 and sit between
        ' groups 3 and 4 in this list, and the sdsd buttons further down use 71. So the first
        ' argument takes the values 3 to 17 plus 31 and 71.
        If sender Is butspd0 Then ShowButtonDegree(31, 0, direction)
        If sender Is butspd1 Then ShowButtonDegree(31, 1, direction)
        If sender Is butspd2 Then ShowButtonDegree(31, 2, direction)
        If sender Is butspd3 Then ShowButtonDegree(31, 3, direction)
        If sender Is butspd4 Then ShowButtonDegree(31, 4, direction)
        If sender Is butspd5 Then ShowButtonDegree(31, 5, direction)
        If sender Is butscd0 Then ShowButtonDegree(4, 0, direction)
        If sender Is butscd1 Then ShowButtonDegree(4, 1, direction)
        If sender Is butscd2 Then ShowButtonDegree(4, 2, direction)
        If sender Is butscd3 Then ShowButtonDegree(4, 3, direction)
        If sender Is butscd4 Then ShowButtonDegree(4, 4, direction)
        If sender Is butscd5 Then ShowButtonDegree(4, 5, direction)
        If sender Is butsald0 Then ShowButtonDegree(5, 0, direction)
        If sender Is butsald1 Then ShowButtonDegree(5, 1, direction)
        If sender Is butsald2 Then ShowButtonDegree(5, 2, direction)
        If sender Is butsald3 Then ShowButtonDegree(5, 3, direction)
        If sender Is butsald4 Then ShowButtonDegree(5, 4, direction)
        If sender Is butsald5 Then ShowButtonDegree(5, 5, direction)
        If sender Is butsbcd0 Then ShowButtonDegree(6, 0, direction)
        If sender Is butsbcd1 Then ShowButtonDegree(6, 1, direction)
        If sender Is butsbcd2 Then ShowButtonDegree(6, 2, direction)
        If sender Is butsbcd3 Then ShowButtonDegree(6, 3, direction)
        If sender Is butsbcd4 Then ShowButtonDegree(6, 4, direction)
        If sender Is butsbcd5 Then ShowButtonDegree(6, 5, direction)
        If sender Is butsbfd0 Then ShowButtonDegree(7, 0, direction)
        If sender Is butsbfd1 Then ShowButtonDegree(7, 1, direction)
        If sender Is butsbfd2 Then ShowButtonDegree(7, 2, direction)
        If sender Is butsbfd3 Then ShowButtonDegree(7, 3, direction)
        If sender Is butsbfd4 Then ShowButtonDegree(7, 4, direction)
        If sender Is butsbfd5 Then ShowButtonDegree(7, 5, direction)
        ' Group 71 follows the sbfd group 7 in the same way that group 31 followed group 3 above.
        ' Within the group the position still comes from the final digit of the name, so butsdsd4
        ' maps to (71, 4).
        If sender Is butsdsd0 Then ShowButtonDegree(71, 0, direction)
        If sender Is butsdsd1 Then ShowButtonDegree(71, 1, direction)
        If sender Is butsdsd2 Then ShowButtonDegree(71, 2, direction)
        If sender Is butsdsd3 Then ShowButtonDegree(71, 3, direction)
        If sender Is butsdsd4 Then ShowButtonDegree(71, 4, direction)
        If sender Is butsdsd5 Then ShowButtonDegree(71, 5, direction)
        ' From here the groups run 8 for bcbs and 9 for bcl, then 10 to 17 for the bf families.
        ' Each group again covers positions 0 to 5.
        If sender Is bcbsd0 Then ShowButtonDegree(8, 0, direction)
        If sender Is bcbsd1 Then ShowButtonDegree(8, 1, direction)
        If sender Is bcbsd2 Then ShowButtonDegree(8, 2, direction)
        If sender Is bcbsd3 Then ShowButtonDegree(8, 3, direction)
        If sender Is bcbsd4 Then ShowButtonDegree(8, 4, direction)
        If sender Is bcbsd5 Then ShowButtonDegree(8, 5, direction)
        If sender Is bcld0 Then ShowButtonDegree(9, 0, direction)
        If sender Is bcld1 Then ShowButtonDegree(9, 1, direction)
        If sender Is bcld2 Then ShowButtonDegree(9, 2, direction)
        If sender Is bcld3 Then ShowButtonDegree(9, 3, direction)
        If sender Is bcld4 Then ShowButtonDegree(9, 4, direction)
        If sender Is bcld5 Then ShowButtonDegree(9, 5, direction)
        ' For the bf buttons, the group number equals the two digits after "bf" and the position
        ' equals the digit after "d". For example, bf15d2 maps to (15, 2) and bf10d0 maps to (10,
        ' 0).
        If sender Is bf10d0 Then ShowButtonDegree(10, 0, direction)
        If sender Is bf10d1 Then ShowButtonDegree(10, 1, direction)
        If sender Is bf10d2 Then ShowButtonDegree(10, 2, direction)
        If sender Is bf10d3 Then ShowButtonDegree(10, 3, direction)
        If sender Is bf10d4 Then ShowButtonDegree(10, 4, direction)
        If sender Is bf10d5 Then ShowButtonDegree(10, 5, direction)
        If sender Is bf11d0 Then ShowButtonDegree(11, 0, direction)
        If sender Is bf11d1 Then ShowButtonDegree(11, 1, direction)
        If sender Is bf11d2 Then ShowButtonDegree(11, 2, direction)
        If sender Is bf11d3 Then ShowButtonDegree(11, 3, direction)
        If sender Is bf11d4 Then ShowButtonDegree(11, 4, direction)
        If sender Is bf11d5 Then ShowButtonDegree(11, 5, direction)
        If sender Is bf12d0 Then ShowButtonDegree(12, 0, direction)
        If sender Is bf12d1 Then ShowButtonDegree(12, 1, direction)
        If sender Is bf12d2 Then ShowButtonDegree(12, 2, direction)
        If sender Is bf12d3 Then ShowButtonDegree(12, 3, direction)
        If sender Is bf12d4 Then ShowButtonDegree(12, 4, direction)
        If sender Is bf12d5 Then ShowButtonDegree(12, 5, direction)
        If sender Is bf13d0 Then ShowButtonDegree(13, 0, direction)
        If sender Is bf13d1 Then ShowButtonDegree(13, 1, direction)
        If sender Is bf13d2 Then ShowButtonDegree(13, 2, direction)
        If sender Is bf13d3 Then ShowButtonDegree(13, 3, direction)
        If sender Is bf13d4 Then ShowButtonDegree(13, 4, direction)
        If sender Is bf13d5 Then ShowButtonDegree(13, 5, direction)
        If sender Is bf14d0 Then ShowButtonDegree(14, 0, direction)
        If sender Is bf14d1 Then ShowButtonDegree(14, 1, direction)
        If sender Is bf14d2 Then ShowButtonDegree(14, 2, direction)
        If sender Is bf14d3 Then ShowButtonDegree(14, 3, direction)
        If sender Is bf14d4 Then ShowButtonDegree(14, 4, direction)
        If sender Is bf14d5 Then ShowButtonDegree(14, 5, direction)
        If sender Is bf15d0 Then ShowButtonDegree(15, 0, direction)
        If sender Is bf15d1 Then ShowButtonDegree(15, 1, direction)
        If sender Is bf15d2 Then ShowButtonDegree(15, 2, direction)
        If sender Is bf15d3 Then ShowButtonDegree(15, 3, direction)
        If sender Is bf15d4 Then ShowButtonDegree(15, 4, direction)
        If sender Is bf15d5 Then ShowButtonDegree(15, 5, direction)
        If sender Is bf16d0 Then ShowButtonDegree(16, 0, direction)
        If sender Is bf16d1 Then ShowButtonDegree(16, 1, direction)
        If sender Is bf16d2 Then ShowButtonDegree(16, 2, direction)
        If sender Is bf16d3 Then ShowButtonDegree(16, 3, direction)
        If sender Is bf16d4 Then ShowButtonDegree(16, 4, direction)
        If sender Is bf16d5 Then ShowButtonDegree(16, 5, direction)
        ' The bf17 checks are the last ones. A control whose field is not tested anywhere in this
        ' list gets only the beep when clicked.
        If sender Is bf17d0 Then ShowButtonDegree(17, 0, direction)
        If sender Is bf17d1 Then ShowButtonDegree(17, 1, direction)
        If sender Is bf17d2 Then ShowButtonDegree(17, 2, direction)
        If sender Is bf17d3 Then ShowButtonDegree(17, 3, direction)
        If sender Is bf17d4 Then ShowButtonDegree(17, 4, direction)
        If sender Is bf17d5 Then ShowButtonDegree(17, 5, direction)
    End Sub
End Class
