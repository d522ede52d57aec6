' Computes the index rVCI from per-item degree counts and extents, and keeps the extent buttons
' and text boxes of the form in step with it. Calculate_VCI reads two shared arrays: dButton holds
' counts for degrees 1 to 5 of each item index, and dbuttonExtent holds the chosen extent. From
' them it forms a degree average times extent per index, sums these with fixed weights into
' rbvtotal, turns the total into rVCI, and paints labels and a colour band. ExtentButtonHandler
' maps a clicked extent button to an item index and extent and passes them to ShowButtonExtent,
' which stores the extent, recalculates, calls writematrix and swaps button images. The remaining
' handlers manage placeholder text in input boxes and copy width and assessor entries into shared
' fields before calling rewriteconfig.
Partial Public Class fQUARETRA9D
    Inherits Form

    ''' <summary>
    ''' Makes two passes over the item indices. The first fills the per-item labels for items 8 to
    ''' 17. The second recomputes the same averages, weights them into rbvtotal and derives rVCI
    ''' from that total. It reads dButton, dbuttonExtent and several combo box and field values, and
    ''' writes rVCI, LVCI and wVCI, so it must be called again after any of those inputs change.
    ''' </summary>
    Sub Calculate_VCI()
        '**** Traffic Ride Maintenance
        Dim nFunction As Integer = 1
        Dim nBtn As Integer
        Dim nsum, nsumw, ii, dvalue, rbv As Double

        ' The exit test is checked before each pass, so the body runs for nFunction 1 through 122
        ' inclusive.
        Do Until nFunction = 123
            '**** Mendapatkan nilai rata-rata skor
            nsum = 0 : nsumw = 0 : ii = 0
            ' Builds a count-weighted mean of the degree numbers. For example, counts 2, 0, 1, 0,
            ' 0 for degrees 1 to 5 give nsum = 2*1 + 1*3 = 5 and nsumw = 3, so ii ≈ 1.67.
            For nBtn = 1 To 5
                nsum += dButton(nFunction, nBtn) * nBtn
                nsumw += dButton(nFunction, nBtn)
            Next
            ' With no counts at all, nsumw is 0 and Double division would yield NaN, so the
            ' average is forced to 0 instead. As a result, an unrated item contributes nothing
            ' downstream.
            If nsumw > 0 Then
                ii = nsum / nsumw
            Else
                ii = 0
            End If

            '************
            '**** Multiply with extent
            dvalue = ii * dbuttonExtent(nFunction)
            ' Only items 8 to 17 have on-screen labels. The d label shows the plain average and
            ' the de label shows it multiplied by the extent, both rounded to one decimal.
            If nFunction = 8 Then
                LF8d.Text = Format(ii, "#0.0")
                LF8de.Text = Format(dvalue, "#0.0")
            End If
            If nFunction = 9 Then
                LF9d.Text = Format(ii, "#0.0")
                LF9de.Text = Format(dvalue, "#0.0")
            End If
            If nFunction = 10 Then
                LF10d.Text = Format(ii, "#0.0")
                LF10de.Text = Format(dvalue, "#0.0")
            End If

            If nFunction = 11 Then
                LF11d.Text = Format(ii, "#0.0")
                LF11de.Text = Format(dvalue, "#0.0")
            End If

            If nFunction = 12 Then
                LF12d.Text = Format(ii, "#0.0")
                LF12de.Text = Format(dvalue, "#0.0")
            End If

            If nFunction = 13 Then
                LF13d.Text = Format(ii, "#0.0")
                LF13de.Text = Format(dvalue, "#0.0")
            End If

            If nFunction = 14 Then
                LF14d.Text = Format(ii, "#0.0")
                LF14de.Text = Format(dvalue, "#0.0")
            End If
            If nFunction = 15 Then
                LF15d.Text = Format(ii, "#0.0")
                LF15de.Text = Format(dvalue, "#0.0")
            End If
            If nFunction = 16 Then
                LF16d.Text = Format(ii, "#0.0")
                LF16de.Text = Format(dvalue, "#0.0")
            End If
            If nFunction = 17 Then
                LF17d.Text = Format(ii, "#0.0")
                LF17de.Text = Format(dvalue, "#0.0")
            End If
            nFunction += 1
        Loop

        'RBV Weighted Average Functions Used
        Dim rbvfunc(121, 3) As Double
        Dim rbvtotal As Double
        ' Scales the weighted total into a fraction subtracted from 1. rbv reaches 0 when
        ' rbvtarget * rbvtotal equals 1, and it turns negative beyond that.
        Dim rbvtarget As Double = 0.00027874564459930314
        Dim rch, rcw As Double
        ' Linear and quadratic coefficients applied to rbv. With rbv = 100 they give 0.0250949*100
        ' + 0.000749*10000 = 2.50949 + 7.49 = 9.99949, which is then squared.
        rch = 0.0250949
        rcw = 0.000749

        ' Clears every weight to zero. Any index not assigned below keeps weight 0, so its dvalue
        ' adds nothing in the Case Else branch.
        For i = 0 To 121
            For j = 0 To 3
                rbvfunc(i, j) = 0
            Next
        Next

        ' Column 1 is the weight every item uses by default. Columns 2 and 3 are read only for
        ' items 8, 9 and 15, where the Select below picks a column from a combo box. Rows 31 and
        ' 71 take the same weights as rows 3 and 7 and go through Case Else with column 1.
        rbvfunc(1, 1) = 0
        rbvfunc(2, 1) = 0
        rbvfunc(3, 1) = 6.5
        rbvfunc(31, 1) = 6.5
        rbvfunc(4, 1) = 5
        rbvfunc(5, 1) = 4
        rbvfunc(5, 2) = 2
        rbvfunc(6, 1) = 3
        rbvfunc(7, 1) = 3
        rbvfunc(71, 1) = 3
        rbvfunc(8, 1) = 8
        rbvfunc(8, 2) = 6
        rbvfunc(8, 3) = 5
        rbvfunc(9, 1) = 4.5
        rbvfunc(9, 2) = 4.5

        rbvfunc(9, 3) = 4
        rbvfunc(10, 1) = 4.5
        rbvfunc(11, 1) = 10
        rbvfunc(12, 1) = 10

        rbvfunc(13, 1) = 8
        rbvfunc(14, 1) = 4
        rbvfunc(15, 1) = 8
        rbvfunc(15, 2) = 8
        rbvfunc(15, 3) = 8
        rbvfunc(16, 1) = 15

        rbvfunc(17, 1) = 3.5
        rbvfunc(18, 1) = 5.5
        rbvfunc(19, 1) = 3
        rbvfunc(20, 1) = 3
        rbvfunc(21, 1) = 3.5

        ' The total starts from zero on every call, so repeated recalculation does not accumulate.
        rbvtotal = 0

        '**** Rote through all parameter
        nFunction = 1
        ' This second pass stops before 122, so it covers indices 1 to 121. The average and extent
        ' product are recomputed the same way as in the first pass.
        Do Until nFunction = 122
            '**** Mendapatkan nilai rata-rata skor
            nsum = 0 : nsumw = 0 : ii = 0

            For nBtn = 1 To 5
                nsum += dButton(nFunction, nBtn) * nBtn
                nsumw += dButton(nFunction, nBtn)
            Next
            If nsumw > 0 Then
                ii = nsum / nsumw
            Else
                ii = 0
            End If
            '************ Get Extent  ************
            dvalue = ii * dbuttonExtent(nFunction)


            ' Most items add dvalue times their column-1 weight. Items 8, 9 and 15 pick a weight
            ' column from a size selection, and items 18 to 21 ignore dvalue and use shared string
            ' fields instead.
            Select Case nFunction
                Case 8
                    ' The combo text must match one of the three strings exactly. Any other text,
                    ' including an empty selection, adds nothing for this item.
                    If cBlocksTab.Text = "N - Narrow" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 1)
                    End If
                    If cBlocksTab.Text = "M - Medium" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 2)
                    End If
                    If cBlocksTab.Text = "L - Large" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 3)
                    End If

                Case 9
                    ' Same rule as item 8, driven by cLongSlip. With "M - Medium", a dvalue of 2
                    ' adds 2 * 4.5 = 9.
                    If cLongSlip.Text = "N - Narrow" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 1)
                    End If
                    If cLongSlip.Text = "M - Medium" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 2)
                    End If
                    If cLongSlip.Text = "L - Large" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 3)
                    End If

                Case 15
                    ' Only the first character of cPatch is tested, so any text starting with S, M
                    ' or L selects a column; all three weights are 8 here.
                    If Mid(cPatch.Text, 1, 1) = "S" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 1)
                    End If
                    If Mid(cPatch.Text, 1, 1) = "M" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 2)
                    End If
                    If Mid(cPatch.Text, 1, 1) = "L" Then
                        rbvtotal += dvalue * rbvfunc(nFunction, 3)
                    End If

                Case 18
                    ' Val reads a leading number from the string and returns 0 when there is none.
                    ' For example, ridingquality "2" adds 2 * 3 * 5.5 = 33.
                    rbvtotal += Val(ridingquality) * 3 * rbvfunc(nFunction, 1)

                Case 19
                    ' Same pattern with weight 3, so skidresistance "2" adds 2 * 3 * 3 = 18.
                    rbvtotal += Val(skidresistance) * 3 * rbvfunc(nFunction, 1)

                Case 20
                    ' Code "1" adds 0, "2" adds 9 * 3 = 27 and "3" adds 15 * 3 = 45. Any other
                    ' value adds nothing.
                    If surfacedrainage = "1" Then
                        rbvtotal += 0 * rbvfunc(nFunction, 1)
                    End If
                    If surfacedrainage = "2" Then
                        rbvtotal += 9 * rbvfunc(nFunction, 1)
                    End If
                    If surfacedrainage = "3" Then
                        rbvtotal += 15 * rbvfunc(nFunction, 1)
                    End If

                Case 21
                    ' Codes "0" and "1" add 0, "2" adds 9 * 3.5 = 31.5 and "3" adds 15 * 3.5 =
                    ' 52.5. Other values add nothing.
                    If unpavedshouldercondition = "0" Then
                        rbvtotal += 0 * rbvfunc(nFunction, 1)
                    End If
                    If unpavedshouldercondition = "1" Then
                        rbvtotal += 0 * rbvfunc(nFunction, 1)
                    End If
                    If unpavedshouldercondition = "2" Then
                        rbvtotal += 9 * rbvfunc(nFunction, 1)
                    End If
                    If unpavedshouldercondition = "3" Then
                        rbvtotal += 15 * rbvfunc(nFunction, 1)
                    End If

                ' Covers every index not listed above, including those whose weight stayed 0 after
                ' the clearing loop.
                Case Else
                    rbvtotal += dvalue * rbvfunc(nFunction, 1)
            End Select
            nFunction += 1
        Loop

        ' Example: item 10 with average 3 and extent 2 gives dvalue 6 and adds 6 * 4.5 = 27. rbv =
        ' 100 * (1 − 0.000278746 * 27) ≈ 99.247.
        rbv = 100 * (1 - rbvtarget * rbvtotal)
        ' Continuing that example: 0.0250949 * 99.247 ≈ 2.4906 and 0.000749 * 99.247² ≈ 7.3777, so
        ' the sum is about 9.8683 and rVCI ≈ 97.38. A zero total gives about 99.99. The outer
        ' square keeps rVCI at or above zero.
        rVCI = (rch * rbv + rcw * rbv ^ 2) ^ 2


        ' Only an exact 100 is shown without a decimal; every other value, even one close to 100,
        ' keeps one decimal place.
        If rVCI = 100 Then
            LVCI.Text = Format(rVCI, "#0")
        Else
            LVCI.Text = Format(rVCI, "#0.0")
        End If
        'mengubah warna wVCI
        If rVCI >= 85 Then wVCI.BackColor = Drawing.Color.LightGreen
        ' The bands are contiguous: 85 and above is light green, 70 to below 85 light blue, 50 to
        ' below 70 yellow, 30 to below 50 orange, and below 30 red. Exactly one test matches any
        ' ordinary number.
        If rVCI < 85 And rVCI >= 70 Then wVCI.BackColor = Drawing.Color.LightBlue
        If rVCI < 70 And rVCI >= 50 Then wVCI.BackColor = Drawing.Color.Yellow
        If rVCI < 50 And rVCI >= 30 Then wVCI.BackColor = Drawing.Color.Orange
        If rVCI < 30 Then wVCI.BackColor = Drawing.Color.Red

    End Sub

    ''' <summary>
    ''' A single handler serves all 50 extent buttons. Each prefix fixes the item index (bcbse is 8,
    ''' bcle is 9, bfNN is item NN) and the trailing digit fixes the extent from 1 to 5.
    ''' </summary>
    Public Sub ExtentButtonHandler(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
            bcbse5.Click,
            bcbse4.Click,
            bcbse3.Click,
            bcbse2.Click,
            bcbse1.Click,
            bcle5.Click,
            bcle4.Click,
            bcle3.Click,
            bcle2.Click,
            bcle1.Click,
            bf10e5.Click,
            bf10e4.Click,
            bf10e3.Click,
            bf10e2.Click,
            bf10e1.Click,
            bf11e5.Click,
            bf11e4.Click,
            bf11e3.Click,
            bf11e2.Click,
            bf11e1.Click,
            bf12e5.Click,
            bf12e4.Click,
            bf12e3.Click,
            bf12e2.Click,
            bf12e1.Click,
            bf13e5.Click,
            bf13e4.Click,
            bf13e3.Click,
            bf13e2.Click,
            bf13e1.Click,
            bf14e5.Click,
            bf14e4.Click,
            bf14e3.Click,
            bf14e2.Click,
            bf14e1.Click,
            bf15e5.Click,
            bf15e4.Click,
            bf15e3.Click,
            bf15e2.Click,
            bf15e1.Click, bf16e5.Click,
            bf16e4.Click,
            bf16e3.Click,
            bf16e2.Click,
            bf16e1.Click, bf17e5.Click,
            bf17e4.Click,
            bf17e3.Click,
            bf17e2.Click,
            bf17e1.Click

        ' Gives an audible acknowledgement before any state changes.
        Beep()
        Dim nbtn As Integer
        If e.Button = MouseButtons.Left Then nbtn = 1
        If e.Button = MouseButtons.Right Then nbtn = -1

        ' sender is one control, so exactly one of these identity tests succeeds. That line
        ' forwards the item index and extent to ShowButtonExtent.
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

    '***********
    Sub ShowButtonExtent(ByVal nFunction As Integer, ByVal nButton As Integer)

        '**** Write to Array
        dbuttonExtent(nFunction) = nButton
        ' The extent is stored first so that this recalculation and the writematrix call both see
        ' the new value.
        Call Calculate_VCI()
        Call writematrix()
        '**** Highlight Image ***
        If nFunction = 8 Then
            ' For the chosen item, every one of its five buttons is first reset to its unselected
            ' degree_N_0 bitmap. Only the clicked extent is then switched to its degree_N_1
            ' bitmap, so exactly one button per item looks selected.
            dButton(nFunction, 0) = 0
            ' The file name is appended directly to dynamicloc, so dynamicloc must already end
            ' with a path separator. Image.FromFile raises an exception when a bitmap is absent,
            ' which would end this method before the final recalculation.
            bcbse1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bcbse2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bcbse3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bcbse4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bcbse5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            ' The nButton tests are mutually exclusive, so at most one of the five images is
            ' replaced with its highlighted version.
            If nButton = 1 Then bcbse1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bcbse2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bcbse3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bcbse4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bcbse5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 9 Then
            dButton(nFunction, 0) = 0
            bcle1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bcle2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bcle3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bcle4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bcle5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bcle1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bcle2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bcle3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bcle4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bcle5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If


        If nFunction = 10 Then
            dButton(nFunction, 0) = 0
            bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 11 Then
            dButton(nFunction, 0) = 0
            bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 12 Then
            dButton(nFunction, 0) = 0
            bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 13 Then
            dButton(nFunction, 0) = 0
            bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 14 Then
            dButton(nFunction, 0) = 0
            bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 15 Then
            dButton(nFunction, 0) = 0
            bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 16 Then
            dButton(nFunction, 0) = 0
            bf16e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf16e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf16e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf16e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf16e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf16e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf16e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf16e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf16e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf16e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nFunction = 17 Then
            dButton(nFunction, 0) = 0
            bf17e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf17e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf17e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf17e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf17e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nButton = 1 Then bf17e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nButton = 2 Then bf17e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nButton = 3 Then bf17e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nButton = 4 Then bf17e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nButton = 5 Then bf17e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Recalculates and rewrites a second time, after dButton(nFunction, 0) has been reset for
        ' the chosen item.
        Call Calculate_VCI()
        Call writematrix()

    End Sub

    Sub sitaanf18(ByVal i As String)
    End Sub

    Sub sitaanf19(ByVal i As String)
    End Sub


    Sub sitaanf20(ByVal i As Char)
    End Sub

    Sub sitaanf21(ByVal i As Char)
    End Sub

    Sub sitaanf22(ByVal i As Char)
    End Sub


    Sub sitaanattentionroutine(ByVal i As Char)
    End Sub

    Sub sitaanattentionreseal(ByVal i As Char)
    End Sub

    Sub sitaanattentionlrehab(ByVal i As Char)
    End Sub

    Sub sitaanattentionhrehab(ByVal i As Char)
    End Sub


    ''' <summary>
    ''' The box shows the placeholder "Road No" while empty. Clicking clears it only when the text
    ''' still equals the placeholder, and switches to black so real input looks different. A typed
    ''' value that equals "Road No" is treated as the placeholder too.
    ''' </summary>
    Private Sub troadno_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tRoadNo.MouseClick
        If tRoadNo.Text = "Road No" Then
            tRoadNo.Text = ""
            tRoadNo.ForeColor = Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Restores the dark-blue placeholder when focus leaves an empty box, so the Road No value in
    ''' the box is never left blank.
    ''' </summary>
    Private Sub troadno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tRoadNo.Leave
        If tRoadNo.Text = "" Then
            tRoadNo.ForeColor = Drawing.Color.DarkBlue
            tRoadNo.Text = "Road No"
        End If
    End Sub

    ''' <summary>
    ''' Same placeholder scheme as the road number box, using the text "Start km".
    ''' </summary>
    Private Sub tstartkm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tStartkm.Leave
        If tStartkm.Text = "" Then
            tStartkm.ForeColor = Drawing.Color.DarkBlue
            tStartkm.Text = "Start km"
        End If
    End Sub

    ''' <summary>
    ''' Clears "Start km" only while it is still the placeholder, so an entered kilometre value
    ''' survives later clicks.
    ''' </summary>
    Private Sub tstartkm_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tStartkm.MouseClick
        If tStartkm.Text = "Start km" Then
            tStartkm.Text = ""
            tStartkm.ForeColor = Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Carries no Handles clause; it runs only if attached to the event with AddHandler. The
    ''' placeholder logic matches the other boxes.
    ''' </summary>
    Private Sub tstartdesc_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If tStartDesc.Text = "Start Description" Then
            tStartDesc.Text = ""
            tStartDesc.ForeColor = Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Puts back "Start Description" in dark blue when the box is left empty. It also has no
    ''' Handles clause.
    ''' </summary>
    Private Sub tstartdesc_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If tStartDesc.Text = "" Then
            tStartDesc.ForeColor = Drawing.Color.DarkBlue
            tStartDesc.Text = "Start Description"
        End If
    End Sub

    ''' <summary>
    ''' Same placeholder scheme using the text "End km".
    ''' </summary>
    Private Sub tendkm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tEndkm.Leave
        If tEndkm.Text = "" Then
            tEndkm.ForeColor = Drawing.Color.DarkBlue
            tEndkm.Text = "End km"
        End If
    End Sub

    ''' <summary>
    ''' Clears the "End km" placeholder on click and switches to black for real input.
    ''' </summary>
    Private Sub tendkm_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tEndkm.MouseClick
        If tEndkm.Text = "End km" Then
            tEndkm.Text = ""
            tEndkm.ForeColor = Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Placeholder clearing for "End Description"; no Handles clause, so it runs only when attached
    ''' with AddHandler.
    ''' </summary>
    Private Sub tenddesc_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If tEndDesc.Text = "End Description" Then
            tEndDesc.Text = ""
            tEndDesc.ForeColor = Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Restores "End Description" when the box is left empty; also without a Handles clause.
    ''' </summary>
    Private Sub tenddesc_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If tEndDesc.Text = "" Then
            tEndDesc.ForeColor = Drawing.Color.DarkBlue
            tEndDesc.Text = "End Description"
        End If
    End Sub


    ''' <summary>
    ''' Only non-empty text is saved, so clearing the box keeps the previous assessor. The test uses
    ''' the untrimmed text, so input of only spaces passes and stores an empty trimmed value before
    ''' rewriteconfig runs.
    ''' </summary>
    Private Sub tassessor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tAssessor.Leave
        If tAssessor.Text <> "" Then
            assessor = Trim(tAssessor.Text)
            rewriteconfig()
        End If
    End Sub

    ''' <summary>
    ''' Clicking always empties the box, so the previous value is visible again only through the
    ''' Leave handler.
    ''' </summary>
    Private Sub troadwidth_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tRoadWidth.MouseClick
        tRoadWidth.Text = ""
    End Sub


    ''' <summary>
    ''' Leaving the box empty puts back the stored roadwidth, shown as "" when that field is
    ''' Nothing, and skips rewriteconfig. Any non-empty text is stored as is, with no numeric check,
    ''' and then persisted.
    ''' </summary>
    Private Sub troadwidth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tRoadWidth.Leave
        If tRoadWidth.Text = "" Then
            tRoadWidth.Text = If(roadwidth, "")
        Else
            roadwidth = tRoadWidth.Text
            tRoadWidth.Text = If(roadwidth, "")
            rewriteconfig()
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the road width handler for shoulderwidth. An empty box restores the stored value;
    ''' any other text is stored unchecked and rewriteconfig is called.
    ''' </summary>
    Private Sub tshoulderwidth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tshoulderwidth.Leave
        If tshoulderwidth.Text = "" Then
            tshoulderwidth.Text = If(shoulderwidth, "")
        Else
            shoulderwidth = tshoulderwidth.Text
            tshoulderwidth.Text = If(shoulderwidth, "")
            rewriteconfig()
        End If
    End Sub

    ''' <summary>
    ''' Empties the box on every click; the Leave handler above restores the stored width if nothing
    ''' is typed.
    ''' </summary>
    Private Sub tshoulderwidth_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tshoulderwidth.MouseClick
        tshoulderwidth.Text = ""
    End Sub

End Class
