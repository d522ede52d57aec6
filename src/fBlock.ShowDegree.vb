Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies a signed step n to one degree button of distress group nfunction, keeps the stored
    ''' degree within 0 to 3, reloads the affected button images, then recalculates the index and
    ''' matrix. Button 0 works as a reset: it clears degrees 1 to 5 of the group instead of holding
    ''' a degree of its own. dbutton must accept first indexes up to 53 and second indexes 0 to 5,
    ''' because the reset loops write index 5 and the highest group handled is 53.
    ''' </summary>
    Sub ShowButtonDegree(ByVal nfunction As Integer, ByVal nbutton As Integer, ByVal n As Integer)
        ' n is a signed step, so any size is accepted, and the clamp below bounds the result.
        ' Example: a stored 2 with n = +1 becomes 3, and a stored 0 with n = -1 becomes -1 before
        ' the clamp. When nbutton is 0 this sum is later overwritten, because the reset branches
        ' force slot 0 to 1.
        dbutton(nfunction, nbutton) = dbutton(nfunction, nbutton) + n
        ' The floor keeps a decrease on an unset button at 0, so the image name built later never
        ' carries a negative state.
        If dbutton(nfunction, nbutton) < 0 Then
            ' Example: a stored 1 with n = -3 sums to -2 and is raised to 0 here. Any decrease
            ' larger than the stored degree therefore ends at 0 rather than going below it,
            ' however large the step.
            dbutton(nfunction, nbutton) = 0
        End If
        ' The ceiling of 3 matches the highest degree image loaded per button (degree_k_0 to
        ' degree_k_3). Example: a stored 3 with n = +1 becomes 4, then 3, so further taps leave it
        ' at the top image.
        If dbutton(nfunction, nbutton) > 3 Then
            ' Example: a stored 0 with n = +7 sums to 7 and is lowered to 3 here. After both
            ' checks the stored degree lies in 0 to 3 whatever the size of n, and the image names
            ' and Format calls further down rely on that range.
            dbutton(nfunction, nbutton) = 3
        End If
        ' Only a positive step recalculates here, before any image is reloaded. The unconditional
        ' recalculation at the end of the sub then runs again on the same values, so both paths
        ' end with the index matching the array.
        If n > 0 Then
            ' This early call sees the clamped value but not yet any reset. Example:
            ' ShowButtonDegree(3, 0, 1) with slot 0 at 0 steps it to 1. This calculation then runs
            ' while degrees 1 to 5 still hold their old values, because they are cleared only
            ' later in the group block.
            Calculate_VCI()
            ' writematrix follows Calculate_VCI in the same order as at the end of the sub. If one
            ' of the image loads below throws, the matrix written here is the last one this call
            ' leaves behind. For a step of zero or less, no matrix is written before the group
            ' block.
            writematrix()
        End If
        ' Loop counter shared by every reset branch. Each loop covers only slots 1 to 5, because
        ' slot 0 is set separately to the selected flag.
        Dim d As Integer
        ' Each group block below has the same shape. With button 0 it marks button 0 selected,
        ' shows degree buttons 1 to 5 and extent buttons 1 to 5 at state 0, sets slot 0 to 1,
        ' clears the extent and zeroes degrees 1 to 5. With any other button it deselects button 0
        ' and reloads only the tapped button's image. A new group needs all of these parts, or the
        ' screen and the array drift apart. Function numbers without a block here only change
        ' dbutton and recalculate, and no image is touched.
        If nfunction = 3 Then
            ' Any nonzero nbutton takes the Else path. A value above 5 that dbutton accepts would
            ' clear slot 0 and redraw button 0, but it matches none of the five per-button tests,
            ' so no degree image would change.
            If nbutton = 0 Then
                ' Image files are named degree_<button>_<state>. For button 0 the state is 1 when
                ' selected and 0 otherwise. dynamicloc is joined without a separator, so it must
                ' already end with one. Bitmap.FromFile throws when a file is missing. In that
                ' case dbutton has already changed, and the recalculation at the end is skipped.
                butsfd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                ' Buttons 1 to 5 get their state-0 images one after another. If one load throws,
                ' the buttons before it already show state 0 and those after it keep their old
                ' images, while the arrays have not yet been cleared, because the array writes
                ' come after all eleven loads.
                butsfd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsfd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsfd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsfd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsfd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The extent buttons (the e set) are reset only by button 0. A tap on a degree
                ' button leaves their images and dbuttonExtent unchanged.
                butsfe1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                ' The extent row uses the same degree_k_0 files as the degree row, so editing one
                ' of those bitmaps changes both rows. Image.FromFile keeps each file locked while
                ' its image is alive, so these files cannot be replaced on disk while the form
                ' shows them.
                butsfe2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsfe3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsfe4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsfe5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                ' Slot 0 holds a selected flag rather than a degree, and the degree_0_1 image
                ' above shows the same state. This overrides the stepped and clamped value from
                ' the top of the sub.
                dbutton(nfunction, 0) = 1
                ' Clearing the extent together with the degrees means the recalculation sees no
                ' extent left over for a group whose degrees are all zero.
                dbuttonExtent(nfunction) = 0
                ' Degrees 1 to 5 are zeroed so that the arrays match the state-0 images just
                ' loaded. Without this, the index would still count degrees that the screen no
                ' longer shows.
                For d = 1 To 5
                    ' Only row nfunction is written. Resetting one group never changes another
                    ' group's degrees, and it leaves this group's slot 0 at the 1 set just above.
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' Any degree tap cancels the button 0 selection, so a group never holds both the
                ' reset flag and a degree at once.
                dbutton(nfunction, 0) = 0
                ' Button 0 is redrawn as deselected on every degree tap, even when it was already
                ' deselected.
                butsfd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                ' Only the tapped button is redrawn. The other degree buttons keep their images,
                ' because their stored degrees did not change.
                If nbutton = 1 Then
                    ' The name is built from the button number and its clamped degree. Example:
                    ' button 1 stepped from 1 to 2 loads degree_1_2.bmp. Format "#0" always gives
                    ' at least one digit, so degree 0 yields degree_1_0.bmp, the same file the
                    ' reset branch loads.
                    butsfd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' These tests are separate If statements, not ElseIf, but nbutton holds a single
                ' value, so at most one of them matches. Button 0 never reaches them because of
                ' the enclosing Else.
                If nbutton = 2 Then
                    ' Example: ShowButtonDegree(3, 2, -1) with a stored 0 sums to -1 and is raised
                    ' to 0. It skips the early recalculation because n is not positive, then loads
                    ' degree_2_0.bmp here. Only the final recalculation runs for this tap.
                    butsfd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: button 3 at a stored 3 tapped with n = +1 stays at 3, yet the early
                    ' recalculation still runs, because the test is on the sign of n and not on
                    ' whether the value changed. degree_3_3.bmp is then loaded again with no
                    ' visible change.
                    butsfd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    ' The button part of the name comes from Format(nbutton), not from a literal,
                    ' so this test and the control it assigns must name the same button. Here both
                    ' use 4, which gives degree_4_0 to degree_4_3.
                    butsfd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: button 5 at 1 with n = +2 sums to 3, passes both checks, and loads
                    ' degree_5_3.bmp. The state 2 image is skipped in a single call.
                    butsfd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Same layout as function 3, using the butscd degree buttons and the butsce extent
        ' buttons.
        If nfunction = 4 Then
            ' Example reset: ShowButtonDegree(4, 0, -1) with slot 0 at 0 sums to -1, is raised to
            ' 0, skips the early recalculation and lands here. Slot 0 still ends at 1, because
            ' this branch tests only nbutton and never the sign of n.
            If nbutton = 0 Then
                ' Button 0 shows the selected state before any array write. Within this call the
                ' screen changes first and the arrays follow after the remaining ten loads.
                butscd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                butscd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butscd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butscd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butscd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butscd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                butsce1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsce2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsce3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsce4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsce5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                ' dbuttonExtent is indexed by the group number alone, so a reset clears one extent
                ' value for the group, while the loop below clears five degree slots.
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    ' After this loop the row for group 4 reads 1, 0, 0, 0, 0, 0 for slots 0 to 5.
                    ' This is the state the final recalculation sees.
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' Example: ShowButtonDegree(4, 3, 0) leaves the degree unchanged and runs no early
                ' recalculation, but still clears slot 0 here. Even a zero step on a degree button
                ' cancels the reset flag.
                dbutton(nfunction, 0) = 0
                butscd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Example: button 1 of group 4 stepped from 0 by +1 gives 1. The early
                    ' recalculation has already counted it by the time degree_1_1.bmp is loaded
                    ' into butscd1.
                    butscd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    butscd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butscd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butscd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butscd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Same layout as function 3, using the butsald and butsale buttons.
        If nfunction = 5 Then
            ' After this branch, group 5 reads flag 1, degrees 1 to 5 at 0 and extent 0, which
            ' matches the eleven state images loaded here.
            If nbutton = 0 Then
                butsald0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                butsald1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsald2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsald3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsald4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsald5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                ' All five extent images are reloaded whatever they showed before, because nothing
                ' in this branch reads the old extent before clearing it.
                butsale1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsale2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsale3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsale4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsale5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                ' The bounds are 1 to 5 because group 5 has one degree button per slot from 1 to
                ' 5. Slot 0 keeps the 1 written just above.
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' Slot 0 ends at 0 on every degree tap of group 5, whatever an earlier reset left
                ' there. Its value depends only on whether the latest call targeted button 0.
                dbutton(nfunction, 0) = 0
                butsald0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsald1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: group 5 button 2 at 2 with n = -1 gives 1, and degree_2_1.bmp
                    ' replaces the butsald2 image. The early recalculation is skipped for this
                    ' negative step.
                    butsald2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsald3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butsald4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butsald5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Same layout as function 3, using the butsbcd and butsbce buttons.
        If nfunction = 6 Then
            ' Example: ShowButtonDegree(6, 0, 1) when slot 0 already holds 1 sums to 2, which
            ' passes the ceiling. The early recalculation then runs with slot 0 at 2, and this
            ' branch sets it back to 1 before the final recalculation.
            If nbutton = 0 Then
                butsbcd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                butsbcd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbcd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbcd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbcd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbcd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                ' This sub only ever loads state-0 images into the butsbce buttons. It has no path
                ' that shows a raised extent for them.
                butsbce1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbce2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbce3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbce4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbce5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                ' In group 6 this is the only write to dbuttonExtent, and it happens only on a
                ' reset, never on a degree tap.
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' The flag is cleared before button 0's image is reloaded. If that load throws,
                ' the array already shows the flag as cleared while the screen still shows button
                ' 0 in its old state.
                dbutton(nfunction, 0) = 0
                butsbcd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsbcd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: button 2 of group 6 at 1 with n = +1 becomes 2, the early
                    ' recalculation runs, and degree_2_2.bmp is then loaded into butsbcd2.
                    butsbcd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    butsbcd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butsbcd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butsbcd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Same layout as function 3, using the butsbfd and butsbfe buttons.
        If nfunction = 7 Then
            ' Group 7 takes the same reset path with the butsbfd degree buttons. The reset does
            ' not check how many degrees were set, so a group whose degrees are all 0 is redrawn
            ' the same way.
            If nbutton = 0 Then
                butsbfd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                butsbfd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbfd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbfd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbfd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbfd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                butsbfe1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                butsbfe2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                butsbfe3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                butsbfe4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                butsbfe5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' On a degree tap, slot 0 is the only array write in the block. The tapped slot
                ' was already stepped and clamped at the top of the sub.
                dbutton(nfunction, 0) = 0
                butsbfd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    butsbfd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    butsbfd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: group 7 button 3 stepped from 2 by -2 gives 0 and loads
                    ' degree_3_0.bmp, the same image a reset shows for that button.
                    butsbfd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    butsbfd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    butsbfd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Same layout as function 3, using the bcbsd and bcbse buttons.
        If nfunction = 8 Then
            ' In group 8, bcbsd is the degree row and bcbse is the extent row. The reset reloads
            ' both rows but clears only the one dbuttonExtent entry for the group.
            If nbutton = 0 Then
                bcbsd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bcbsd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bcbsd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bcbsd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bcbsd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bcbsd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bcbse1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bcbse2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bcbse3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bcbse4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bcbse5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                ' The flag is written after the eleven loads, so it is set only when every image
                ' in this branch loaded without an exception.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bcbsd0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bcbsd1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bcbsd2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: button 3 of group 8 at 0 with n = +3 reaches 3 in one step and
                    ' loads degree_3_3.bmp.
                    bcbsd3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bcbsd4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bcbsd5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Same layout as function 3, using the bcld and bcle buttons.
        If nfunction = 9 Then
            ' Group 9 uses bcld for degrees and bcle for extent. Example: a reset when degrees 2
            ' and 4 hold 3 and 1 zeroes both, and the final recalculation no longer counts them.
            If nbutton = 0 Then
                bcld0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bcld1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bcld2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bcld3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bcld4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bcld5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bcle1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bcle2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bcle3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bcle4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bcle5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                ' The extent is cleared before the degree loop, but both writes finish before the
                ' final recalculation with no call in between, so their order does not change the
                ' index.
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bcld0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bcld1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bcld2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bcld3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    ' Example: group 9 button 4 at 1 with n = -5 sums to -4, is floored to 0, and
                    ' loads degree_4_0.bmp into bcld4.
                    bcld4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bcld5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' From here on, button names carry the function number (bf10d, bf10e and so on). A new
        ' group following this naming must still add its own block, because nothing is looked up
        ' by name.
        If nfunction = 10 Then
            ' Example: ShowButtonDegree(10, 0, 0) leaves slot 0 unchanged through the top steps
            ' and skips the early recalculation. It is still a full reset here, because the branch
            ' is chosen by nbutton alone.
            If nbutton = 0 Then
                bf10d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf10d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf10d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf10d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf10d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf10d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                ' The bf10e extent row is reset together with the degree row, as in groups 3 to 9,
                ' which also have extent buttons.
                bf10e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf10e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf10e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf10e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf10e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' On this path only slot 0 of row 10 is written. The untapped buttons keep their
                ' stored degrees, which is why their images are left as they are.
                dbutton(nfunction, 0) = 0
                bf10d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf10d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: group 10 button 2 at 3 with n = -1 gives 2 and loads degree_2_2.bmp
                    ' into bf10d2.
                    bf10d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf10d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf10d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf10d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same layout as function 10, using the bf11 buttons.
        If nfunction = 11 Then
            ' Group 11 differs from group 10 only in its control names, so its writes to row 11
            ' have the same shape.
            If nbutton = 0 Then
                bf11d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf11d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf11d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf11d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf11d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf11d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf11e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf11e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf11e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf11e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf11e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                ' Example: after a reset of group 11, dbuttonExtent(11) is 0 whatever it held
                ' before, and dbutton(11, 0) is 1.
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf11d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf11d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: group 11 button 2 at 0 with n = +1 gives 1. The early recalculation
                    ' counts it before degree_2_1.bmp is shown.
                    bf11d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf11d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf11d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf11d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same layout as function 10, using the bf12 buttons.
        If nfunction = 12 Then
            ' A reset of group 12 makes the same eleven loads, then writes flag 1, extent 0 and
            ' cleared degrees on row 12.
            If nbutton = 0 Then
                bf12d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf12d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf12d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf12d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf12d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf12d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf12e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf12e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf12e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf12e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf12e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' Any tap on bf12d1 to bf12d5 leaves dbutton(12, 0) at 0. Only another call with
                ' button 0 for this group sets the flag again.
                dbutton(nfunction, 0) = 0
                bf12d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf12d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf12d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf12d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    ' Example: group 12 button 4 at 2 with n = +5 sums to 7, is capped at 3, and
                    ' loads degree_4_3.bmp.
                    bf12d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf12d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same layout as function 10, using the bf13 buttons.
        If nfunction = 13 Then
            ' Example: two resets of group 13 in a row leave the same state as one, because every
            ' value written in this branch is a constant and the stepped slot 0 is overwritten.
            If nbutton = 0 Then
                bf13d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf13d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf13d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf13d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf13d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf13d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf13e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf13e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf13e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf13e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf13e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf13d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf13d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf13d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf13d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf13d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' Example: group 13 button 5 at 3 with n = -3 gives 0 and loads degree_5_0.bmp.
                ' The early recalculation is skipped because n is negative.
                If nbutton = 5 Then
                    bf13d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If


        ' Same layout as function 10, using the bf14 buttons.
        If nfunction = 14 Then
            ' Group 14 uses bf14d and bf14e. As in the other groups with extent buttons, a failed
            ' load here leaves row 14 partly redrawn, with its array holding only the stepped
            ' value from the top of the sub.
            If nbutton = 0 Then
                bf14d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf14d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf14d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf14d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf14d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf14d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf14e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf14e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf14e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf14e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf14e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf14d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf14d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: group 14 button 2 at 1 with n = +1 gives 2, and degree_2_2.bmp goes
                    ' to bf14d2.
                    bf14d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf14d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf14d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf14d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same layout as function 10, using the bf15 buttons.
        If nfunction = 15 Then
            ' Group 15 resets with bf15d and bf15e. Afterwards dbutton(15, 0) is 1, dbutton(15, 1
            ' to 5) are 0 and dbuttonExtent(15) is 0.
            If nbutton = 0 Then
                bf15d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf15d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf15d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf15d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf15d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf15d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf15e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf15e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf15e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf15e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf15e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' As in every degree tap, clearing the flag and redrawing bf15d0 happen even when
                ' button 0 was already deselected.
                dbutton(nfunction, 0) = 0
                bf15d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf15d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf15d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: group 15 button 3 at 1 with n = +1 gives 2 and loads degree_3_2.bmp
                    ' into bf15d3.
                    bf15d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf15d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf15d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same layout as function 10, using the bf16 buttons.
        If nfunction = 16 Then
            ' Group 16 reset: the bf16d row returns to button 0 selected and buttons 1 to 5 at
            ' state 0, and the bf16e row returns to state 0.
            If nbutton = 0 Then
                bf16d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf16d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf16d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf16d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf16d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf16d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf16e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf16e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf16e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf16e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf16e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' After this write, row 16 cannot hold the reset flag together with the degree
                ' just stepped, matching the deselected image loaded next.
                dbutton(nfunction, 0) = 0
                bf16d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf16d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf16d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: group 16 button 3 at 2 with n = +1 gives 3 and loads
                    ' degree_3_3.bmp, the top image for that button.
                    bf16d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf16d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf16d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If


        ' Same layout as function 10, using the bf17 buttons.
        If nfunction = 17 Then
            ' Group 17 is the last group with an extent row. A reset here writes dbuttonExtent(17)
            ' and row 17 of dbutton only.
            If nbutton = 0 Then
                bf17d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf17d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf17d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf17d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf17d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf17d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
                bf17e1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf17e2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf17e3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf17e4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf17e5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' Example: a tap on bf17d4 right after a reset of group 17 turns slot 0 from 1
                ' back to 0 and shows bf17d0 deselected.
                dbutton(nfunction, 0) = 0
                bf17d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf17d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf17d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' Example: group 17 button 3 at 1 with n = -1 gives 0 and loads degree_3_0.bmp
                    ' into bf17d3.
                    bf17d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf17d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf17d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If


        ' Groups 50 to 53 have degree buttons only. Their reset reloads six images instead of
        ' eleven and leaves dbuttonExtent unchanged.
        If nfunction = 50 Then
            ' Only six buttons, bf50d0 to bf50d5, belong to this group here, so the reset touches
            ' six images and six array slots.
            If nbutton = 0 Then
                bf50d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf50d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf50d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf50d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf50d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf50d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                ' Slot 0 still acts as the selected flag here, as in the groups that have extent
                ' buttons, so the two kinds of group are read the same way for slot 0.
                dbutton(nfunction, 0) = 1

                ' Only degrees 1 to 5 are cleared. Any extent value stored for this group survives
                ' a reset.
                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' As in the other groups, a degree tap clears the reset flag, and only the tapped
                ' button's image is refreshed.
                dbutton(nfunction, 0) = 0
                ' Button 0 of a degree-only group uses the same degree_0_1 and degree_0_0 files as
                ' the groups with extent buttons for its selected and deselected states.
                bf50d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    ' Example: group 50 button 1 at 0 with n = +2 gives 2 and loads degree_1_2.bmp
                    ' into bf50d1.
                    bf50d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf50d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf50d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf50d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf50d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same degree-only layout as function 50, using the bf51 buttons. dbuttonExtent is not
        ' touched.
        If nfunction = 51 Then
            ' Group 51 reset: six loads, then flag 1 and degrees 1 to 5 at 0 on row 51. No extent
            ' value is read or written.
            If nbutton = 0 Then
                bf51d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf51d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf51d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf51d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf51d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf51d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                ' The flag is written after all six loads, so a failed load leaves dbutton(51, 0)
                ' at its stepped and clamped value from the top of the sub.
                dbutton(nfunction, 0) = 1

                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' On a degree tap in group 51, slot 0 returns to 0 and bf51d0 shows the deselected
                ' image, exactly as in group 50.
                dbutton(nfunction, 0) = 0
                bf51d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf51d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf51d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf51d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf51d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: group 51 button 5 at 3 with n = +1 stays at 3 after the cap, and
                    ' degree_5_3.bmp is loaded again.
                    bf51d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same degree-only layout as function 50, using the bf52 buttons.
        If nfunction = 52 Then
            ' Group 52 resets only its bf52d row and row 52 of dbutton.
            If nbutton = 0 Then
                bf52d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf52d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf52d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf52d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf52d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf52d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1

                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' Example: a tap on bf52d2 after a reset of group 52 sets slot 0 from 1 to 0
                ' before the tapped image is redrawn.
                dbutton(nfunction, 0) = 0
                bf52d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf52d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    ' Example: group 52 button 2 at 2 with n = -1 gives 1 and loads degree_2_1.bmp
                    ' into bf52d2.
                    bf52d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf52d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf52d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf52d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If

        ' Same degree-only layout as function 50, using the bf53 buttons. This is the highest
        ' function number handled, which sets the minimum first bound of dbutton.
        If nfunction = 53 Then
            ' Group 53 resets its six bf53d buttons. Afterwards row 53 reads 1, 0, 0, 0, 0, 0 for
            ' slots 0 to 5.
            If nbutton = 0 Then
                bf53d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_1.bmp")
                bf53d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
                bf53d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
                bf53d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
                bf53d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
                bf53d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")

                dbutton(nfunction, 0) = 1

                For d = 1 To 5
                    dbutton(nfunction, d) = 0
                Next
            Else
                ' For group 53, as for the others, the flag is cleared on any nonzero nbutton,
                ' even one for which no per-button test below matches.
                dbutton(nfunction, 0) = 0
                bf53d0.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_0_0.bmp")
                If nbutton = 1 Then
                    bf53d1.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf53d2.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf53d3.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf53d4.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    ' Example: group 53 button 5 at 0 with n = +1 gives 1 and loads degree_5_1.bmp
                    ' into bf53d5.
                    bf53d5.Image = System.Drawing.Bitmap.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If

            End If

        End If
        ' Runs on every call, including negative steps, a zero step and button 0 resets, so the
        ' index and matrix always reflect the array as left by this sub. The matrix is written
        ' after the index is computed.
        Calculate_VCI()
        ' Example: ShowButtonDegree(4, 2, 0) leaves degree 2 unchanged, runs no early
        ' recalculation, clears slot 0, and redraws butscd0 and butscd2. This pair of calls is
        ' then the only recalculation that call makes.
        writematrix()
    End Sub


End Class
