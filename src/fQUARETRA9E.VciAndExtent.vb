' Computes a condition index (rVCI) from per-function degree ratings and extent selections, then
' shows it as a number and as a colour band, and also handles the extent buttons and several input
' text boxes. An extent click goes from ExtentButtonHandler to ShowButtonExtent, which stores the
' extent in the shared dbuttonExtent array, swaps the button bitmaps to mark the selection, and
' reruns Calculate_VCI and writematrix. Calculate_VCI reads the shared dbutton and dbuttonExtent
' arrays, several combo box texts, and fields such as ridingquality and surfacedrainage, so those
' must be set before it runs. The text box handlers swap placeholder text on click and leave, and
' some of them save values through rewriteconfig. F8CHECK adds messages to fErrorNotComplete when
' the potholes degree and extent selections disagree.
Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs two passes over the rating functions. The first pass recomputes degree and
    ''' degree-times-extent for display on functions 8 to 17. The second pass recomputes them and
    ''' weights each by a coefficient into the sum NC, which is then mapped to rVCI. Nothing is
    ''' cached between calls, so each call reflects the current arrays, combo box texts and fields.
    ''' </summary>
    Public Sub Calculate_VCI()

        ' Calculate Degree and VC values
        Dim n As Integer = 1
        ' The first pass runs n from 1 to 122, so dbutton and dbuttonExtent must reach index 122
        ' in their first dimension; only n from 8 to 17 produces visible output.
        Do
            Dim Som As Double = 0
            Dim TotalTot As Double = 0
            Dim VK As Double = 0
            Dim k As Integer = 1
            Do
                ' Degree is the count-weighted mean of button positions 1 to 5, and column 0 is
                ' not read. With dbutton(n,2)=1 and dbutton(n,4)=1 it is (2+4)/2 = 3; with only
                ' dbutton(n,3)=1 it is also 3.
                Som = Som + (dbutton(n, k) * k)
                TotalTot = TotalTot + dbutton(n, k)
                k = k + 1
            Loop Until k > 5

            Dim degree As Double
            ' A function with no degree button counted gets degree 0 instead of a division by
            ' zero, and that also makes its vc 0.
            If TotalTot > 0 Then
                degree = Som / TotalTot
            Else
                degree = 0
            End If

            ' vc scales the degree by the chosen extent. For example, degree 3 with extent 4 gives
            ' 12, and an extent of 0 gives 0.
            Dim vc As Double = degree * dbuttonExtent(n)

            ' Showing degree
            If n = 8 Then
                ' Both labels use one decimal place, so a degree of 2.666 shows as 2.7.
                LF8d.Text = Format(degree, "#0.0")
                LF8de.Text = Format(vc, "#0.0")
            End If
            If n = 9 Then
                LF9d.Text = Format(degree, "#0.0")
                LF9de.Text = Format(vc, "#0.0")
            End If
            If n = 10 Then
                LF10d.Text = Format(degree, "#0.0")
                LF10de.Text = Format(vc, "#0.0")
            End If
            If n = 11 Then
                LF11d.Text = Format(degree, "#0.0")
                LF11de.Text = Format(vc, "#0.0")
            End If
            If n = 12 Then
                LF12d.Text = Format(degree, "#0.0")
                LF12de.Text = Format(vc, "#0.0")
            End If
            If n = 13 Then
                LF13d.Text = Format(degree, "#0.0")
                LF13de.Text = Format(vc, "#0.0")
            End If
            If n = 14 Then
                LF14d.Text = Format(degree, "#0.0")
                LF14de.Text = Format(vc, "#0.0")
            End If
            If n = 15 Then
                LF15d.Text = Format(degree, "#0.0")
                LF15de.Text = Format(vc, "#0.0")
            End If
            If n = 16 Then
                LF16d.Text = Format(degree, "#0.0")
                LF16de.Text = Format(vc, "#0.0")
            End If
            If n = 17 Then
                LF17d.Text = Format(degree, "#0.0")
                LF17de.Text = Format(vc, "#0.0")
            End If

            n = n + 1 ' end of 1 function

        Loop Until n > 122 ' end of functions

        ' Column 1 of Cvalues holds the weight for each function n. Columns 2 and 3 are read only
        ' for functions 5, 8, 9 and 15, whose weight depends on a selection. The second pass never
        ' reads row 0 or column 0.
        Dim Cvalues(121, 3) As Double

        ' z, b and c are the fixed constants of the mapping from NC to rVCI at the end of this
        ' method.
        Dim z As Double = 0.00027874564459930314
        Dim a As Double
        Dim b As Double = 0.0250949
        Dim c As Double = 0.000749

        Dim NC As Double

        ' Every entry starts at 0, so any row not assigned below adds nothing to NC.
        For n = 0 To 121
            For k As Integer = 0 To 3
                Cvalues(n, k) = 0
            Next
        Next

        Cvalues(1, 1) = 0
        Cvalues(2, 1) = 0
        Cvalues(3, 1) = 6.5
        ' Rows 31 and 71 are also weighted, so functions with those numbers contribute through
        ' Case Else in the second pass.
        Cvalues(31, 1) = 6.5
        Cvalues(4, 1) = 5
        ' Function 5 has two weights, and the second pass picks one from cagloss: 4 when its text
        ' is ACTIVE, otherwise 2.
        Cvalues(5, 1) = 4
        Cvalues(5, 2) = 2
        Cvalues(6, 1) = 3
        Cvalues(7, 1) = 3
        Cvalues(71, 1) = 3
        ' Functions 8, 9 and 15 have three weights each, and the second pass picks one from the
        ' N/M/L or S/M/L combo selection.
        Cvalues(8, 1) = 8
        Cvalues(8, 2) = 6
        Cvalues(8, 3) = 5
        Cvalues(9, 1) = 4.5
        Cvalues(9, 2) = 4.5
        Cvalues(9, 3) = 4
        Cvalues(10, 1) = 4.5
        Cvalues(11, 1) = 10
        Cvalues(12, 1) = 10
        Cvalues(13, 1) = 8
        Cvalues(14, 1) = 4
        Cvalues(15, 1) = 8
        Cvalues(15, 2) = 8
        Cvalues(15, 3) = 8
        Cvalues(16, 1) = 15
        Cvalues(17, 1) = 3.5
        ' Rows 18 to 21 are not multiplied by vc; the second pass multiplies them by scores taken
        ' from ridingquality, skidresistance, surfacedrainage and unpavedshouldercondition.
        Cvalues(18, 1) = 5.5
        Cvalues(19, 1) = 3
        Cvalues(20, 1) = 3
        Cvalues(21, 1) = 3.5

        ' NC accumulates the weighted contributions of all functions; a higher NC gives a lower
        ' rVCI.
        NC = 0

        n = 1

        ' The second pass stops at 121, one below the first pass, which matches the upper bound of
        ' Cvalues so Cvalues(n, ...) stays in range.
        Do

            Dim Som As Double = 0
            Dim TotalTot As Double = 0
            Dim VK As Double = 0
            Dim k As Integer = 1
            Do
                ' Degree and vc are recomputed exactly as in the first pass because the locals
                ' from that loop are out of scope here.
                Som = Som + (dbutton(n, k) * k)
                TotalTot = TotalTot + dbutton(n, k)
                k = k + 1
            Loop Until k > 5
            Dim degree As Double
            If TotalTot > 0 Then
                degree = Som / TotalTot
            Else
                degree = 0
            End If
            Dim vc As Double = degree * dbuttonExtent(n)

            Select Case n
                Case 5
                    ' Any text other than ACTIVE, including an empty one, uses the lower column-2
                    ' weight.
                    If cagloss.Text = "ACTIVE" Then
                        NC = NC + vc * Cvalues(n, 1)
                    Else
                        NC = NC + vc * Cvalues(n, 2)
                    End If

                Case 8
                    ' The combo text must match one of the three strings exactly, and any other
                    ' selection adds nothing for this function. For example, vc 12 with M - Medium
                    ' adds 12 * 6 = 72.
                    If cblockstab.Text = "N - Narrow" Then NC = NC + (vc * Cvalues(n, 1))
                    If cblockstab.Text = "M - Medium" Then NC = NC + (vc * Cvalues(n, 2))
                    If cblockstab.Text = "L - Large" Then NC = NC + (vc * Cvalues(n, 3))

                Case 9
                    ' Function 9 follows the same rule: with vc 12, N - Narrow adds 54 and L -
                    ' Large adds 48.
                    If clongslip.Text = "N - Narrow" Then NC = NC + (vc * Cvalues(n, 1))
                    If clongslip.Text = "M - Medium" Then NC = NC + (vc * Cvalues(n, 2))
                    If clongslip.Text = "L - Large" Then NC = NC + (vc * Cvalues(n, 3))
                Case 15
                    ' Only the first character of cpatch is tested, so any text starting with S, M
                    ' or L selects a weight. All three weights are 8, so the choice does not
                    ' change the result.
                    If Mid(cpatch.Text, 1, 1) = "S" Then NC = NC + (vc * Cvalues(n, 1))
                    If Mid(cpatch.Text, 1, 1) = "M" Then NC = NC + (vc * Cvalues(n, 2))
                    If Mid(cpatch.Text, 1, 1) = "L" Then NC = NC + (vc * Cvalues(n, 3))
                Case 18
                    ' Val turns the field into a number, giving 0 when it does not start with
                    ' digits; the result is tripled and weighted by 5.5. A value of 2 adds 2 * 3 *
                    ' 5.5 = 33.
                    NC = NC + Val(ridingquality) * 3.0 * Cvalues(n, 1)
                ' Skid resistance is tripled with weight 3, so a value of 2 adds 18.
                Case 19 : NC = NC + Val(skidresistance) * 3.0 * Cvalues(n, 1)
                Case 20
                    ' Only the codes 1, 2 and 3 are recognised: 2 adds 9 * 3 = 27, 3 adds 15 * 3 =
                    ' 45, and any other value adds nothing.
                    If surfacedrainage = "1" Then NC = NC + 0.0 * Cvalues(n, 1)
                    If surfacedrainage = "2" Then NC = NC + 9.0 * Cvalues(n, 1)
                    If surfacedrainage = "3" Then NC = NC + 15.0 * Cvalues(n, 1)
                Case 21
                    ' Codes 0 and 1 add nothing, 2 adds 9 * 3.5 = 31.5, and 3 adds 15 * 3.5 =
                    ' 52.5.
                    If unpavedshouldercondition = "0" Then NC = NC + 0.0 * Cvalues(n, 1)
                    If unpavedshouldercondition = "1" Then NC = NC + 0.0 * Cvalues(n, 1)
                    If unpavedshouldercondition = "2" Then NC = NC + 9.0 * Cvalues(n, 1)
                    If unpavedshouldercondition = "3" Then NC = NC + 15.0 * Cvalues(n, 1)
                ' Every other function adds vc times its column-1 weight; for example, function 10
                ' with vc 12 adds 12 * 4.5 = 54, and unassigned rows add 0.
                Case Else : NC = NC + (vc * Cvalues(n, 1))
            End Select
            n = n + 1
        Loop Until n > 121

        ' a falls linearly from 100 as NC grows. With NC = 1000, z * NC is about 0.2787 and a is
        ' about 72.13.
        a = 100.0 * (1.0 - (z * NC))
        ' rVCI is the square of a quadratic in a. Continuing NC = 1000, b*a is about 1.810 and
        ' c*a^2 about 3.896, so rVCI is about 5.706^2 = 32.56. With NC = 0, a = 100 and rVCI is
        ' about 99.99.
        rVCI = ((b * a) + (c * (a ^ 2.0))) ^ 2.0  ' fraction 100

        ' Only an exact 100 is shown without a decimal. NC = 0 gives about 99.99, which takes the
        ' other branch and shows as 100.0.
        If rVCI = 100 Then
            LVCI.Text = Format(rVCI, "#0")
        Else
            LVCI.Text = Format(rVCI, "#0.0")
        End If

        ' wVCI
        If rVCI >= 85 Then
            wVCI.BackColor = Color.LightGreen
        End If
        ' Together with the check above, the bands are contiguous: 85 and above is green, 70 to
        ' below 85 is blue, 50 to below 70 is yellow, 30 to below 50 is orange, and below 30 is
        ' red. The NC = 1000 example lands in orange.
        If rVCI < 85 And rVCI >= 70 Then
            wVCI.BackColor = Color.LightBlue
        End If
        If rVCI < 70 And rVCI >= 50 Then
            wVCI.BackColor = Color.Yellow
        End If
        If rVCI < 50 And rVCI >= 30 Then
            wVCI.BackColor = Color.Orange
        End If
        If rVCI < 30 Then
            wVCI.BackColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Shared Click handler for the extent buttons, where the sender button picks the function (8
    ''' to 15) and the extent (1 to 5) passed to ShowButtonExtent. Buttons of functions 16 and 17
    ''' are wired here but match none of the tests below, so for them only the beep happens.
    ''' </summary>
    Sub ExtentButtonHandler(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
            bf17e1.Click, bf17e3.Click, bf17e2.Click, bf17e5.Click, bf17e4.Click, _
            bf16e4.Click, bf16e5.Click, bf16e2.Click, bf16e3.Click, bf16e1.Click, _
            bf15e4.Click, bf15e5.Click, bf15e2.Click, bf15e3.Click, bf15e1.Click, _
            bf14e4.Click, bf14e5.Click, bf14e3.Click, bf14e1.Click, bf13e4.Click, _
            bf14e2.Click, bf13e5.Click, bf13e2.Click, bf13e3.Click, bf13e1.Click, _
            bf11e4.Click, bf11e5.Click, bf11e2.Click, bf11e3.Click, bf11e1.Click, _
            bf12e4.Click, bf12e5.Click, bf12e2.Click, bf12e3.Click, bf12e1.Click, _
            bf10e4.Click, bf10e5.Click, bf10e2.Click, bf10e3.Click, bf10e1.Click, _
            butF9E4.Click, butF9E5.Click, butF9E2.Click, butF9E3.Click, butF9E1.Click, _
            butF8E5.Click, butF8E2.Click, butF8E3.Click, butF8E1.Click, butF8E4.Click

        Beep()
        Dim lKeys As Integer
        If e.Button = MouseButtons.Left Then
            lKeys = 1
        End If
        If e.Button = MouseButtons.Right Then
            lKeys = -1
        End If

        ' Each sender is compared by reference, so at most one of these calls fires per click.
        If sender Is butF8E1 Then ShowButtonExtent(8, 1)
        If sender Is butF8E2 Then ShowButtonExtent(8, 2)
        If sender Is butF8E3 Then ShowButtonExtent(8, 3)
        If sender Is butF8E4 Then ShowButtonExtent(8, 4)
        If sender Is butF8E5 Then ShowButtonExtent(8, 5)

        If sender Is butF9E1 Then ShowButtonExtent(9, 1)
        If sender Is butF9E2 Then ShowButtonExtent(9, 2)
        If sender Is butF9E3 Then ShowButtonExtent(9, 3)
        If sender Is butF9E4 Then ShowButtonExtent(9, 4)
        If sender Is butF9E5 Then ShowButtonExtent(9, 5)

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

    End Sub

    ''' <summary>
    ''' Records the chosen extent for a function and, for functions 8 to 15, redraws its five extent
    ''' buttons so only the chosen one shows the selected bitmap. For any other function number only
    ''' the extent is stored and the results recomputed. An nbutton outside 1 to 5 is stored as
    ''' given and leaves all five buttons showing unselected.
    ''' </summary>
    Sub ShowButtonExtent(ByVal nfunction As Integer, ByVal nbutton As Integer)

        ' The extent is stored first so that Calculate_VCI sees the new value when it computes vc.
        dbuttonExtent(nfunction) = nbutton

        Calculate_VCI()

        ' WRITE MATRIX
        writematrix()
        If nfunction = 8 Then
            ' Column 0 of dbutton is cleared, but the degree loops in Calculate_VCI read only
            ' columns 1 to 5, so degree and vc do not change.
            dbutton(nfunction, 0) = 0
            ' All five buttons are first reset to the unselected _0 bitmaps and then the chosen
            ' one gets its _1 bitmap, which clears any earlier selection. Image.FromFile loads
            ' from the dynamicloc folder and throws if a bitmap file is missing.
            butF8E1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butF8E2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butF8E3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butF8E4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butF8E5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            ' F8CHECK later passes these button images to checkbuttonstatus, so changing these
            ' file names changes what that validation sees.
            If nbutton = 1 Then butF8E1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butF8E2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butF8E3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butF8E4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butF8E5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        ' Functions 9 to 15 repeat the same reset-then-select pattern on their own buttons.
        If nfunction = 9 Then
            dbutton(nfunction, 0) = 0
            butF9E1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butF9E2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butF9E3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butF9E4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butF9E5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then butF9E1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butF9E2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butF9E3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butF9E4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butF9E5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        If nfunction = 10 Then
            dbutton(nfunction, 0) = 0
            bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        If nfunction = 11 Then
            dbutton(nfunction, 0) = 0
            bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        If nfunction = 12 Then
            dbutton(nfunction, 0) = 0
            bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        If nfunction = 13 Then
            dbutton(nfunction, 0) = 0
            bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        If nfunction = 14 Then
            dbutton(nfunction, 0) = 0
            bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If
        If nfunction = 15 Then
            dbutton(nfunction, 0) = 0
            bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

            If nbutton = 1 Then bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Recalculates and rewrites the matrix after the button images are updated, so this is the
        ' last state written for the click.
        Calculate_VCI() ' make the calculations
        writematrix()

    End Sub

    Private Sub troadno_MouseClick(sender As Object, e As MouseEventArgs) Handles tRoadNo.MouseClick
        ' Clicking clears the Road No placeholder and switches to black text, and the Leave
        ' handler below restores it in dark blue when the box is left empty. The placeholder
        ' string must be identical in both handlers, or the click will no longer clear it.
        If tRoadNo.Text = "Road No" Then
            tRoadNo.Text = ""
            tRoadNo.ForeColor = Color.Black
        End If
    End Sub

    Private Sub troadno_Leave(sender As Object, e As EventArgs) Handles tRoadNo.Leave
        If tRoadNo.Text = "" Then
            tRoadNo.ForeColor = Color.DarkBlue
            tRoadNo.Text = "Road No"
        End If
    End Sub

    ' QUARETRA9 E start km_leave
    Private Sub tstartkm_Leave(sender As Object, e As EventArgs) Handles tStartkm.Leave
        ' Start km uses the same placeholder pattern as Road No, with its own placeholder string.
        If tStartkm.Text = "" Then
            tStartkm.ForeColor = Color.DarkBlue
            tStartkm.Text = "Start km"
        End If
    End Sub

    Private Sub tstartkm_MouseClick(sender As Object, e As MouseEventArgs) Handles tStartkm.MouseClick
        If tStartkm.Text = "Start km" Then
            tStartkm.Text = ""
            tStartkm.ForeColor = Color.Black
        End If
    End Sub

    ' QUARETRA9 E startdesc
    Private Sub tstartdesc_MouseClick(sender As Object, e As MouseEventArgs)
        ' Start Description and End Description follow the same placeholder pattern, each with its
        ' own string.
        If tStartDesc.Text = "Start Description" Then
            tStartDesc.Text = ""
            tStartDesc.ForeColor = Color.Black
        End If
    End Sub

    ' QUARETRA9 E startdesc_leave
    Private Sub tstartdesc_Leave(sender As Object, e As EventArgs)
        If tStartDesc.Text = "" Then
            tStartDesc.ForeColor = Color.DarkBlue
            tStartDesc.Text = "Start Description"
        End If
    End Sub

    ' QUARETRA9 E end km
    Private Sub tendkm_Leave(sender As Object, e As EventArgs) Handles tEndkm.Leave
        If tEndkm.Text = "" Then
            tEndkm.ForeColor = Color.DarkBlue
            tEndkm.Text = "End km"
        End If
    End Sub

    Private Sub tendkm_MouseClick(sender As Object, e As MouseEventArgs) Handles tEndkm.MouseClick
        If tEndkm.Text = "End km" Then
            tEndkm.Text = ""
            tEndkm.ForeColor = Color.Black
        End If
    End Sub

    ' QUARETRA9 E enddesc
    Private Sub tenddesc_MouseClick(sender As Object, e As MouseEventArgs)
        If tEndDesc.Text = "End Description" Then
            tEndDesc.Text = ""
            tEndDesc.ForeColor = Color.Black
        End If
    End Sub

    ' QUARETRA9 E enddesc_leave
    Private Sub tenddesc_Leave(sender As Object, e As EventArgs)
        If tEndDesc.Text = "" Then
            tEndDesc.ForeColor = Color.DarkBlue
            tEndDesc.Text = "End Description"
        End If
    End Sub

    ' QUARETRA9 E assessor_leave
    Private Sub tassessor_Leave(sender As Object, e As EventArgs) Handles tAssessor.Leave
        ' An empty box leaves the stored assessor unchanged; a non-empty one is trimmed, stored
        ' and saved through rewriteconfig.
        If tAssessor.Text <> "" Then
            assessor = Trim(tAssessor.Text)
            rewriteconfig()
        End If
    End Sub

    Private Sub troadwidth_MouseClick(sender As Object, e As MouseEventArgs) Handles tRoadWidth.MouseClick
        ' Clicking clears the box even when it holds a real value, and Leave restores the stored
        ' roadwidth if nothing was typed.
        tRoadWidth.Text = ""
    End Sub

    Private Sub troadwidth_Leave(sender As Object, e As EventArgs) Handles tRoadWidth.Leave
        ' Typed text is stored in roadwidth as typed and saved with rewriteconfig; & "" turns the
        ' stored value back into a string for display.
        If tRoadWidth.Text = "" Then
            tRoadWidth.Text = roadwidth & ""
        Else
            roadwidth = tRoadWidth.Text
            tRoadWidth.Text = roadwidth & ""
            rewriteconfig()
        End If
    End Sub

    Private Sub tshoulderwidth_Leave(sender As Object, e As EventArgs) Handles tshoulderwidth.Leave
        ' Shoulder width follows the road width pattern: an empty box restores the stored value,
        ' and any other text is stored and saved.
        If tshoulderwidth.Text = "" Then
            tshoulderwidth.Text = shoulderwidth & ""
        Else
            shoulderwidth = tshoulderwidth.Text
            tshoulderwidth.Text = shoulderwidth & ""
            rewriteconfig()
        End If
    End Sub

    Private Sub tshoulderwidth_MouseClick(sender As Object, e As MouseEventArgs) Handles tshoulderwidth.MouseClick
        tshoulderwidth.Text = ""
    End Sub

    ''' <summary>
    ''' Validates function 8 (potholes). If the degree-0 button is selected, no extent may be
    ''' selected; otherwise at least one degree from 1 to 5 and at least one extent must be
    ''' selected. Each failure adds a message to fErrorNotComplete.ListBox1 and sets ietsfalse,
    ''' which this method only ever sets to True.
    ''' </summary>
    Sub F8CHECK()
        'check 8 POTHOLES is done
        Dim slaagf8 As Boolean = True
        ' checkbuttonstatus receives the button's Image, so the selection state comes from the
        ' bitmap assigned to the button, as ShowButtonExtent does for the extent buttons.
        If checkbuttonstatus(butF8D0.Image) = True Then

            slaagf8 = True

            ' A single selected extent is enough to fail this branch, and only one message is
            ' added however many extents are selected.
            If checkbuttonstatus(butF8E1.Image) = True Then
                slaagf8 = False
            End If
            If checkbuttonstatus(butF8E2.Image) = True Then
                slaagf8 = False
            End If
            If checkbuttonstatus(butF8E3.Image) = True Then
                slaagf8 = False
            End If
            If checkbuttonstatus(butF8E4.Image) = True Then
                slaagf8 = False
            End If
            If checkbuttonstatus(butF8E5.Image) = True Then
                slaagf8 = False
            End If

            If slaagf8 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Potholes Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If

        Else

            ' degree 0 not selected, a degree and an extent must be selected
            Dim slaagd8 As Boolean = False
            If checkbuttonstatus(butF8D1.Image) = True Then
                slaagd8 = True
            End If
            If checkbuttonstatus(butF8D2.Image) = True Then
                slaagd8 = True
            End If
            If checkbuttonstatus(butF8D3.Image) = True Then
                slaagd8 = True
            End If
            If checkbuttonstatus(butF8D4.Image) = True Then
                slaagd8 = True
            End If
            If checkbuttonstatus(butF8D5.Image) = True Then
                slaagd8 = True
            End If
            If slaagd8 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Potholes Degree -> Not Selected")
                ietsfalse = True
            End If

            ' Extent is checked separately from degree, so a missing degree and a missing extent
            ' each add their own message.
            Dim slaage8 As Boolean = False
            If checkbuttonstatus(butF8E1.Image) = True Then
                slaage8 = True
            End If
            If checkbuttonstatus(butF8E2.Image) = True Then
                slaage8 = True
            End If
            If checkbuttonstatus(butF8E3.Image) = True Then
                slaage8 = True
            End If
            If checkbuttonstatus(butF8E4.Image) = True Then
                slaage8 = True
            End If
            If checkbuttonstatus(butF8E5.Image) = True Then
                slaage8 = True
            End If

            If slaage8 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Potholes Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
        'EINDE 8 done

    End Sub

End Class
