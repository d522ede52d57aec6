' Turns clicks on groups of rating buttons into stored digits or flag strings, shows that state by
' copying the BackColor of the ButGreen and ButGray buttons onto each rating button, and then
' calls Calculate_VGI. In the gravel-quality and riding-quality groups only one button can be
' chosen: the click handler maps the clicked button to a digit in a class field, and the matching
' Set method greys the whole group before greening the chosen button. Drainage uses the same digit
' mapping but hands its digit to SetDrainage. In the riding-quality influence, maintenance-action
' and isolated-problem groups several buttons can be on at once: each button toggles one
' character, positions 1 to 6, of a string field between "0" and "1", and its colour flips with
' it. Every click handler updates state through its Set method before calling Calculate_VGI, and
' pressing Enter in any of the listed text boxes moves focus to Button2.
Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The digit is chosen by the sender object's identity, not by the button's text. A new button
    ''' therefore needs both a Handles entry and its own If line here.
    ''' </summary>
    Private Sub ButtonsDrainage(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        ButDR0.Click, _
    ButDR1.Click, _
    ButDR2.Click, _
    ButDR3.Click, _
    ButDR4.Click

        ' This fallback is kept only when the sender matches none of the five buttons. The If
        ' lines below are not exclusive, but at most one can match because the sender is a single
        ' object.
        Drainage = "/"

        If sender Is ButDR0 Then Drainage = "0"
        If sender Is ButDR1 Then Drainage = "1"
        If sender Is ButDR2 Then Drainage = "2"
        If sender Is ButDR3 Then Drainage = "3"
        If sender Is ButDR4 Then Drainage = "4"

        ' Drainage is assigned before SetDrainage and Calculate_VGI run, so any later reading of
        ' the field sees the new digit. For example, clicking ButDR3 passes "3".
        SetDrainage(Drainage)
        Calculate_VGI()
    End Sub

    ''' <summary>
    ''' Greys all three buttons first, then greens the one whose digit matches. Any value from "0"
    ''' to "2" leaves exactly one button green; any other value, such as "/", leaves all three grey.
    ''' Because the colours are copied from ButGray and ButGreen, restyling those two buttons
    ''' changes the whole scheme.
    ''' </summary>
    Sub SetGravelQualityIF(ByVal But0to2 As String)
        ButGQIf0.BackColor = ButGray.BackColor
        ButGQIf1.BackColor = ButGray.BackColor
        ButGQIf2.BackColor = ButGray.BackColor

        If But0to2 = "0" Then ButGQIf0.BackColor = ButGreen.BackColor
        If But0to2 = "1" Then ButGQIf1.BackColor = ButGreen.BackColor
        If But0to2 = "2" Then ButGQIf2.BackColor = ButGreen.BackColor

    End Sub
    Private Sub ButtonsSetGravelQualityIF(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButGQIf0.Click, _
        ButGQIf1.Click, _
        ButGQIf2.Click


        ' Uses the same single-choice pattern as drainage. The "/" fallback would leave every
        ' gravel-quality button grey.
        Influencefactors = "/"

        If sender Is ButGQIf0 Then Influencefactors = "0"
        If sender Is ButGQIf1 Then Influencefactors = "1"
        If sender Is ButGQIf2 Then Influencefactors = "2"

        SetGravelQualityIF(Influencefactors)
        Calculate_VGI()
    End Sub


    ''' <summary>
    ''' Uses the same reset-then-highlight scheme as SetGravelQualityIF, over five buttons. For
    ''' example, "4" greys ButRQ0 to ButRQ3 and greens ButRQ4.
    ''' </summary>
    Sub SetRidingQuality(ByVal But0to4 As String)
        ButRQ0.BackColor = ButGray.BackColor
        ButRQ1.BackColor = ButGray.BackColor
        ButRQ2.BackColor = ButGray.BackColor
        ButRQ3.BackColor = ButGray.BackColor
        ButRQ4.BackColor = ButGray.BackColor

        If But0to4 = "0" Then ButRQ0.BackColor = ButGreen.BackColor
        If But0to4 = "1" Then ButRQ1.BackColor = ButGreen.BackColor
        If But0to4 = "2" Then ButRQ2.BackColor = ButGreen.BackColor
        If But0to4 = "3" Then ButRQ3.BackColor = ButGreen.BackColor
        If But0to4 = "4" Then ButRQ4.BackColor = ButGreen.BackColor

    End Sub
    Private Sub ButtonsRidingQuality(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        ButRQ0.Click, _
        ButRQ1.Click, _
        ButRQ2.Click, _
        ButRQ3.Click, _
        ButRQ4.Click
        ' Same fallback as the other single-choice groups; SetRidingQuality ignores "/", so all
        ' five buttons end up grey.
        RidingQuality = "/"
        If sender Is ButRQ0 Then RidingQuality = "0"
        If sender Is ButRQ1 Then RidingQuality = "1"
        If sender Is ButRQ2 Then RidingQuality = "2"
        If sender Is ButRQ3 Then RidingQuality = "3"
        If sender Is ButRQ4 Then RidingQuality = "4"
        SetRidingQuality(RidingQuality)
        Calculate_VGI()

    End Sub

    ''' <summary>
    ''' Toggles rather than selects: character n+1 of sRidingQualityIF is the on/off flag for button
    ''' n. A "0" there turns the button green and writes "1"; any other character greys the button
    ''' and writes "0". For example, with "000000" and argument "2", the string becomes "001000" and
    ''' ButRQIf2 turns green; a second "2" restores "000000". Other buttons are left alone.
    ''' </summary>
    Sub SetRidingQualityIF(ByVal But0to5 As String)

        ' Each block uses the Mid statement to overwrite one character in place, which keeps the
        ' string's length and the other flags unchanged.
        If But0to5 = "0" Then
            If Mid(sRidingQualityIF, 1, 1) = "0" Then
                ButRQIf0.BackColor = ButGreen.BackColor
                Mid(sRidingQualityIF, 1, 1) = "1"
            Else
                ButRQIf0.BackColor = ButGray.BackColor
                Mid(sRidingQualityIF, 1, 1) = "0"
            End If
        End If

        If But0to5 = "1" Then
            If Mid(sRidingQualityIF, 2, 1) = "0" Then
                ButRQIf1.BackColor = ButGreen.BackColor
                Mid(sRidingQualityIF, 2, 1) = "1"
            Else
                ButRQIf1.BackColor = ButGray.BackColor
                Mid(sRidingQualityIF, 2, 1) = "0"
            End If
        End If

        If But0to5 = "2" Then
            If Mid(sRidingQualityIF, 3, 1) = "0" Then
                ButRQIf2.BackColor = ButGreen.BackColor
                Mid(sRidingQualityIF, 3, 1) = "1"
            Else
                ButRQIf2.BackColor = ButGray.BackColor
                Mid(sRidingQualityIF, 3, 1) = "0"
            End If
        End If
        If But0to5 = "3" Then
            If Mid(sRidingQualityIF, 4, 1) = "0" Then
                ButRQIf3.BackColor = ButGreen.BackColor
                Mid(sRidingQualityIF, 4, 1) = "1"
            Else
                ButRQIf3.BackColor = ButGray.BackColor
                Mid(sRidingQualityIF, 4, 1) = "0"
            End If
        End If
        If But0to5 = "4" Then
            If Mid(sRidingQualityIF, 5, 1) = "0" Then
                ButRQIf4.BackColor = ButGreen.BackColor
                Mid(sRidingQualityIF, 5, 1) = "1"
            Else
                ButRQIf4.BackColor = ButGray.BackColor
                Mid(sRidingQualityIF, 5, 1) = "0"
            End If
        End If
        If But0to5 = "5" Then
            If Mid(sRidingQualityIF, 6, 1) = "0" Then
                ButRQIf5.BackColor = ButGreen.BackColor
                Mid(sRidingQualityIF, 6, 1) = "1"
            Else
                ButRQIf5.BackColor = ButGray.BackColor
                Mid(sRidingQualityIF, 6, 1) = "0"
            End If
        End If

    End Sub
    Private Sub ButtonsRidingQualityIF(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        ButRQIf0.Click, _
        ButRQIf1.Click, _
        ButRQIf2.Click, _
        ButRQIf3.Click, _
        ButRQIf4.Click, _
        ButRQIf5.Click
        ' This is a local variable, so nothing is kept between clicks except the flags in
        ' sRidingQualityIF.
        Dim RidingQualityIF As String

        ' The fallback is "\" rather than "/". SetRidingQualityIF ignores any value outside "0" to
        ' "5", so an unmatched sender changes no flag.
        RidingQualityIF = "\"
        If sender Is ButRQIf0 Then RidingQualityIF = "0"
        If sender Is ButRQIf1 Then RidingQualityIF = "1"
        If sender Is ButRQIf2 Then RidingQualityIF = "2"
        If sender Is ButRQIf3 Then RidingQualityIF = "3"
        If sender Is ButRQIf4 Then RidingQualityIF = "4"
        If sender Is ButRQIf5 Then RidingQualityIF = "5"
        ' Each click flips the flag again, so two clicks on the same button cancel out before
        ' Calculate_VGI runs.
        SetRidingQualityIF(RidingQualityIF)

        Calculate_VGI()

    End Sub

    ''' <summary>
    ''' Applies the same toggle logic as SetRidingQualityIF to sMaintenanceAction and the ButMA
    ''' buttons. Several actions can be on at once; for example, "100001" means ButMA0 and ButMA5
    ''' are green.
    ''' </summary>
    Sub SetMaintenanceAction(ByVal But0to5 As String)

        If But0to5 = "0" Then
            If Mid(sMaintenanceAction, 1, 1) = "0" Then
                ButMA0.BackColor = ButGreen.BackColor
                Mid(sMaintenanceAction, 1, 1) = "1"
            Else
                ButMA0.BackColor = ButGray.BackColor
                Mid(sMaintenanceAction, 1, 1) = "0"
            End If
        End If

        If But0to5 = "1" Then
            If Mid(sMaintenanceAction, 2, 1) = "0" Then
                ButMA1.BackColor = ButGreen.BackColor
                Mid(sMaintenanceAction, 2, 1) = "1"
            Else
                ButMA1.BackColor = ButGray.BackColor
                Mid(sMaintenanceAction, 2, 1) = "0"
            End If
        End If

        If But0to5 = "2" Then
            If Mid(sMaintenanceAction, 3, 1) = "0" Then
                ButMA2.BackColor = ButGreen.BackColor
                Mid(sMaintenanceAction, 3, 1) = "1"
            Else
                ButMA2.BackColor = ButGray.BackColor
                Mid(sMaintenanceAction, 3, 1) = "0"
            End If
        End If
        If But0to5 = "3" Then
            If Mid(sMaintenanceAction, 4, 1) = "0" Then
                ButMA3.BackColor = ButGreen.BackColor
                Mid(sMaintenanceAction, 4, 1) = "1"
            Else
                ButMA3.BackColor = ButGray.BackColor
                Mid(sMaintenanceAction, 4, 1) = "0"
            End If
        End If
        If But0to5 = "4" Then
            If Mid(sMaintenanceAction, 5, 1) = "0" Then
                ButMA4.BackColor = ButGreen.BackColor
                Mid(sMaintenanceAction, 5, 1) = "1"
            Else
                ButMA4.BackColor = ButGray.BackColor
                Mid(sMaintenanceAction, 5, 1) = "0"
            End If
        End If
        If But0to5 = "5" Then
            If Mid(sMaintenanceAction, 6, 1) = "0" Then
                ButMA5.BackColor = ButGreen.BackColor
                Mid(sMaintenanceAction, 6, 1) = "1"
            Else
                ButMA5.BackColor = ButGray.BackColor
                Mid(sMaintenanceAction, 6, 1) = "0"
            End If
        End If

    End Sub
    Private Sub ButtonsMaintenanceAction(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButMA0.Click, _
        ButMA1.Click, _
        ButMA2.Click, _
        ButMA3.Click, _
        ButMA4.Click, _
        ButMA5.Click
        Dim MaintenanceAction As String


        ' As with the influence factors, "\" matches no block in SetMaintenanceAction, so an
        ' unknown sender leaves the flags as they were.
        MaintenanceAction = "\"
        If sender Is ButMA0 Then MaintenanceAction = "0"
        If sender Is ButMA1 Then MaintenanceAction = "1"
        If sender Is ButMA2 Then MaintenanceAction = "2"
        If sender Is ButMA3 Then MaintenanceAction = "3"
        If sender Is ButMA4 Then MaintenanceAction = "4"
        If sender Is ButMA5 Then MaintenanceAction = "5"
        SetMaintenanceAction(MaintenanceAction)
        Calculate_VGI()

    End Sub


    ''' <summary>
    ''' Applies the same toggle logic to sIsolatedProblems and the ButIP buttons, where position n+1
    ''' is the flag for ButIP n.
    ''' </summary>
    Sub SetIsolatedProblems(ByVal But0to5 As String)

        If But0to5 = "0" Then
            If Mid(sIsolatedProblems, 1, 1) = "0" Then
                ButIP0.BackColor = ButGreen.BackColor
                Mid(sIsolatedProblems, 1, 1) = "1"
            Else
                ButIP0.BackColor = ButGray.BackColor
                Mid(sIsolatedProblems, 1, 1) = "0"
            End If
        End If

        If But0to5 = "1" Then
            If Mid(sIsolatedProblems, 2, 1) = "0" Then
                ButIP1.BackColor = ButGreen.BackColor
                Mid(sIsolatedProblems, 2, 1) = "1"
            Else
                ButIP1.BackColor = ButGray.BackColor
                Mid(sIsolatedProblems, 2, 1) = "0"
            End If
        End If

        If But0to5 = "2" Then
            If Mid(sIsolatedProblems, 3, 1) = "0" Then
                ButIP2.BackColor = ButGreen.BackColor
                Mid(sIsolatedProblems, 3, 1) = "1"
            Else
                ButIP2.BackColor = ButGray.BackColor
                Mid(sIsolatedProblems, 3, 1) = "0"
            End If
        End If
        If But0to5 = "3" Then
            If Mid(sIsolatedProblems, 4, 1) = "0" Then
                ButIP3.BackColor = ButGreen.BackColor
                Mid(sIsolatedProblems, 4, 1) = "1"
            Else
                ButIP3.BackColor = ButGray.BackColor
                Mid(sIsolatedProblems, 4, 1) = "0"
            End If
        End If
        If But0to5 = "4" Then
            If Mid(sIsolatedProblems, 5, 1) = "0" Then
                ButIP4.BackColor = ButGreen.BackColor
                Mid(sIsolatedProblems, 5, 1) = "1"
            Else
                ButIP4.BackColor = ButGray.BackColor
                Mid(sIsolatedProblems, 5, 1) = "0"
            End If
        End If
        If But0to5 = "5" Then
            If Mid(sIsolatedProblems, 6, 1) = "0" Then
                ButIP5.BackColor = ButGreen.BackColor
                Mid(sIsolatedProblems, 6, 1) = "1"
            Else
                ButIP5.BackColor = ButGray.BackColor
                Mid(sIsolatedProblems, 6, 1) = "0"
            End If
        End If

    End Sub
    Private Sub ButtonsIsolatedProblems(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButIP0.Click, _
        ButIP1.Click, _
        ButIP2.Click, _
        ButIP3.Click, _
        ButIP4.Click, _
        ButIP5.Click
        ' This local name differs from the field sIsolatedProblems by one letter. Only the field
        ' keeps state between clicks.
        Dim sIsolatedProblem As String


        sIsolatedProblem = "\"
        If sender Is ButIP0 Then sIsolatedProblem = "0"
        If sender Is ButIP1 Then sIsolatedProblem = "1"
        If sender Is ButIP2 Then sIsolatedProblem = "2"
        If sender Is ButIP3 Then sIsolatedProblem = "3"
        If sender Is ButIP4 Then sIsolatedProblem = "4"
        If sender Is ButIP5 Then sIsolatedProblem = "5"
        SetIsolatedProblems(sIsolatedProblem)

        ' Calculate_VGI runs after the flag has been flipped, so it is called with the updated
        ' string.
        Calculate_VGI()

    End Sub

    ''' <summary>
    ''' Character code 13 is the carriage return sent by the Enter key. The handlers below repeat
    ''' the same Enter-to-Button2 rule for each of their text boxes.
    ''' </summary>
    Private Sub TextBox8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tposition.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Despite the TextBox9 name, this handles tendkm; Enter moves focus to Button2.
    ''' </summary>
    Private Sub TextBox9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tendkm.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsection.TextChanged

    End Sub

    ''' <summary>
    ''' Handles tsection key presses; the TextChanged handler above it does nothing.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tsection.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles troadno.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Handles tstartkm.
    ''' </summary>
    Private Sub TextBox10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tstartkm.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tevaluator.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tsegment.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Handles tsegstartkm despite the TextBox4 name; Enter moves focus to Button2 as in the other
    ''' handlers.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tsegstartkm.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Handles tsegendkm with the same Enter rule.
    ''' </summary>
    Private Sub TextBox6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tsegendkm.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button2.Focus()
        End If
    End Sub

End Class
