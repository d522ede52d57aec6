Imports ArcViewShapeFileDLLNET
Imports System.Reflection.Assembly
Imports System.Drawing
Imports System.Timers

Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form


#Region "MANUAL CONTROL"
    ''' <summary>
    ''' Applies step n to one degree counter of defect nfunction and refreshes that defect's button
    ''' pictures. nbutton 0 is the no-degree choice and resets the whole defect, while 1 to 5 adjust
    ''' one degree button. Only nfunction 8 to 17 have pictures here. Any other value still changes
    ''' the counter and recalculates, but no image changes.
    ''' </summary>
    Public Sub ShowButtonDegree(ByVal nfunction As Integer, ByVal nbutton As Integer, ByVal n As Integer)
        ' The step is added to the stored counter, so repeated clicks build on each other and one
        ' call can jump several places. Example: n = 5 on a counter at 0 gives 5, which is clamped
        ' to 3 below. With nbutton 0 the degree-0 counter is stepped as well. For nfunction 8 to
        ' 17 that value is later overwritten with 1, but for any other nfunction it keeps the
        ' clamped stepped value.
        dbutton(nfunction, nbutton) += n
        ' The counter is held to 0..3 for any step, which also limits the picture suffix below, so
        ' each degree button needs only four bitmaps. Example: a counter at 3 stepped by +1
        ' becomes 4 and is clamped back to 3, so degree_4_3.bmp stays shown. A counter at 0
        ' stepped by -1 stays at 0.
        If dbutton(nfunction, nbutton) < 0 Then dbutton(nfunction, nbutton) = 0
        ' Both bounds are checked after the addition, so a large negative step such as n = -10 on
        ' a counter at 3 gives -7 and lands on 0 in one call.
        If dbutton(nfunction, nbutton) > 3 Then dbutton(nfunction, nbutton) = 3
        ' A positive step recalculates here from the clamped counter, before the reset and picture
        ' logic below has run. The closing recalculation runs for every step and sees the state
        ' after any reset, so a zero or negative step only shows up there.
        If n > 0 Then
            ' On a positive step this pair runs twice per call: once here and once at the end of
            ' the method. When nbutton is 0, this first run still sees the degree counters 1 to 5
            ' that the reset below is about to clear, together with the stepped degree-0 counter
            ' rather than the flag value 1.
            Calculate_VCI() : writematrix()
        End If

        ' The blocks for nfunction 8 to 17 all follow the same pattern, each on its own controls:
        ' degree buttons d0 to d5 and extent buttons e1 to e5. A change to one block has to be
        ' repeated in all ten, or the defects will behave differently.
        If nfunction = 8 Then
            ' Choosing degree 0 marks the defect as having no degree. Its own picture is shown in
            ' the _1 state, every other degree picture and every extent picture is shown in the _0
            ' state, and the counters below are reset to match.
            If nbutton = 0 Then
                ' dynamicloc is joined directly to the file name, so it must already end with a
                ' directory separator. The pictures load before the counters are reset, so if a
                ' bitmap is missing, Image.FromFile throws and this defect's counters keep their
                ' previous values.
                bcbsd0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                ' Degree pictures 1 to 5 are forced into their _0 state whatever their counters
                ' held. This lets the counter loop below clear the counters without leaving any
                ' picture showing an old count.
                bcbsd1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bcbsd2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bcbsd3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bcbsd4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bcbsd5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                ' The extent buttons e1 to e5 reuse the degree_N_0 bitmaps, so the reset needs no
                ' separate set of extent pictures. This branch is the only place in the method
                ' that touches extent pictures, so a degree click from 1 to 5 leaves them as they
                ' are.
                bcbse1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bcbse2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bcbse3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bcbse4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bcbse5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                ' The flag is set to 1 whatever the step and clamp did above, so repeated clicks
                ' on degree 0 always leave it at 1.
                dbutton(nfunction, 0) = 1
                ' The extent rating is cleared together with the degree counters, so no extent
                ' survives a degree-0 selection.
                dbuttonExtent(nfunction) = 0

                ' Clearing all five degree counters keeps them consistent with the _0 pictures
                ' just loaded.
                For int As Integer = 1 To 5
                    ' The loop starts at 1, so it does not overwrite the degree-0 flag set just
                    ' above. After this branch the defect holds flag 1, extent 0 and five zero
                    ' counters, and that is the only state the reset branch leaves behind.
                    dbutton(nfunction, int) = 0
                Next
            Else
                ' Choosing a degree from 1 to 5 clears the degree-0 flag and its picture. It
                ' leaves the other degree counters, their pictures and the extent rating
                ' unchanged, so several degrees can hold nonzero counts at the same time.
                dbutton(nfunction, 0) = 0
                ' The flag is cleared and the degree-0 picture switched off for a step of any
                ' sign. A -1 click on a degree already at 0 therefore still deselects degree 0,
                ' and the defect can end with flag 0 and all five counters at 0.
                bcbsd0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                ' A button number outside 1..5 still has its counter stepped and the degree-0 flag
                ' cleared, but gets no picture update.
                If nbutton = 1 Then
                    ' The file name combines the button number with its clamped counter. "#0"
                    ' always writes at least one digit, so a zero counter gives "0" rather than an
                    ' empty part. Example: button 2 with counter 2 loads degree_2_2.bmp.
                    bcbsd1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' These are five separate If tests rather than ElseIf, but nbutton holds a single
                ' value, so at most one of them loads a picture.
                If nbutton = 2 Then
                    bcbsd2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bcbsd3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' Example: a +1 click on degree 4 with its counter at 1 raises the counter to 2
                ' and triggers the early recalculation. It then loads degree_4_2.bmp into bcbsd4.
                If nbutton = 4 Then
                    bcbsd4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                ' Example: a -1 click on degree 5 with its counter at 0 is clamped back to 0 and
                ' loads degree_5_0.bmp. That is the same picture the reset branch shows, yet the
                ' degree-0 flag above is still cleared.
                If nbutton = 5 Then
                    bcbsd5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' Same pattern as nfunction 8, on the bcld and bcle controls.
        If nfunction = 9 Then
            ' Each of the ten nfunction blocks compares against a different constant, so only one
            ' block can match. Because they are separate Ifs, all ten comparisons are still
            ' evaluated on every call.
            If nbutton = 0 Then
                ' bcld0 takes the _1 picture, while bcld1 to bcld5 and bcle1 to bcle5 take the _0
                ' pictures. These are the same file names as in block 8; only the target controls
                ' differ.
                bcld0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bcld1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bcld2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bcld3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bcld4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bcld5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bcle1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bcle2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bcle3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bcle4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bcle5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                ' The three state writes that follow run only after all eleven pictures for this
                ' defect have loaded without an exception.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                ' Here the flag is cleared but the extent is left alone. In this method
                ' dbuttonExtent is only ever set to zero, and only by a degree-0 click.
                dbutton(nfunction, 0) = 0
                bcld0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    ' For button 1 the name is degree_1_ followed by the clamped counter, so only
                    ' degree_1_0 to degree_1_3 can ever be requested here.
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
                    bcld5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' Same pattern as nfunction 8, on the bf10 controls. Blocks 11 to 17 repeat it on their
        ' own bf controls.
        If nfunction = 10 Then
            ' This reset branch differs from blocks 8 and 9 only in using the bf10 controls, so a
            ' change to the file names must be made here as well.
            If nbutton = 0 Then
                bf10d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf10d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf10d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf10d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf10d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf10d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf10e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf10e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf10e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf10e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf10e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                ' The value is written as 1 instead of being left at the clamped stepped value.
                ' For defects 8 to 17 this makes index 0 act as a 0/1 flag, even though the clamp
                ' would allow it to reach 3.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                ' The degree-0 picture is reloaded on every click from 1 to 5, even when it
                ' already shows the _0 state, so each such click reads degree_0_0.bmp from disk
                ' again.
                bf10d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    bf10d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf10d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf10d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf10d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf10d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' Trace for nfunction 11, nbutton 0, n = +1 with degree 2 at counter 2. dbutton(11, 0)
        ' goes from 0 to 1, and the early recalculation still sees degree 2 at 2. Then the
        ' pictures reset, the flag is set to 1, and the extent and all five counters become 0. The
        ' closing recalculation sees the cleared defect.
        If nfunction = 11 Then
            If nbutton = 0 Then
                bf11d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf11d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf11d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf11d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf11d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf11d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf11e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf11e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf11e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf11e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf11e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                ' For a positive step the early recalculation has already seen this flag at its
                ' old value. Only the closing recalculation sees it cleared.
                dbutton(nfunction, 0) = 0
                bf11d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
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
                    bf11d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If


        ' Trace for nfunction 12, nbutton 3, n = +1 with degree 3 at counter 1. The counter
        ' becomes 2 and the early recalculation runs. The flag is cleared and bf12d0 shows
        ' degree_0_0.bmp, then bf12d3 loads degree_3_2.bmp and the closing recalculation runs.
        If nfunction = 12 Then
            If nbutton = 0 Then
                bf12d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf12d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf12d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf12d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf12d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf12d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf12e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf12e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf12e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf12e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf12e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf12d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    bf12d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf12d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    ' With the counter at 3, a further +1 click is clamped. It still reloads
                    ' degree_3_3.bmp and still runs the early recalculation, because n is positive
                    ' even though the counter did not change.
                    bf12d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf12d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf12d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If


        ' A call with n = 0 leaves every counter as it was but still runs the branch. With nbutton
        ' 0 it resets the defect. With 1 to 5 it clears the flag and redraws that one degree
        ' picture from its current counter. In both cases only the closing recalculation runs.
        If nfunction = 13 Then
            If nbutton = 0 Then
                bf13d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf13d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf13d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf13d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf13d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf13d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf13e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf13e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf13e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf13e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf13e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf13d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    bf13d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf13d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf13d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf13d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf13d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If


        ' Each block writes only its own defect's entries in dbutton and dbuttonExtent. A click on
        ' defect 14 therefore never changes the counters or pictures of the other defects from 8
        ' to 17.
        If nfunction = 14 Then
            If nbutton = 0 Then
                bf14d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf14d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf14d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf14d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf14d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf14d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf14e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf14e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf14e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf14e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf14e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf14d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    ' The picture always reflects the counter after clamping. Example: button 1 at
                    ' counter 2 stepped by -1 loads degree_1_1.bmp.
                    bf14d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf14d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf14d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf14d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf14d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        If nfunction = 15 Then
            If nbutton = 0 Then
                bf15d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf15d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf15d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf15d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf15d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf15d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf15e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf15e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf15e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf15e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf15e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                ' Unlike the reset branch, this branch clears the flag before any picture loads.
                ' If degree_0_0.bmp or the chosen degree bitmap then fails to load, the flag
                ' change and the stepped counter are kept while the pictures are not updated.
                dbutton(nfunction, 0) = 0
                bf15d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    bf15d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf15d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf15d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf15d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf15d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' Across both branches the method can request 22 bitmaps. These are degree_0_0 and
        ' degree_0_1, plus degree_N_0 to degree_N_3 for each N from 1 to 5. The degree-0 pictures
        ' use fixed names, so degree_0_2 and degree_0_3 are never requested.
        If nfunction = 16 Then
            If nbutton = 0 Then
                bf16d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf16d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf16d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf16d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf16d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf16d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf16e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf16e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf16e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf16e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf16e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                bf16d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
                    bf16d1.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 2 Then
                    bf16d2.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 3 Then
                    bf16d3.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 4 Then
                    bf16d4.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
                If nbutton = 5 Then
                    bf16d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If

        ' This is the last picture block. For any nfunction outside 8 to 17, none of the ten
        ' blocks matches and control goes straight to the closing recalculation.
        If nfunction = 17 Then
            If nbutton = 0 Then
                bf17d0.Image = Image.FromFile(dynamicloc & "degree_0_1" & ".bmp")
                bf17d1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf17d2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf17d3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf17d4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf17d5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")
                bf17e1.Image = Image.FromFile(dynamicloc & "degree_1_0" & ".bmp")
                bf17e2.Image = Image.FromFile(dynamicloc & "degree_2_0" & ".bmp")
                bf17e3.Image = Image.FromFile(dynamicloc & "degree_3_0" & ".bmp")
                bf17e4.Image = Image.FromFile(dynamicloc & "degree_4_0" & ".bmp")
                bf17e5.Image = Image.FromFile(dynamicloc & "degree_5_0" & ".bmp")

                ' The reset writes here are the same for every defect. After them, Calculate_VCI
                ' and writematrix see this defect as flag 1 with nothing else set.
                dbutton(nfunction, 0) = 1
                dbuttonExtent(nfunction) = 0

                For int As Integer = 1 To 5
                    dbutton(nfunction, int) = 0
                Next
            Else
                dbutton(nfunction, 0) = 0
                ' For nfunction 17 the flag clear and the degree-0 picture update follow the same
                ' order as in every other block. The flag is written first, so it changes even if
                ' the picture load fails.
                bf17d0.Image = Image.FromFile(dynamicloc & "degree_0_0" & ".bmp")
                If nbutton = 1 Then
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
                    bf17d5.Image = Image.FromFile(dynamicloc & "degree_" & Format(nbutton, "#0") & "_" & Format(dbutton(nfunction, nbutton), "#0") & ".bmp")
                End If
            End If
        End If
        'show vci value
        Calculate_VCI()
        ' writematrix runs after Calculate_VCI here, just as in the early pair. If any
        ' Image.FromFile above threw, neither closing call is reached. The stepped counter then
        ' stays, and only a positive step has already been through a recalculation.
        writematrix()

    End Sub

#End Region

End Class
