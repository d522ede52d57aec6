' Turns the distress entries held on the form into one condition index, and routes clicks on the
' extent buttons. Calculate_VCI reads the count grid dbutton and the per-row multiplier
' dbuttonExtent. It reduces each distress row to a deduct value and shows the deducts of the
' labelled rows. It then sums the deducts with fixed per-row weights, some chosen by combo-box
' text, and adds scores from the riding quality, skid resistance, drainage and shoulder fields.
' The total passes through a fixed polynomial into rVCI, which sets the LVCI label and the wVCI
' colour band. ExtentButtonHandler beeps on each click and maps the clicked button to a row number
' and a level from 1 to 5 for ShowButtonExtent, using the same row numbers that Calculate_VCI
' reads.
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    Public Sub Calculate_VCI()

        Dim i As Integer, j As Integer
        Dim bweight As Double
        Dim bextent As Double, bvalue As Double, bdeduct As Double
        Dim tdeduct As Double
        Dim tdvalue As Double, ctdvalue As Double
        Dim dvalue As Double

        ' calculate the weighted average for each kind of pavement distress
        For i = 1 To 122
            ' Reset for each row: bweight sums count times level and bextent sums the plain
            ' counts, so bvalue becomes the count-weighted mean level of the row.
            bweight = 0
            bextent = 0
            bvalue = 0
            For j = 1 To 5
                ' For counts 2, 0, 1, 0, 0 at levels 1 to 5, bweight = 2*1 + 1*3 = 5 and bextent =
                ' 3, so bvalue is about 1.67.
                bweight = bweight + dbutton(i, j) * j
                bextent = bextent + dbutton(i, j)
            Next
            ' A row with no counts gets bvalue 0 instead of a division by zero, so its deduct is 0
            ' whatever its extent multiplier.
            If bextent > 0 Then
                bvalue = bweight / bextent
            Else
                bvalue = 0
            End If
            ' calculate bdeduct value
            bdeduct = bvalue * dbuttonExtent(i)
            ' set values to form
            If i = 3 Then
                ' Only rows 3 to 17, 31 and 71 have labels, each showing the mean level and the
                ' deduct to one decimal place; other rows are computed but not displayed.
                LF3d.Text = Format(bvalue, "#0.0")
                LF3de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 31 Then
                LF3ad.Text = Format(bvalue, "#0.0")
                LF3ade.Text = Format(bdeduct, "#0.0")
            End If
            If i = 4 Then
                LF4d.Text = Format(bvalue, "#0.0")
                LF4de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 5 Then
                LF5d.Text = Format(bvalue, "#0.0")
                LF5de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 6 Then
                LF6d.Text = Format(bvalue, "#0.0")
                LF6de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 7 Then
                LF7d.Text = Format(bvalue, "#0.0")
                LF7de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 71 Then
                LF7ad.Text = Format(bvalue, "#0.0")
                LF7ade.Text = Format(bdeduct, "#0.0")
            End If
            If i = 8 Then
                LF8d.Text = Format(bvalue, "#0.0")
                LF8de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 9 Then
                LF9d.Text = Format(bvalue, "#0.0")
                LF9de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 10 Then
                LF10d.Text = Format(bvalue, "#0.0")
                LF10de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 11 Then
                LF11d.Text = Format(bvalue, "#0.0")
                LF11de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 12 Then
                LF12d.Text = Format(bvalue, "#0.0")
                LF12de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 13 Then
                LF13d.Text = Format(bvalue, "#0.0")
                LF13de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 14 Then
                LF14d.Text = Format(bvalue, "#0.0")
                LF14de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 15 Then
                LF15d.Text = Format(bvalue, "#0.0")
                LF15de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 16 Then
                LF16d.Text = Format(bvalue, "#0.0")
                LF16de.Text = Format(bdeduct, "#0.0")
            End If
            If i = 17 Then
                LF17d.Text = Format(bvalue, "#0.0")
                LF17de.Text = Format(bdeduct, "#0.0")
            End If
        Next

        'assign the total deduct value
        Dim fit(,) As Double
        ' fit holds the per-row weights: column 1 is the default weight, and columns 2 and 3 are
        ' alternatives picked by combo-box text for rows 5, 8, 9 and 15.
        ReDim fit(121, 3)

        ' a scales the total deduct onto the iso scale: a total of 1000 lowers iso from 100 to
        ' about 72.13.
        Dim a As Double = 0.00027874564459930314
        Dim VCI As Double
        ' h and w are the linear and square coefficients of the polynomial that turns iso into
        ' rVCI.
        Dim h As Double = 0.0250949
        Dim w As Double = 0.000749
        Dim iso As Double

        'set all values to zero
        For i = 0 To 121
            For j = 0 To 3
                fit(i, j) = 0
            Next
        Next
        ' Rows 1 and 2, and every row from 22 up except 31 and 71, keep weight 0, so their deducts
        ' add nothing to the total even when their buttons are set.
        fit(1, 1) = 0
        fit(2, 1) = 0
        fit(3, 1) = 6.5
        fit(31, 1) = 6.5
        fit(4, 1) = 5
        fit(5, 1) = 4
        fit(5, 2) = 2
        fit(6, 1) = 3
        fit(7, 1) = 3
        fit(71, 1) = 3
        fit(8, 1) = 8
        fit(8, 2) = 6
        fit(8, 3) = 5
        fit(9, 1) = 4.5
        fit(9, 2) = 4.5
        fit(9, 3) = 4
        fit(10, 1) = 4.5
        fit(11, 1) = 10
        fit(12, 1) = 10
        fit(13, 1) = 8
        fit(14, 1) = 4
        fit(15, 1) = 8
        fit(15, 2) = 8
        fit(15, 3) = 8
        fit(16, 1) = 15
        fit(17, 1) = 3.5
        fit(18, 1) = 5.5
        fit(19, 1) = 3
        fit(20, 1) = 3
        fit(21, 1) = 3.5

        ' The second pass recomputes each row's mean level and deduct exactly as the first loop
        ' did, because those values were not kept, and adds weight times deduct to tdeduct; it
        ' stops at 121, the last row of fit.
        tdeduct = 0
        For i = 1 To 121
            bweight = 0
            bextent = 0
            bvalue = 0
            For j = 1 To 5
                bweight = bweight + dbutton(i, j) * j
                bextent = bextent + dbutton(i, j)
            Next
            If bextent > 0 Then
                bvalue = bweight / bextent
            Else
                bvalue = 0
            End If
            bdeduct = bvalue * dbuttonExtent(i)
            If i = 5 Then
                ' Row 5 uses weight 4 when cagloss reads exactly ACTIVE and weight 2 for any other
                ' text.
                If cagloss.Text = "ACTIVE" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 1)
                Else
                    tdeduct = tdeduct + bdeduct * fit(i, 2)
                End If
            ElseIf i = 8 Then
                ' Row 8 picks weight 8, 6 or 5 by the exact text of cblockstab; any other text,
                ' including empty, leaves row 8 out of the total.
                If cblockstab.Text = "N - Narrow" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 1)
                End If
                If cblockstab.Text = "M - Medium" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 2)
                End If
                If cblockstab.Text = "L - Large" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 3)
                End If
            ElseIf i = 9 Then
                ' Row 9 follows the same rule on clongslip, with weights 4.5, 4.5 and 4.
                If clongslip.Text = "N - Narrow" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 1)
                End If
                If clongslip.Text = "M - Medium" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 2)
                End If
                If clongslip.Text = "L - Large" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 3)
                End If
            ElseIf i = 15 Then
                ' Only the first character of cpatch is matched, and S, M and L all give weight 8;
                ' empty text or another letter adds nothing.
                If Mid(cpatch.Text, 1, 1) = "S" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 1)
                End If
                If Mid(cpatch.Text, 1, 1) = "M" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 2)
                End If
                If Mid(cpatch.Text, 1, 1) = "L" Then
                    tdeduct = tdeduct + bdeduct * fit(i, 3)
                End If
            ElseIf i = 18 Then
                ' Rows 18 and 19 ignore the buttons and use a rating instead. Val reads the
                ' leading number of the text, so a riding quality of 2 adds 2 * 3 * 5.5 = 33, and
                ' non-numeric text adds 0.
                tdeduct = tdeduct + Val(ridingquality) * 3 * fit(i, 1)
            ElseIf i = 19 Then
                tdeduct = tdeduct + Val(skidresistance) * 3 * fit(i, 1)
            ElseIf i = 20 Then
                ' Drainage values 1, 2 and 3 map to scores 0, 9 and 15, each times weight 3, so 3
                ' adds 45; any other value adds nothing.
                If surfacedrainage = "1" Then tdeduct = tdeduct + 0 * fit(i, 1)
                If surfacedrainage = "2" Then tdeduct = tdeduct + 9 * fit(i, 1)
                If surfacedrainage = "3" Then tdeduct = tdeduct + 15 * fit(i, 1)
            ElseIf i = 21 Then
                ' Shoulder conditions 0 and 1 both score 0, 2 scores 9 and 3 scores 15, each times
                ' weight 3.5, so 3 adds 52.5.
                If unpavedshouldercondition = "0" Then tdeduct = tdeduct + 0 * fit(i, 1)
                If unpavedshouldercondition = "1" Then tdeduct = tdeduct + 0 * fit(i, 1)
                If unpavedshouldercondition = "2" Then tdeduct = tdeduct + 9 * fit(i, 1)
                If unpavedshouldercondition = "3" Then tdeduct = tdeduct + 15 * fit(i, 1)
            Else
                ' All remaining rows, including 31 and 71, use column 1, which stays 0 for any row
                ' that fit does not set.
                tdeduct = tdeduct + bdeduct * fit(i, 1)
            End If
        Next
        ' With no deducts iso is 100, and each unit of tdeduct lowers it by 100 * a.
        iso = 100 * (1 - a * tdeduct)
        ' With tdeduct 0, rVCI is (2.50949 + 7.49)^2, about 99.99; with tdeduct 1000, iso is about
        ' 72.13 and rVCI about 32.6.
        rVCI = (h * iso + w * (iso ^ 2)) ^ 2
        ' The whole-number format applies only when rVCI is exactly 100; the 99.99 from a zero
        ' total takes the one-decimal branch and shows as 100.0.
        If rVCI = 100 Then
            LVCI.Text = Format(rVCI, "#0")
        Else
            LVCI.Text = Format(rVCI, "#0.0")
        End If
        ' The bands are contiguous, so each finite rVCI sets exactly one colour: 85 and above, 70
        ' to 85, 50 to 70, 30 to 50, and below 30; the 32.6 example falls in orange.
        If rVCI >= 85 Then wVCI.BackColor = Color.LightGreen
        If rVCI < 85 And rVCI >= 70 Then wVCI.BackColor = Color.LightBlue
        If rVCI < 70 And rVCI >= 50 Then wVCI.BackColor = Color.Yellow
        If rVCI < 50 And rVCI >= 30 Then wVCI.BackColor = Color.Orange
        If rVCI < 30 Then wVCI.BackColor = Color.Red

    End Sub

    ''' <summary>
    ''' One handler serves the extent buttons of every distress row; the digit that ends each button
    ''' name is the level passed to ShowButtonExtent.
    ''' </summary>
    Public Sub ExtentButtonHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    bf16e4.Click, bf16e5.Click, bf16e2.Click, bf16e3.Click, bf16e1.Click, bf15e4.Click, bf15e5.Click, bf15e2.Click, _
    bf15e3.Click, bf15e1.Click, bf14e4.Click, butsbce4.Click, butsbce5.Click, butsbce2.Click, butsbce3.Click, butsbce1.Click, _
    bf14e3.Click, butsbfe4.Click, butsbfe5.Click, butsbfe2.Click, butsbfe3.Click, butsbfe1.Click, butsale4.Click, butsale5.Click, _
    butsale2.Click, butsale3.Click, butsale1.Click, butsce4.Click, butsce5.Click, butsce2.Click, butsce3.Click, butsce1.Click, _
    butsfe4.Click, butsfe5.Click, butsfe2.Click, butsfe3.Click, butsfe1.Click, bf14e5.Click, bf14e2.Click, bf14e1.Click, bf13e4.Click, _
    bf13e5.Click, bf13e2.Click, bf13e3.Click, bf13e1.Click, bf11e4.Click, bf11e5.Click, bf11e2.Click, bf11e3.Click, bf11e1.Click, _
    bf12e4.Click, bf12e5.Click, bf12e2.Click, bf12e3.Click, bf12e1.Click, bf10e4.Click, bf10e5.Click, bf10e2.Click, bf10e3.Click, _
    bf10e1.Click, bcle4.Click, bcle5.Click, bcle2.Click, bcle3.Click, bcle1.Click, bcbse4.Click, bcbse5.Click, bcbse2.Click, _
    bcbse3.Click, bcbse1.Click, butsdse4.Click, butsdse5.Click, butsdse2.Click, butsdse3.Click, butsdse1.Click, butspe4.Click, _
    butspe5.Click, butspe2.Click, butspe3.Click, butspe1.Click, bf17e1.Click, bf17e3.Click, bf17e2.Click, bf17e5.Click, bf17e4.Click

        Dim d As Integer

        ' The beep sounds on every click, before any dispatch.
        Beep()

        ' A left click sets d to 1 and a right click sets it to -1; any other mouse button leaves
        ' it at its default of 0.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            d = 1
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then
            d = -1
        End If

        ' Senders are compared by reference and each button matches one test only, so each click
        ' makes one ShowButtonExtent call; butsfe buttons feed row 3, the row whose results
        ' Calculate_VCI shows on LF3d.
        If sender Is butsfe1 Then ShowButtonExtent(3, 1)
        If sender Is butsfe2 Then ShowButtonExtent(3, 2)
        If sender Is butsfe3 Then ShowButtonExtent(3, 3)
        If sender Is butsfe4 Then ShowButtonExtent(3, 4)
        If sender Is butsfe5 Then ShowButtonExtent(3, 5)

        ' butspe buttons use row 31, which Calculate_VCI weights like row 3 at 6.5 and shows on
        ' LF3ad.
        If sender Is butspe1 Then ShowButtonExtent(31, 1)
        If sender Is butspe2 Then ShowButtonExtent(31, 2)
        If sender Is butspe3 Then ShowButtonExtent(31, 3)
        If sender Is butspe4 Then ShowButtonExtent(31, 4)
        If sender Is butspe5 Then ShowButtonExtent(31, 5)

        If sender Is butsce1 Then ShowButtonExtent(4, 1)
        If sender Is butsce2 Then ShowButtonExtent(4, 2)
        If sender Is butsce3 Then ShowButtonExtent(4, 3)
        If sender Is butsce4 Then ShowButtonExtent(4, 4)
        If sender Is butsce5 Then ShowButtonExtent(4, 5)

        ' Row 5 is the row whose weight also depends on the cagloss text.
        If sender Is butsale1 Then ShowButtonExtent(5, 1)
        If sender Is butsale2 Then ShowButtonExtent(5, 2)
        If sender Is butsale3 Then ShowButtonExtent(5, 3)
        If sender Is butsale4 Then ShowButtonExtent(5, 4)
        If sender Is butsale5 Then ShowButtonExtent(5, 5)

        If sender Is butsbce1 Then ShowButtonExtent(6, 1)
        If sender Is butsbce2 Then ShowButtonExtent(6, 2)
        If sender Is butsbce3 Then ShowButtonExtent(6, 3)
        If sender Is butsbce4 Then ShowButtonExtent(6, 4)
        If sender Is butsbce5 Then ShowButtonExtent(6, 5)

        If sender Is butsbfe1 Then ShowButtonExtent(7, 1)
        If sender Is butsbfe2 Then ShowButtonExtent(7, 2)
        If sender Is butsbfe3 Then ShowButtonExtent(7, 3)
        If sender Is butsbfe4 Then ShowButtonExtent(7, 4)
        If sender Is butsbfe5 Then ShowButtonExtent(7, 5)

        ' butsdse buttons use row 71, which is weighted 3 like row 7 and shown on LF7ad.
        If sender Is butsdse1 Then ShowButtonExtent(71, 1)
        If sender Is butsdse2 Then ShowButtonExtent(71, 2)
        If sender Is butsdse3 Then ShowButtonExtent(71, 3)
        If sender Is butsdse4 Then ShowButtonExtent(71, 4)
        If sender Is butsdse5 Then ShowButtonExtent(71, 5)

        ' Rows 8 and 9 are the rows whose weights also depend on cblockstab and clongslip.
        If sender Is bcbse1 Then ShowButtonExtent(8, 1)
        If sender Is bcbse2 Then ShowButtonExtent(8, 2)
        If sender Is bcbse3 Then ShowButtonExtent(8, 3)
        If sender Is bcbse4 Then ShowButtonExtent(8, 4)
        If sender Is bcbse5 Then ShowButtonExtent(8, 5)

        If sender Is bcle1 Then ShowButtonExtent(9, 1)
        If sender Is bcle2 Then ShowButtonExtent(9, 2)
        If sender Is bcle3 Then ShowButtonExtent(9, 3)
        If sender Is bcle4 Then ShowButtonExtent(9, 4)
        If sender Is bcle5 Then ShowButtonExtent(9, 5)

        If sender Is bf10e1 Then ShowButtonExtent(10, 1)
        If sender Is bf10e2 Then ShowButtonExtent(10, 2)
        If sender Is bf10e3 Then ShowButtonExtent(10, 3)
        If sender Is bf10e4 Then ShowButtonExtent(10, 4)
        If sender Is bf10e5 Then ShowButtonExtent(10, 5)

        If sender Is bf11e1 Then ShowButtonExtent(11, 1)
        If sender Is bf11e2 Then ShowButtonExtent(11, 2)
        If sender Is bf11e3 Then ShowButtonExtent(11, 3)
        If sender Is bf11e4 Then ShowButtonExtent(11, 4)
        If sender Is bf11e5 Then ShowButtonExtent(11, 5)

        If sender Is bf12e1 Then ShowButtonExtent(12, 1)
        If sender Is bf12e2 Then ShowButtonExtent(12, 2)
        If sender Is bf12e3 Then ShowButtonExtent(12, 3)
        If sender Is bf12e4 Then ShowButtonExtent(12, 4)
        If sender Is bf12e5 Then ShowButtonExtent(12, 5)

        If sender Is bf13e1 Then ShowButtonExtent(13, 1)
        If sender Is bf13e2 Then ShowButtonExtent(13, 2)
        If sender Is bf13e3 Then ShowButtonExtent(13, 3)
        If sender Is bf13e4 Then ShowButtonExtent(13, 4)
        If sender Is bf13e5 Then ShowButtonExtent(13, 5)

        If sender Is bf14e1 Then ShowButtonExtent(14, 1)
        If sender Is bf14e2 Then ShowButtonExtent(14, 2)
        If sender Is bf14e3 Then ShowButtonExtent(14, 3)
        If sender Is bf14e4 Then ShowButtonExtent(14, 4)
        If sender Is bf14e5 Then ShowButtonExtent(14, 5)

        ' Row 15 is the row whose weight depends on the first letter of cpatch.
        If sender Is bf15e1 Then ShowButtonExtent(15, 1)
        If sender Is bf15e2 Then ShowButtonExtent(15, 2)
        If sender Is bf15e3 Then ShowButtonExtent(15, 3)
        If sender Is bf15e4 Then ShowButtonExtent(15, 4)
        If sender Is bf15e5 Then ShowButtonExtent(15, 5)

        If sender Is bf16e1 Then ShowButtonExtent(16, 1)
        If sender Is bf16e2 Then ShowButtonExtent(16, 2)
        If sender Is bf16e3 Then ShowButtonExtent(16, 3)
        If sender Is bf16e4 Then ShowButtonExtent(16, 4)
        If sender Is bf16e5 Then ShowButtonExtent(16, 5)

        ' Row 17 is the last row with buttons here; rows 18 to 21 enter Calculate_VCI through
        ' rating fields instead.
        If sender Is bf17e1 Then ShowButtonExtent(17, 1)
        If sender Is bf17e2 Then ShowButtonExtent(17, 2)
        If sender Is bf17e3 Then ShowButtonExtent(17, 3)
        If sender Is bf17e4 Then ShowButtonExtent(17, 4)
        If sender Is bf17e5 Then ShowButtonExtent(17, 5)

    End Sub

End Class
