' Steps one level of one function in the shared dbutton table and repaints that function's row of
' gauge buttons to match. The entry picked by nfunction and nbutton moves by n and is held to the
' range 0 to 3. For each function id with a block below, button 0 clears the whole row, and
' buttons 1 to 5 repaint only the pressed button. That button's bitmap name carries its number and
' its new level. Calculate_VCI and writematrix then run on the updated table (and on
' dbuttonExtent, which a clear zeroes), so their output follows each click unless a bitmap load
' throws first.
Imports ArcViewShapeFileDLLNET
Imports System.Net.Sockets
Imports System.Environment
Imports System.IO.Path
Imports Microsoft.Win32
Imports Microsoft.VisualBasic

Imports AForge
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports AForge.Controls


Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one gauge click. nfunction picks the row, nbutton the button (0 clears, 1 to 5 step
    ''' a level) and n the signed step. An id with no block below still gets the clamp and the final
    ''' recalculation, but no image changes. With n = 0 the level stays as it was and the pressed
    ''' button is simply redrawn. Example: nfunction 8, nbutton 3, stored level 2, n = 1 gives level
    ''' 3 and loads degree_3_3.bmp into bcbsd3.
    ''' </summary>
    Sub ShowButtonDegree(ByVal nfunction As Integer, ByVal nbutton As Integer, ByVal n As Integer)

        ' The step is added first and the result clamped afterwards. The stored value may leave
        ' 0..3 for an instant, but it is pulled back before anything reads it.
        dbutton(nfunction, nbutton) = dbutton(nfunction, nbutton) + n
        ' Lower bound: a step of -1 from level 0 gives -1 and is reset to 0, so stepping an empty
        ' gauge down changes nothing visible.
        If dbutton(nfunction, nbutton) < 0 Then dbutton(nfunction, nbutton) = 0
        ' Upper bound: level 3 plus 1 becomes 4 and is reset to 3, and a large step such as 5 from
        ' 0 also lands on 3. Because levels stay in 0..3, the bitmap names built below only end in
        ' _0 to _3.
        If dbutton(nfunction, nbutton) > 3 Then dbutton(nfunction, nbutton) = 3
        ' Only positive steps recompute this early. This run uses the clamped value before a row
        ' block may overwrite it. The same pair runs again at the end whatever n is, so with n > 0
        ' both run twice for one click. Only the second run sees the final state of the table.
        If n > 0 Then
            ' calculate VCIs
            Calculate_VCI()
            ' write driver model input matrix
            writematrix()
        End If

        ' Normaltigkeit : Arbeitsbereitschaft
        If nfunction = 3 Then
            ' Row 3 with controls butsfd and butsfe. The row blocks are separate If statements,
            ' not ElseIf, but each tests a different id, so at most one runs. On a clear, whatever
            ' the clamp stored in dbutton(3, 0) is replaced by 1. Example: stored 1 and n = 1
            ' gives 2, the first recalculation sees 2, then the slot goes back to 1.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butsfd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                ' Each d button gets its _0 bitmap so no level stays lit after a clear. The path
                ' is plain concatenation, so dynamicloc must end with a path separator. A missing
                ' or unreadable bitmap makes Image.FromFile throw, which skips the final
                ' recalculation although the table has already changed.
                butsfd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsfd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsfd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsfd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsfd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The e row reuses the d row's bitmaps, but it is repainted only here, on a clear.
                ' The highlight branch never touches it.
                butsfe1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsfe2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsfe3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsfe4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsfe5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' dbuttonExtent is zeroed only on a clear. Nothing in this sub raises it, so
                ' Calculate_VCI sees 0 for this row until other code sets it.
                dbuttonExtent(nfunction) = 0
                ' The five level slots are zeroed so the table matches the blank images. Slot 0
                ' keeps the 1 set just above, which marks the row as cleared.
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' Pressing any of buttons 1 to 5 leaves the cleared state. Slot 0 drops to 0 and
                ' the clear button switches to its _0 bitmap, the counterpart of the _1 bitmap
                ' loaded on a clear.
                butsfd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Only the pressed button is repainted, from its freshly clamped level.
                    ' Example: dbutton(3, 1) at 0 with n = 1 becomes 1, giving dynamicloc &
                    ' "degree_1_1.bmp". Format with "#0" writes at least one digit and no leading
                    ' zero, so level 0 still yields the digit 0.
                    butsfd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' Button 2 of row 3. Example: level 3 with n = 1 stays 3 after the clamp, so
                ' degree_2_3.bmp is loaded again and the picture does not change.
                If nbutton = 2 Then
                    butsfd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsfd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' Button 4 of row 3. Example: level 1 with n = -1 becomes 0 and loads
                ' degree_4_0.bmp, the same blank used on a clear, while slot 0 stays 0.
                If nbutton = 4 Then
                    butsfd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butsfd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Sicherheit : Intelligente Funktionen
        If nfunction = 31 Then
            ' Row 31 with controls butspd and butspe. The id does not follow its neighbours'
            ' numbering, so dbutton and dbuttonExtent need room for index 31 in their first
            ' dimension.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butspd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                butspd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butspd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butspd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butspd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butspd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The butspe buttons are reset together with the d row and receive the same
                ' per-button _0 bitmaps.
                butspe1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butspe2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butspe3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butspe4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butspe5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' Zeroing the extent for row 31 keeps it consistent with the zeroed level slots
                ' that Calculate_VCI reads next.
                dbuttonExtent(nfunction) = 0
                ' Only slots 1 to 5 are cleared, so the clear state of row 31 is slot 0 = 1 and
                ' every level slot at 0.
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' Any level button of row 31 turns the clear marker off in both the table and the
                ' image.
                butspd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Example: dbutton(31, 1) at 2 with n = -1 becomes 1, so butspd1 loads
                    ' degree_1_1.bmp.
                    butspd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    butspd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: dbutton(31, 3) at 0 with n = 2 becomes 2, so butspd3 loads
                    ' degree_3_2.bmp.
                    butspd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butspd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butspd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Sicherheit : Spurwechsel
        If nfunction = 4 Then
            ' Row 4 with controls butscd and butsce. A clear ignores n for the final state,
            ' because the table is rewritten below.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butscd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                ' Level buttons 1 to 5 all return to their unlit _0 bitmaps, matching the zeroed
                ' slots.
                butscd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butscd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butscd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butscd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butscd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The e row of row 4 is blanked here only. Its images remain until the next clear
                ' of this row.
                butsce1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsce2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsce3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsce4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsce5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 4 returns to 0 on each clear.
                dbuttonExtent(nfunction) = 0
                ' Zeroes slots 1 to 5 of row 4. A later step then starts from 0, so n = 1 on
                ' button 2 gives level 1.
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' Any level button of row 4 un-selects the clear button in both table and image.
                butscd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butscd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(4, 2) at 1 with n = 1 becomes 2, giving degree_2_2.bmp on
                    ' butscd2.
                    butscd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butscd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butscd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(4, 5) at 3 with n = -3 becomes 0, giving degree_5_0.bmp on
                    ' butscd5.
                    butscd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Sicherheit : automatisches Rueckstellen
        If nfunction = 5 Then
            ' Row 5 with controls butsald and butsale, handled exactly like the rows above.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butsald0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                butsald1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsald2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsald3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsald4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsald5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The butsale buttons are reset alongside butsald and are not touched again by
                ' this sub.
                butsale1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsale2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsale3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsale4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsale5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 5 is zeroed so the recalculation after a clear starts from an
                ' empty row.
                dbuttonExtent(nfunction) = 0
                ' Clears slots 1 to 5 of row 5 to match the blank bitmaps loaded above.
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' Slot 0 goes to 0 whenever any of buttons 1 to 5 is pressed, even if the clamp
                ' left the level unchanged.
                butsald0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsald1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(5, 2) at 2 with n = 1 becomes 3, giving degree_2_3.bmp on
                    ' butsald2.
                    butsald2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsald3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    ' Example: dbutton(5, 4) at 0 with n = -1 stays 0 after the clamp, giving
                    ' degree_4_0.bmp on butsald4.
                    butsald4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butsald5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Verkehrsgerechtigkeit : Einstellung des Verkehrsflusses
        If nfunction = 6 Then
            ' Row 6 with controls butsbcd and butsbce.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butsbcd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                ' Blanks the level buttons of row 6. Each name pairs the button's own number with
                ' level 0.
                butsbcd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbcd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbcd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbcd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbcd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                butsbce1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbce2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbce3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbce4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbce5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 6 is reset only here.
                dbuttonExtent(nfunction) = 0
                ' Zeroes slots 1 to 5 of row 6, leaving slot 0 at 1.
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' The clear button of row 6 leaves its selected look once any level button is
                ' stepped.
                butsbcd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsbcd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(6, 2) at 0 with n = 3 becomes 3, giving degree_2_3.bmp on
                    ' butsbcd2.
                    butsbcd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsbcd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butsbcd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(6, 5) at 1 with n = 1 becomes 2, giving degree_5_2.bmp on
                    ' butsbcd5.
                    butsbcd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Verkehrsgerechtigkeit : Einstellung der Bewegung der Fahrzeugschlange
        If nfunction = 7 Then
            ' Row 7 with controls butsbfd and butsbfe. Its clear works like the others: the images
            ' are reset first, then the table.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butsbfd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                ' Blanks the level buttons of row 7 before the table is reset, so a failing load
                ' leaves the table in its clamped state.
                butsbfd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbfd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbfd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbfd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbfd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                butsbfe1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbfe2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbfe3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbfe4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbfe5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 7 is zeroed on a clear.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' A level press on row 7 shows the clear button unselected.
                butsbfd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsbfd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(7, 2) at 3 with n = -2 becomes 1, giving degree_2_1.bmp on
                    ' butsbfd2.
                    butsbfd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsbfd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butsbfd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(7, 5) at 2 with n = 2 becomes 4 and is clamped to 3, giving
                    ' degree_5_3.bmp on butsbfd5.
                    butsbfd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Verkehrsgerechtigkeit : Deaktivierung des Staumodus
        If nfunction = 71 Then
            ' Row 71 with controls butsdsd and butsdse. This is the highest id tested, so both
            ' tables need room for index 71.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                butsdsd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                butsdsd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsdsd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsdsd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsdsd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsdsd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                butsdse1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butsdse2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butsdse3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butsdse4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butsdse5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 71 is zeroed together with its level slots.
                dbuttonExtent(nfunction) = 0
                ' Zeroes slots 1 to 5 of row 71.
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' A level press on row 71 clears the selected look of its clear button.
                butsdsd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsdsd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(71, 2) at 1 with n = -1 becomes 0, giving degree_2_0.bmp on
                    ' butsdsd2.
                    butsdsd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsdsd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butsdsd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(71, 5) at 0 with n = 1 becomes 1, giving degree_5_1.bmp on
                    ' butsdsd5.
                    butsdsd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit : Kreuzungen Warnbeitrag des Systems
        If nfunction = 8 Then
            ' Row 8 with controls bcbsd and bcbse. From here on the control prefixes no longer
            ' follow the butX pattern, so each block names its own controls.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bcbsd0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bcbsd1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bcbsd2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bcbsd3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bcbsd4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bcbsd5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bcbse buttons are reset with the d row and are otherwise left alone.
                bcbse1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bcbse2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bcbse3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bcbse4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bcbse5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 8 is reset on a clear.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' Stepping a level button on row 8 sets its clear button to the unselected bitmap.
                bcbsd0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bcbsd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bcbsd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: dbutton(8, 3) at 1 with n = 1 becomes 2, giving degree_3_2.bmp on
                    ' bcbsd3.
                    bcbsd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bcbsd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(8, 5) at 3 with n = 1 stays 3, giving degree_5_3.bmp on
                    ' bcbsd5.
                    bcbsd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit : Fussgaengeruebergaenge Warnbeitrag des Systems
        If nfunction = 9 Then
            ' Row 9 with controls bcld and bcle.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bcld0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bcld1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bcld2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bcld3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bcld4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bcld5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bcle row shares the d row's bitmap names on a clear.
                bcle1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bcle2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bcle3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bcle4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bcle5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 9 is zeroed here only.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' Any level press on row 9 unselects its clear button.
                bcld0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Example: dbutton(9, 1) at 0 with n = 2 becomes 2, giving degree_1_2.bmp on
                    ' bcld1.
                    bcld1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bcld2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bcld3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bcld4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(9, 5) at 2 with n = -5 becomes -3 and is clamped to 0,
                    ' giving degree_5_0.bmp on bcld5.
                    bcld5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' Benutzerfreundlichkeit : (C12) End of overtaking - LCO
        If nfunction = 10 Then
            ' Row 10 with controls bf10d and bf10e. The numeric part of these control names equals
            ' the function id.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf10d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf10d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf10d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf10d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf10d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf10d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf10e buttons are blanked on a clear only.
                bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 10 goes to 0 on a clear.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' The clear button of row 10 switches to its unselected bitmap on any level press.
                bf10d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf10d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf10d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: dbutton(10, 3) at 2 with n = 1 becomes 3, giving degree_3_3.bmp on
                    ' bf10d3.
                    bf10d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf10d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(10, 5) at 1 with n = -1 becomes 0, giving degree_5_0.bmp on
                    ' bf10d5.
                    bf10d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit : (C13) Duration of overtaking - LCO
        If nfunction = 11 Then
            ' Row 11 with controls bf11d and bf11e.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf11d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf11d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf11d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf11d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf11d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf11d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' Blanks the bf11e buttons together with the d row.
                bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 11 is reset here.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' A level press on row 11 marks the row as no longer cleared.
                bf11d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Example: dbutton(11, 1) at 3 with n = -1 becomes 2, giving degree_1_2.bmp on
                    ' bf11d1.
                    bf11d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf11d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf11d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf11d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(11, 5) at 0 with n = 1 becomes 1, giving degree_5_1.bmp on
                    ' bf11d5.
                    bf11d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit: (C14) Duration of braking - LCO
        If nfunction = 12 Then
            ' Row 12 with controls bf12d and bf12e.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf12d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf12d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf12d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf12d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf12d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf12d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf12e buttons get their _0 bitmaps on a clear.
                bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 12 is zeroed with its level slots.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' The clear button of row 12 is unselected on any level press.
                bf12d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf12d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(12, 2) at 0 with n = 1 becomes 1, giving degree_2_1.bmp on
                    ' bf12d2.
                    bf12d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf12d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf12d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(12, 5) at 3 with n = -1 becomes 2, giving degree_5_2.bmp on
                    ' bf12d5.
                    bf12d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit : (C15) End of braking - LCO
        If nfunction = 13 Then
            ' Row 13 with controls bf13d and bf13e.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf13d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf13d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf13d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf13d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf13d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf13d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf13e buttons are blanked only on a clear.
                bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 13 is reset to 0.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' The clear button of row 13 is unselected on any level press.
                bf13d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' This call continues onto the next line after the comma and builds the same
                    ' degree_1_<level>.bmp name as the other rows. Example: level 1 with n = 1
                    ' gives degree_1_2.bmp on bf13d1.
                    bf13d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction,
                     nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf13d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf13d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    ' Example: dbutton(13, 4) at 2 with n = 2 becomes 4 and is clamped to 3,
                    ' giving degree_4_3.bmp on bf13d4.
                    bf13d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf13d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit: (C16) Vehicle start at traffic lights with os without other vehicles in front - LCO
        If nfunction = 14 Then
            ' Row 14 with controls bf14d and bf14e.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf14d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf14d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf14d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf14d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf14d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf14d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf14e buttons receive their _0 bitmaps on a clear.
                bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 14 is zeroed here.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' A level press on row 14 unselects its clear button.
                bf14d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf14d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(14, 2) at 2 with n = -1 becomes 1, giving degree_2_1.bmp on
                    ' bf14d2.
                    bf14d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf14d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf14d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(14, 5) at 0 with n = 3 becomes 3, giving degree_5_3.bmp on
                    ' bf14d5.
                    bf14d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit: (C17) Vehicle at the end of the queue when slow traffic - LCO
        If nfunction = 15 Then
            ' Row 15 with controls bf15d and bf15e.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf15d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf15d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf15d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf15d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf15d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf15d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' Blanks the bf15e buttons along with the d row.
                bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 15 is reset to 0.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' The clear button of row 15 shows unselected once a level is stepped.
                bf15d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf15d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: dbutton(15, 2) at 1 with n = 2 becomes 3, giving degree_2_3.bmp on
                    ' bf15d2.
                    bf15d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf15d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    ' Example: dbutton(15, 4) at 0 with n = 0 stays 0, so degree_4_0.bmp is simply
                    ' reloaded on bf15d4.
                    bf15d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf15d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit: (12) Slow vehicle situations
        If nfunction = 16 Then
            ' Row 16 with controls bf16d and bf16e.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf16d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf16d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf16d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf16d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf16d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf16d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf16e buttons are blanked on a clear.
                bf16e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf16e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf16e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf16e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf16e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 16 is zeroed with its level slots.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' A level press on row 16 unselects its clear button.
                bf16d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf16d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf16d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: dbutton(16, 3) at 3 with n = -3 becomes 0, giving degree_3_0.bmp on
                    ' bf16d3.
                    bf16d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf16d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(16, 5) at 1 with n = 1 becomes 2, giving degree_5_2.bmp on
                    ' bf16d5.
                    bf16d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        ' Benutzerfreundlichkeit: (13) Slow vehicle escape from fast lane
        If nfunction = 17 Then
            ' Row 17 with controls bf17d and bf17e, the last block before the final recalculation.
            If nbutton = 0 Then
                ' tip on the gauge: on->be off
                bf17d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf17d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf17d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf17d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf17d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf17d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf17e buttons get their _0 bitmaps on a clear.
                bf17e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf17e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf17e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf17e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf17e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' initialize
                dbutton(nfunction, 0) = 1
                ' The extent of row 17 is zeroed here.
                dbuttonExtent(nfunction) = 0
                For i = 1 To 5
                    dbutton(nfunction, i) = 0
                Next
            Else
                ' highlight
                dbutton(nfunction, 0) = 0
                ' The clear button of row 17 is unselected on any level press.
                bf17d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Example: dbutton(17, 1) at 0 with n = 1 becomes 1, giving degree_1_1.bmp on
                    ' bf17d1.
                    bf17d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf17d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf17d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf17d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: dbutton(17, 5) at 2 with n = 1 becomes 3, giving degree_5_3.bmp on
                    ' bf17d5. After this the sub always recalculates and rewrites from the final
                    ' table, whatever branch ran.
                    bf17d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' calculate VCIs
        Calculate_VCI()
        ' write driver model input matrix
        writematrix()

    End Sub
End Class
