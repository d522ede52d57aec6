Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds step n to the level of button nbutton for distress nfunction, redraws that distress's
    ''' picture buttons and recomputes the index. In the example call, distress 4 has no picture
    ''' block here, so only its stored level and the totals change.
    ''' </summary>
    Sub ShowButtonDegree(ByVal nfunction As Integer, ByVal nbutton As Integer, ByVal n As Integer) ' ex: call ShowButtonDegree(4, 0 ,1)
        ' dbutton index 0 is the "none" flag and indices 1 to 5 are the degree buttons, so its
        ' second dimension must reach 5.
        dbutton(nfunction, nbutton) = dbutton(nfunction, nbutton) + n
        ' Levels are held in 0..3. For example, level 3 with n = 1 would be 4 and is held at 3,
        ' and level 0 with n = -1 stays 0. The level also names the picture file loaded below, so
        ' every level in use needs a matching degree_k_level.bmp.
        If dbutton(nfunction, nbutton) < 0 Then dbutton(nfunction, nbutton) = 0
        ' The clamp applies to whichever slot nbutton names, slot 0 included, so a "none" press
        ' first adds n to the flag. For distresses 8 to 15 that value is replaced by 1 further
        ' down. For any other distress the flag keeps the clamped sum, so repeating the example
        ' call turns a flag of 1 into 2.
        If dbutton(nfunction, nbutton) > 3 Then dbutton(nfunction, nbutton) = 3
        ' Only positive steps recalculate here, and this runs before the pictures are redrawn and
        ' before any "none" reset below. The calls at the end of the method run for every step.
        If n > 0 Then
            ' At this point the new level is stored, but the "none" flag, the cleared degrees and
            ' the pictures are still as they were before the call. A "none" press with n = 1
            ' therefore computes once with the old degrees still set, and again at the end after
            ' they are cleared.
            Call Calculate_VCI()
            ' writematrix follows Calculate_VCI here and in the final pair, so a positive step
            ' runs the pair twice per call, while a zero or negative step runs it once.
            Call writematrix()
        End If

        ' Distresses 8 to 15 each have a block with the same steps. Any other nfunction only
        ' changes stored levels and totals, with no picture updated.
        If nfunction = 8 Then
            ' After a "none" press the flag is 1 whatever n was, because the clamped value from
            ' above is overwritten further down.
            If nbutton = 0 Then
                ' dynamicloc is joined to the file name with no separator, so it must already end
                ' with one. Image.FromFile throws FileNotFoundException if a picture is missing,
                ' and by then the level has already been stored.
                butF8D0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                ' On a reset each degree button gets its own number at level 0, degree_k_0.bmp.
                ' Only the "none" button gets the set picture degree_0_1.bmp.
                butF8D1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butF8D2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butF8D3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butF8D4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butF8D5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The extent buttons reuse the degree_k_0 pictures rather than files of their own,
                ' and this reset branch is the only place in the method that redraws them.
                butF8E1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butF8E2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butF8E3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butF8E4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butF8E5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                ' Clears the distress completely: the "none" flag is set, extent is zero and all
                ' five degrees return to 0. Earlier presses then carry no weight in the index.
                dbutton(nfunction, 0) = 1
                ' dbuttonExtent holds one value per distress, not one per button, so a single zero
                ' clears whatever extent was chosen. This matches the blank extent pictures loaded
                ' above.
                dbuttonExtent(nfunction) = 0
                ' Starting at 1 keeps the flag just written in slot 0. After this loop slot 0 is 1
                ' and slots 1 to 5 are 0 whatever their earlier levels, so degree 2 at level 3
                ' becomes 0.
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                ' Any degree press clears the "none" flag and its picture, so "none" and a degree
                ' are never both shown as set. An nbutton outside 1..5 clears the flag but redraws
                ' no degree picture.
                dbutton(nfunction, 0) = 0
                ' The unset "none" picture is reloaded on each degree press, even when the flag
                ' was already 0. A missing degree_0_0.bmp throws here after the flag has already
                ' been cleared.
                butF8D0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                ' Only the pressed button is redrawn, from degree_<button>_<level>.bmp. Format
                ' with "#0" gives the plain integer, so button 3 at level 2 loads degree_3_2.bmp.
                ' Extent pictures are left as they were.
                If nbutton = 1 Then butF8D1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                ' The file name uses the clamped level. Pressing with n = -1 at level 0 reloads
                ' degree_1_0.bmp rather than a negative name, and n = 1 at level 3 reloads
                ' degree_1_3.bmp. Other degree buttons keep their pictures and stored levels, so
                ' several degrees of one distress can be set at the same time.
                If nbutton = 2 Then butF8D2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                ' Example: button 2 at level 1 with n = 1 stores 2. The first Calculate_VCI and
                ' writematrix pass has already run by then, and this line loads degree_2_2.bmp
                ' into butF8D2.
                If nbutton = 3 Then butF8D3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then butF8D4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then butF8D5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        ' Same steps as distress 8, applied to the butF9 controls.
        If nfunction = 9 Then
            ' Each nfunction block is a separate If rather than an ElseIf. Because nfunction holds
            ' one value, at most one block runs per call, and the remaining tests fall through to
            ' the final recalculation.
            If nbutton = 0 Then
                butF9D0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                butF9D1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butF9D2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butF9D3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butF9D4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butF9D5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                butF9E1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                butF9E2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                butF9E3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                butF9E4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                butF9E5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                ' Here too the flag written earlier by the clamp is overwritten, so a "none" press
                ' with n = -1 on distress 9 still leaves the flag at 1 and the degrees cleared.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                ' The flag is cleared on any degree press, including n = -1 or n = 0. Lowering a
                ' degree that is already 0 still switches "none" off for distress 9.
                dbutton(nfunction, 0) = 0
                butF9D0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                ' Example: butF9D1 at level 0 pressed with n = 1 stores 1 and recalculates once.
                ' The method then clears the flag, loads degree_0_0.bmp into butF9D0 and
                ' degree_1_1.bmp here, and recalculates again.
                If nbutton = 1 Then butF9D1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then butF9D2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then butF9D3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then butF9D4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then butF9D5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        ' From distress 10 on, the controls are named bfNNdK for degree and bfNNeK for extent. The
        ' steps match distress 8.
        If nfunction = 10 Then
            ' Only the control name prefix differs from distress 8. File names and the dbutton and
            ' dbuttonExtent slots are built from nbutton and nfunction in the same way, so a
            ' change to the picture naming has to be made alike in all eight blocks.
            If nbutton = 0 Then
                bf10d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf10d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf10d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf10d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf10d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf10d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                ' Example for distress 10 with degree 4 at level 2 and an extent set: a "none"
                ' press with n = 1 first stores flag 1 (0 + 1) and recalculates with degree 4
                ' still at 2. It then sets flag 1, extent 0 and all degrees to 0 here, and the
                ' final pass sees the cleared state.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                ' For distress 10 the flag is cleared before any degree picture loads. After a
                ' degree press with n = 1 from level 0, flag 0 and degree_k_1.bmp are shown
                ' together.
                dbutton(nfunction, 0) = 0
                bf10d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                ' nbutton is formatted with "#0" even though this line runs only for nbutton = 1,
                ' so the name here is always degree_1_<level>.bmp. The level part is one of 0 to 3
                ' after the clamp.
                If nbutton = 1 Then bf10d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then bf10d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then bf10d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then bf10d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then bf10d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        If nfunction = 11 Then
            If nbutton = 0 Then
                bf11d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf11d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf11d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf11d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf11d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf11d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                ' These assignments come after all eleven picture loads. If any file is missing,
                ' the exception skips them, so the distress keeps its degrees and extent while
                ' some buttons already show the cleared pictures.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                ' In a degree press the "none" picture is replaced before the pressed button's
                ' picture. If degree_k_level.bmp is missing, the flag is cleared and shown
                ' cleared, the pressed button keeps its old picture, and the final recalculation
                ' does not run.
                bf11d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then bf11d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then bf11d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then bf11d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then bf11d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then bf11d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        If nfunction = 12 Then
            If nbutton = 0 Then
                bf12d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf12d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf12d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf12d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf12d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf12d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                ' degree_0_0.bmp is the unset form of the picture that a reset loads as
                ' degree_0_1.bmp. The "none" button therefore only switches between these two
                ' files.
                bf12d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then bf12d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then bf12d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then bf12d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then bf12d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                ' For distress 12, a press on button 5 at level 3 with n = 1 clamps 4 back to 3.
                ' It still recalculates once because n is positive, and it loads degree_5_3.bmp,
                ' the same picture as before.
                If nbutton = 5 Then bf12d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        If nfunction = 13 Then
            If nbutton = 0 Then
                bf13d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf13d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf13d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf13d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf13d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf13d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf13d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                ' The five If lines are independent tests rather than a Select, but nbutton
                ' matches at most one of them. So exactly one degree button is redrawn when
                ' nbutton is 1 to 5.
                If nbutton = 1 Then bf13d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then bf13d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then bf13d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then bf13d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then bf13d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If


        If nfunction = 14 Then
            If nbutton = 0 Then
                bf14d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf14d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf14d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf14d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf14d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf14d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                ' Extent is zeroed only in a reset, so a "none" press is the one path in this
                ' method that changes dbuttonExtent. Degree presses never read or write it.
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf14d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then bf14d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then bf14d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then bf14d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then bf14d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then bf14d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        If nfunction = 15 Then
            If nbutton = 0 Then
                bf15d0.Image = Image.FromFile(dynamicloc & "degree_0_1.bmp")
                bf15d1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf15d2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf15d3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf15d4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf15d5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")
                bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_0.bmp")
                bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_0.bmp")
                bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_0.bmp")
                bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_0.bmp")
                bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_0.bmp")

                ' For distress 15 with n = 0, the clamp leaves the flag unchanged and no first
                ' recalculation runs. This line still sets the flag to 1, so a zero step is enough
                ' to trigger the full reset.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For ik As Integer = 1 To 5
                    dbutton(nfunction, ik) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf15d0.Image = Image.FromFile(dynamicloc & "degree_0_0.bmp")
                ' Example: bf15d4 at level 1 pressed with n = -1 stores 0 and skips the first
                ' recalculation. The method then clears the flag and loads degree_4_0.bmp here,
                ' and the final pass computes with degree 4 at 0.
                If nbutton = 1 Then bf15d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 2 Then bf15d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 3 Then bf15d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 4 Then bf15d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                If nbutton = 5 Then bf15d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
            End If
        End If

        ' Runs for every call, including zero or negative steps and the "none" reset, so the index
        ' and matrix follow the final stored levels.
        Call Calculate_VCI()
        ' Calculate_VCI and writematrix run in the same order as the earlier pair. If a picture
        ' load threw earlier, neither runs, so after a zero or negative step the stored level has
        ' changed with no recalculation at all.
        Call writematrix()
    End Sub

End Class
