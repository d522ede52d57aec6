' Turns the per-defect button tallies held by the form into weighted degree and
' degree-times-extent figures, writes them to labels, and combines them into a single 0-to-100
' condition index whose value also sets a colour band. Calculate_VCI reads the shared arrays
' dbutton and dbuttonExtent, the combo boxes cagloss, cblockstab, clongslip and cpatch, and the
' string fields ridingquality, skidresistance, surfacedrainage and unpavedshouldercondition. It
' stores the index in rVCI and shows it in LVCI, tinting wVCI. ExtentButtonHandler turns a click
' on any of the 75 extent buttons into a ShowButtonExtent call with a row number and an extent
' level from 1 to 5.
Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes everything from the current tallies on each call, so it must run after dbutton or
    ''' dbuttonExtent change for the labels and rVCI to match them.
    ''' </summary>
    Sub Calculate_VCI()
        Dim k As Integer
        Dim kk As Integer
        Dim tot As Double
        Dim num As Double
        Dim totden As Double
        Dim dval As Double

        Dim tde As Double
        ' Rows 1 to 22 are averaged here, but only rows 3 to 17 have labels, so the other rows'
        ' results are discarded in this pass.
        For k = 1 To 22
            tot = 0
            num = 0
            totden = 0
            ' Row k's five cells count how many times degrees 1 to 5 were recorded; tot weights
            ' each count by its degree and num sums the counts. For counts 0,2,0,0,1: tot = 2*2 +
            ' 1*5 = 9, num = 3, so dval = 3.0.
            For kk = 1 To 5
                tot = tot + dbutton(k, kk) * kk
                num = num + dbutton(k, kk)
            Next kk
            ' A row with no tallies gets degree 0 instead of a division by zero, and so adds
            ' nothing to the later sum.
            If num > 0 Then
                dval = tot / num
            Else
                dval = 0
            End If
            ' Multiplies the average degree by the row's extent; with dval 3.0 and extent 4 this
            ' gives 12.0.
            tde = dval * dbuttonExtent(k)
            ' Each If matches exactly one k, so every row from 3 to 17 writes its own pair of
            ' labels as "#0.0", one decimal place.
            If k = 3 Then
                LF3d.Text = Format(dval, "#0.0")
                LF3de.Text = Format(tde, "#0.0")
            End If
            If k = 4 Then
                LF4d.Text = Format(dval, "#0.0")
                LF4de.Text = Format(tde, "#0.0")
            End If
            If k = 5 Then
                LF5d.Text = Format(dval, "#0.0")
                LF5de.Text = Format(tde, "#0.0")
            End If
            If k = 6 Then
                LF6d.Text = Format(dval, "#0.0")
                LF6de.Text = Format(tde, "#0.0")
            End If
            If k = 7 Then
                LF7d.Text = Format(dval, "#0.0")
                LF7de.Text = Format(tde, "#0.0")
            End If
            If k = 8 Then
                LF8d.Text = Format(dval, "#0.0")
                LF8de.Text = Format(tde, "#0.0")
            End If
            If k = 9 Then
                LF9d.Text = Format(dval, "#0.0")
                LF9de.Text = Format(tde, "#0.0")
            End If
            If k = 10 Then
                LF10d.Text = Format(dval, "#0.0")
                LF10de.Text = Format(tde, "#0.0")
            End If
            If k = 11 Then
                LF11d.Text = Format(dval, "#0.0")
                LF11de.Text = Format(tde, "#0.0")
            End If
            If k = 12 Then
                LF12d.Text = Format(dval, "#0.0")
                LF12de.Text = Format(tde, "#0.0")
            End If
            If k = 13 Then
                LF13d.Text = Format(dval, "#0.0")
                LF13de.Text = Format(tde, "#0.0")
            End If
            If k = 14 Then
                LF14d.Text = Format(dval, "#0.0")
                LF14de.Text = Format(tde, "#0.0")
            End If
            If k = 15 Then
                LF15d.Text = Format(dval, "#0.0")
                LF15de.Text = Format(tde, "#0.0")
            End If
            If k = 16 Then
                LF16d.Text = Format(dval, "#0.0")
                LF16de.Text = Format(tde, "#0.0")
            End If
            If k = 17 Then
                LF17d.Text = Format(dval, "#0.0")
                LF17de.Text = Format(tde, "#0.0")
            End If
        Next k
        ' Rows 50 to 53 are averaged the same way but only their degree is shown; no extent is
        ' applied and they take no part in the index below.
        For k = 50 To 53
            tot = 0
            num = 0
            totden = 0
            For kk = 1 To 5
                tot = tot + dbutton(k, kk) * kk
                num = num + dbutton(k, kk)
            Next kk
            If num > 0 Then
                dval = tot / num
            Else
                dval = 0
            End If
            If k = 50 Then LF50d.Text = Format(dval, "#0.0")
            If k = 51 Then LF51d.Text = Format(dval, "#0.0")
            If k = 52 Then LF52d.Text = Format(dval, "#0.0")
            If k = 53 Then LF53d.Text = Format(dval, "#0.0")
        Next k


        ' Weight table indexed by row 0 to 21 and by a variant column 0 to 3. Row 0 and column 0
        ' are never read, and column 1 is the default weight.
        Dim VCI(21, 3) As Double

        ' Scale that turns the weighted loss sum into a fraction deducted from 100.
        Dim dterm As Double = 0.00027874564459930314


        Dim bh As Double = 0.0250949
        Dim bw As Double = 0.000749
        ' Every cell starts at zero, so any row or column left unset below adds nothing. Rows 1
        ' and 2 are set to 0 explicitly.
        For k = 0 To 21
            For kk = 0 To 3
                VCI(k, kk) = 0
            Next kk
        Next k
        VCI(1, 1) = 0
        VCI(2, 1) = 0
        VCI(3, 1) = 6.5
        VCI(4, 1) = 5
        VCI(5, 1) = 4
        VCI(5, 2) = 2
        VCI(6, 1) = 3
        VCI(7, 1) = 3
        VCI(8, 1) = 8
        VCI(8, 2) = 6
        VCI(8, 3) = 5
        VCI(9, 1) = 4.5
        VCI(9, 2) = 4.5
        VCI(9, 3) = 4
        VCI(10, 1) = 4.5
        VCI(11, 1) = 10
        VCI(12, 1) = 10
        VCI(13, 1) = 8
        VCI(14, 1) = 4
        VCI(15, 1) = 8
        VCI(15, 2) = 8
        VCI(15, 3) = 8
        VCI(16, 1) = 15
        VCI(17, 1) = 3.5
        VCI(18, 1) = 5.5
        VCI(19, 1) = 3
        VCI(20, 1) = 3
        VCI(21, 1) = 3.5
        Dim sumVCI As Double
        sumVCI = 0
        ' Degrees are recomputed because the first loop keeps none of them. Row 22 is averaged
        ' above but excluded here.
        For k = 1 To 21
            tot = 0
            num = 0
            totden = 0
            For kk = 1 To 5
                tot = tot + dbutton(k, kk) * kk
                num = num + dbutton(k, kk)
            Next kk
            If num > 0 Then
                dval = tot / num
            Else
                dval = 0
            End If

            ' Loss for the row is degree times extent, the same value shown in the LFkde labels.
            Dim Lossj As Double = dval * dbuttonExtent(k)
            Select Case k
                Case 5
                    ' Row 5 uses weight 4 when cagloss reads "ACTIVE" and weight 2 for any other
                    ' text.
                    If cagloss.Text = "ACTIVE" Then sumVCI = sumVCI + Lossj * VCI(k, 1) Else sumVCI = sumVCI + Lossj * VCI(k, 2)
                Case 8
                    ' The three texts are exclusive. If cblockstab holds none of them, row 8 adds
                    ' nothing at all. The same holds for row 9 with clongslip.
                    If cblockstab.Text = "N - Narrow" Then sumVCI = sumVCI + Lossj * VCI(k, 1)
                    If cblockstab.Text = "M - Medium" Then sumVCI = sumVCI + Lossj * VCI(k, 2)
                    If cblockstab.Text = "L - Large" Then sumVCI = sumVCI + Lossj * VCI(k, 3)
                Case 9
                    If clongslip.Text = "N - Narrow" Then sumVCI = sumVCI + Lossj * VCI(k, 1)
                    If clongslip.Text = "M - Medium" Then sumVCI = sumVCI + Lossj * VCI(k, 2)
                    If clongslip.Text = "L - Large" Then sumVCI = sumVCI + Lossj * VCI(k, 3)
                Case 15
                    ' Only the first character of cpatch is compared, so any text starting with S,
                    ' M or L picks columns 1 to 3. All three weights are 8, so the choice does not
                    ' change the sum.
                    If Mid(cpatch.Text, 1, 1) = "S" Then sumVCI = sumVCI + Lossj * VCI(k, 1)
                    If Mid(cpatch.Text, 1, 1) = "M" Then sumVCI = sumVCI + Lossj * VCI(k, 2)
                    If Mid(cpatch.Text, 1, 1) = "L" Then sumVCI = sumVCI + Lossj * VCI(k, 3)
                Case 18
                    ' Rows 18 and 19 ignore the tallies and use Val of the stored string times 3.
                    ' Text Val cannot read as a number adds 0. For example, "2" gives 2 * 3 * 5.5
                    ' = 33.
                    sumVCI = sumVCI + Val(ridingquality) * 3 * VCI(k, 1)
                Case 19
                    sumVCI = sumVCI + Val(skidresistance) * 3 * VCI(k, 1)
                Case 20
                    ' Drainage codes "1", "2" and "3" score 0, 9 and 15 before weighting. Any
                    ' other value adds nothing.
                    If surfacedrainage = "1" Then sumVCI = sumVCI + 0 * VCI(k, 1)
                    If surfacedrainage = "2" Then sumVCI = sumVCI + 9 * VCI(k, 1)
                    If surfacedrainage = "3" Then sumVCI = sumVCI + 15 * VCI(k, 1)
                Case 21
                    ' Shoulder codes "0" and "1" both score 0, while "2" and "3" score 9 and 15.
                    ' Any other value adds nothing.
                    If unpavedshouldercondition = "0" Then sumVCI = sumVCI + 0 * VCI(k, 1)
                    If unpavedshouldercondition = "1" Then sumVCI = sumVCI + 0 * VCI(k, 1)
                    If unpavedshouldercondition = "2" Then sumVCI = sumVCI + 9 * VCI(k, 1)
                    If unpavedshouldercondition = "3" Then sumVCI = sumVCI + 15 * VCI(k, 1)
                Case Else
                    sumVCI = sumVCI + Lossj * VCI(k, 1)
            End Select


        Next k
        Dim pavementcondition As Double
        ' With sumVCI = 0 this is 100. It falls linearly as the sum grows and goes negative once
        ' dterm * sumVCI exceeds 1.
        pavementcondition = 100 * (1 - dterm * sumVCI)
        ' A quadratic in the condition value, then squared. At 100: (2.50949 + 7.49)^2 is about
        ' 99.99. At 50: (1.2547 + 1.8725)^2 is about 9.78, so the scale is strongly compressed
        ' toward the low end.
        rVCI = ((bh * pavementcondition) + (bw * ((pavementcondition) ^ 2))) ^ (2)
        LVCI.Text = Format(rVCI, "#0.0")
        ' Exactly one band applies: 85 and up, 70 to 85, 50 to 70, 30 to 50, and below 30. Each
        ' lower bound is inclusive.
        If rVCI >= 85 Then wVCI.BackColor = Color.LightGreen
        If rVCI < 85 And rVCI >= 70 Then wVCI.BackColor = Color.LightBlue
        If rVCI < 70 And rVCI >= 50 Then wVCI.BackColor = Color.Yellow
        If rVCI < 50 And rVCI >= 30 Then wVCI.BackColor = Color.Orange
        If rVCI < 30 Then wVCI.BackColor = Color.Red
    End Sub


    ''' <summary>
    ''' Every extent button shares this handler. The button is identified by reference, not by name
    ''' or tag.
    ''' </summary>
    Sub ExtentButtonHandler(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bf17e4.Click, bf17e5.Click, bf17e2.Click, bf17e3.Click, bf17e1.Click, bf16e4.Click, bf16e5.Click, bf16e2.Click, bf16e3.Click, bf16e1.Click, bf15e4.Click, bf15e5.Click, bf15e2.Click, bf15e3.Click, bf15e1.Click, bf14e4.Click, bf14e5.Click, bf14e2.Click, bf14e3.Click, bf14e1.Click, bf13e4.Click, bf13e5.Click, bf13e2.Click, bf13e3.Click, bf13e1.Click, bf11e4.Click, bf11e5.Click, bf11e2.Click, bf11e3.Click, bf11e1.Click, bf12e4.Click, bf12e5.Click, bf12e2.Click, bf12e3.Click, bf12e1.Click, bf10e4.Click, bf10e5.Click, bf10e2.Click, bf10e3.Click, bf10e1.Click, bcle4.Click, bcle5.Click, bcle2.Click, bcle3.Click, bcle1.Click, bcbse4.Click, bcbse5.Click, bcbse2.Click, bcbse3.Click, bcbse1.Click, butsbce4.Click, butsbce5.Click, butsbce2.Click, butsbce3.Click, butsbce1.Click, butsbfe4.Click, butsbfe5.Click, butsbfe3.Click, butsbfe2.Click, butsbfe1.Click, butsale4.Click, butsale5.Click, butsale2.Click, butsale3.Click, butsale1.Click, butsce4.Click, butsce5.Click, butsce2.Click, butsce3.Click, butsce1.Click, butsfe4.Click, butsfe5.Click, butsfe2.Click, butsfe3.Click, butsfe1.Click
        Beep()
        Dim offset As Integer
        ' Left button gives offset 1 and right gives -1. Any other button leaves it at 0.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then offset = 1
        If e.Button = System.Windows.Forms.MouseButtons.Right Then offset = -1
        ' Each group of five buttons maps to one row, and the trailing digit of the button name is
        ' the level passed. The butsfe, butsce, butsale, butsbce, butsbfe, bcbse and bcle groups
        ' map to rows 3 to 9 in that order.
        If sender Is butsfe1 Then ShowButtonExtent(3, 1)
        If sender Is butsfe2 Then ShowButtonExtent(3, 2)
        If sender Is butsfe3 Then ShowButtonExtent(3, 3)
        If sender Is butsfe4 Then ShowButtonExtent(3, 4)
        If sender Is butsfe5 Then ShowButtonExtent(3, 5)

        If sender Is butsce1 Then ShowButtonExtent(4, 1)
        If sender Is butsce2 Then ShowButtonExtent(4, 2)
        If sender Is butsce3 Then ShowButtonExtent(4, 3)
        If sender Is butsce4 Then ShowButtonExtent(4, 4)
        If sender Is butsce5 Then ShowButtonExtent(4, 5)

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

        ' From here on the bfNNe buttons carry their row number in the name, so bf10e1 to bf17e5
        ' map to rows 10 to 17. These match the rows whose labels Calculate_VCI fills.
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

        If sender Is bf17e1 Then ShowButtonExtent(17, 1)
        If sender Is bf17e2 Then ShowButtonExtent(17, 2)
        If sender Is bf17e3 Then ShowButtonExtent(17, 3)
        If sender Is bf17e4 Then ShowButtonExtent(17, 4)
        If sender Is bf17e5 Then ShowButtonExtent(17, 5)

    End Sub

End Class
