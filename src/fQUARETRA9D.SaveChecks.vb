' Validates the assessment form before a save and gathers every problem into the list box on
' fErrorNotComplete. checksave first clears that list and the shared ietsfalse flag. It then
' checks the road segment text boxes and the assessor name, and calls the seven row checks F8CHECK
' to F14CHECK in turn; each row check appends its own messages and sets ietsfalse. Every
' toggle-button test goes through checkbuttonstatus, which reads a button's state from the colour
' of its image rather than from a stored value. At the end checksave ties ietsfalse to whether the
' list holds entries and shows the error form modally when it does.
Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the LabelF8 row. bcbsd0 is the zero-degree button, bcbsd1 to bcbsd5 are the other
    ''' degree choices and bcbse1 to bcbse5 are the extent choices. On failure it appends to the
    ''' error list and sets ietsfalse but never clears either, so it relies on checksave having
    ''' reset both first. Called on its own, it adds to whatever the list already holds.
    ''' </summary>
    Sub F8CHECK()
        Dim TempFiller As Boolean = True


        ' When the zero-degree button is set, the row is valid only if no extent button is set.
        ' The d1 to d5 buttons are not examined on this path, so they cannot raise a "Not
        ' Selected" message here.
        If checkbuttonstatus(bcbsd0.Image) = True Then
            TempFiller = True

            ' TempFiller stays True unless at least one extent button is set. For example, d0 set
            ' with e3 set turns it False, which adds one "Degree = 0" message and sets ietsfalse.
            If checkbuttonstatus(bcbse1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcbse2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcbse3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcbse4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcbse5.Image) = True Then
                TempFiller = False
            End If

            ' Only one entry is added however many extent buttons are set, because the five tests
            ' just share one flag.
            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF8.Text & " Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            ' Without d0 set, degree and extent are tested independently. One call can therefore
            ' add two messages, as happens when nothing in the row is set.
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            ' Any one of the five degree buttons satisfies the rule. Several set at once are not
            ' reported by this check.
            If checkbuttonstatus(bcbsd1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcbsd2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcbsd3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcbsd4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcbsd5.Image) = True Then TempFillerd = True
            ' With d0 clear and d1 to d5 all clear, the degree counts as missing. The extent test
            ' below still runs.
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF8.Text & " Degree -> Not Selected")
                ietsfalse = True

            End If


            ' The same at-least-one rule applies to extent. For example, d2 set with e1 to e5 all
            ' clear adds only the "Extent -> Not Selected" entry.
            If checkbuttonstatus(bcbse1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcbse2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcbse3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcbse4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcbse5.Image) = True Then TempFillere = True
            ' Each failing part adds its own entry, so the dialog can name degree and extent
            ' separately for the same row.
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF8.Text & " Extent -> Not Selected")
                ietsfalse = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F8CHECK to the LabelF9 row, with bcld0 to bcld5 as the degree
    ''' buttons and bcle1 to bcle5 as the extent buttons. A valid row is either d0 set with every
    ''' extent clear, or d0 clear with at least one degree and at least one extent set.
    ''' </summary>
    Sub F9CHECK()
        Dim TempFiller As Boolean = True


        If checkbuttonstatus(bcld0.Image) = True Then
            TempFiller = True

            If checkbuttonstatus(bcle1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcle2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcle3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcle4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bcle5.Image) = True Then
                TempFiller = False
            End If

            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF9.Text & " Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            If checkbuttonstatus(bcld1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcld2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcld3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcld4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bcld5.Image) = True Then TempFillerd = True
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF9.Text & " Degree -> Not Selected")
                ietsfalse = True

            End If

            If checkbuttonstatus(bcle1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcle2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcle3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcle4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bcle5.Image) = True Then TempFillere = True
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF9.Text & " Extent -> Not Selected")
                ietsfalse = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F8CHECK to the LabelF10 row, with bf10d0 to bf10d5 for degree and
    ''' bf10e1 to bf10e5 for extent. It makes six checkbuttonstatus calls when d0 is set and eleven
    ''' when it is not.
    ''' </summary>
    Sub F10CHECK()
        Dim TempFiller As Boolean = True


        If checkbuttonstatus(bf10d0.Image) = True Then
            TempFiller = True

            If checkbuttonstatus(bf10e1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf10e2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf10e3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf10e4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf10e5.Image) = True Then
                TempFiller = False
            End If

            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF10.Text & " Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            If checkbuttonstatus(bf10d1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf10d2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf10d3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf10d4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf10d5.Image) = True Then TempFillerd = True
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF10.Text & " Degree -> Not Selected")
                ietsfalse = True

            End If

            If checkbuttonstatus(bf10e1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf10e2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf10e3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf10e4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf10e5.Image) = True Then TempFillere = True
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF10.Text & " Extent -> Not Selected")
                ietsfalse = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F8CHECK to the LabelF11 row, with bf11d0 to bf11d5 for degree and
    ''' bf11e1 to bf11e5 for extent. Messages are prefixed with the label's current text, so a label
    ''' change alters what the dialog shows.
    ''' </summary>
    Sub F11CHECK()
        Dim TempFiller As Boolean = True


        If checkbuttonstatus(bf11d0.Image) = True Then
            TempFiller = True

            If checkbuttonstatus(bf11e1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf11e2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf11e3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf11e4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf11e5.Image) = True Then
                TempFiller = False
            End If

            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF11.Text & " Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            If checkbuttonstatus(bf11d1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf11d2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf11d3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf11d4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf11d5.Image) = True Then TempFillerd = True
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF11.Text & " Degree -> Not Selected")
                ietsfalse = True

            End If

            If checkbuttonstatus(bf11e1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf11e2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf11e3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf11e4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf11e5.Image) = True Then TempFillere = True
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF11.Text & " Extent -> Not Selected")
                ietsfalse = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F8CHECK to the LabelF12 row, with bf12d0 to bf12d5 for degree and
    ''' bf12e1 to bf12e5 for extent. Its zero-degree message omits the "Degree -&gt;" segment that
    ''' the other rows place after the label text.
    ''' </summary>
    Sub F12CHECK()
        Dim TempFiller As Boolean = True


        If checkbuttonstatus(bf12d0.Image) = True Then
            TempFiller = True

            If checkbuttonstatus(bf12e1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf12e2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf12e3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf12e4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf12e5.Image) = True Then
                TempFiller = False
            End If

            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF12.Text & " Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            If checkbuttonstatus(bf12d1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf12d2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf12d3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf12d4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf12d5.Image) = True Then TempFillerd = True
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF12.Text & " Degree -> Not Selected")
                ietsfalse = True

            End If

            If checkbuttonstatus(bf12e1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf12e2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf12e3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf12e4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf12e5.Image) = True Then TempFillere = True
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF12.Text & " Extent -> Not Selected")
                ietsfalse = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F8CHECK to the LabelF13 row, with bf13d0 to bf13d5 for degree and
    ''' bf13e1 to bf13e5 for extent. Here the zero-degree message is written as "Degree-&gt;"
    ''' followed by two spaces.
    ''' </summary>
    Sub F13CHECK()
        Dim TempFiller As Boolean = True


        If checkbuttonstatus(bf13d0.Image) = True Then
            TempFiller = True

            If checkbuttonstatus(bf13e1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf13e2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf13e3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf13e4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf13e5.Image) = True Then
                TempFiller = False
            End If

            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF13.Text & " Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            If checkbuttonstatus(bf13d1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf13d2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf13d3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf13d4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf13d5.Image) = True Then TempFillerd = True
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF13.Text & " Degree -> Not Selected")
                ietsfalse = True
            End If

            If checkbuttonstatus(bf13e1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf13e2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf13e3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf13e4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf13e5.Image) = True Then TempFillere = True
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF13.Text & " Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F8CHECK to the LabelF14 row, with bf14d0 to bf14d5 for degree and
    ''' bf14e1 to bf14e5 for extent. This is the last row check that checksave runs, so its messages
    ''' come last in the list.
    ''' </summary>
    Sub F14CHECK()
        Dim TempFiller As Boolean = True


        If checkbuttonstatus(bf14d0.Image) = True Then
            TempFiller = True

            If checkbuttonstatus(bf14e1.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf14e2.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf14e3.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf14e4.Image) = True Then
                TempFiller = False
            End If
            If checkbuttonstatus(bf14e5.Image) = True Then
                TempFiller = False
            End If

            If TempFiller = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF14.Text & " Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            Dim TempFillerd As Boolean = False
            Dim TempFillere As Boolean = False

            If checkbuttonstatus(bf14d1.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf14d2.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf14d3.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf14d4.Image) = True Then TempFillerd = True
            If checkbuttonstatus(bf14d5.Image) = True Then TempFillerd = True
            If TempFillerd = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF14.Text & " Degree -> Not Selected")
                ietsfalse = True
            End If

            If checkbuttonstatus(bf14e1.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf14e2.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf14e3.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf14e4.Image) = True Then TempFillere = True
            If checkbuttonstatus(bf14e5.Image) = True Then TempFillere = True
            If TempFillere = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> " & LabelF14.Text & " Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads a toggle button's state from its picture by examining only the red channel of the
    ''' top-left pixel (0, 0). A red value of 0 gives False and any value from 1 to 255 gives True,
    ''' so the result depends on the images swapped onto the buttons keeping that pixel distinct. A
    ''' button whose Image is Nothing throws when GetPixel is called, which would stop the whole
    ''' save check.
    ''' </summary>
    Function checkbuttonstatus(ByVal fxprentjie As Bitmap) As Boolean
        Dim r1c As Boolean = True
        Dim r2c As Boolean = True
        Dim r3c As Boolean = True
        Dim r4c As Boolean = True

        ' Green, blue and alpha are ignored, so two images with the same red value at (0, 0) read
        ' the same way.
        If fxprentjie.GetPixel(0, 0).R = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' This is the entry point for save validation. The order matters: the flag and the list are
    ''' reset first, and every later step only adds to them. After it returns, ietsfalse is True
    ''' exactly when the list holds at least one entry, so a caller can test it to decide whether to
    ''' continue saving.
    ''' </summary>
    Private Sub checksave()
        ietsfalse = False
        ' The list must be cleared here because the error form keeps its items between dialog
        ' showings. Without this, messages from an earlier attempt would appear again.
        fErrorNotComplete.ListBox1.Items.Clear()
        ' A text box counts as empty when it is blank or still shows its placeholder text. The
        ' result is kept in the matching field so the message pass below can use it; for example,
        ' tStartkm still reading "Start km" sets startgekies False.
        If tStartkm.Text = "" Or tStartkm.Text = "Start km" Then
            startgekies = False
            ietsfalse = True
        Else
            startgekies = True
        End If
        If tEndkm.Text = "" Or tEndkm.Text = "End km" Then
            endgekies = False
            ietsfalse = True
        Else
            endgekies = True
        End If
        If tStartDesc.Text = "" Or tStartDesc.Text = "Start Description" Then
            startdescgekies = False
            ietsfalse = True
        Else
            startdescgekies = True
        End If
        If tEndDesc.Text = "" Or tEndDesc.Text = "End Description" Then
            enddescgekies = False
            ietsfalse = True
        Else
            enddescgekies = True
        End If
        ' Region and road type are only tested for blank text, with no placeholder comparison.
        ' Region sets its flag and ietsfalse but has no matching list message.
        If tregion.Text = "" Then
            regiongekies = False
            ietsfalse = True
        Else
            regiongekies = True
        End If
        If troadtype.Text = "" Then
            roadtypegekies = False
            ietsfalse = True
        Else
            roadtypegekies = True
        End If
        ' These three flags are only read here, not set. None of them adds a list entry, so on
        ' their own they do not keep ietsfalse True past the count test at the end.
        If overallpavementgekies = False Then
            ietsfalse = True
        End If
        If attentiongekies = False Then
            ietsfalse = True
        End If
        If roadgekies = False Then
            ietsfalse = True
        End If


        ' Messages are added in a second pass, which fixes the list order: start km, end km, start
        ' description, end description, road type, assessor, then rows F8 to F14.
        If startgekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Start km")
        End If
        If endgekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> End km")
        End If
        If startdescgekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Start Description")
        End If
        If enddescgekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> End Description")
        End If

        If roadtypegekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Road Type")
        End If

        ' UCase makes the comparison case-insensitive, so "none", "None" and "NONE" all count as a
        ' missing assessor.
        If tAssessor.Text = "" Or UCase(tAssessor.Text) = "NONE" Then
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Assessor Name Missing")

            ietsfalse = True

        End If


        ' Every row check runs regardless of earlier failures. The dialog therefore lists all
        ' problems at once rather than stopping at the first.
        F8CHECK()
        F9CHECK()
        F10CHECK()
        F11CHECK()
        F12CHECK()
        F13CHECK()
        F14CHECK()


        ' The list count decides the outcome, and with no entries ietsfalse is forced back to
        ' False even if it was set above. For example, if only tregion is blank, the region test
        ' sets the flag but adds no entry, the count is 0, the flag is cleared and no dialog
        ' appears.
        If fErrorNotComplete.ListBox1.Items.Count > 0 Then
        Else
            ietsfalse = False
        End If

        ' ShowDialog blocks until the error form is closed. The form keeps its list until the next
        ' checksave call clears it.
        If ietsfalse = True Then
            fErrorNotComplete.ShowDialog()
            Exit Sub
        End If

    End Sub
End Class
