' Validates an assessment form before saving and collects every missing or contradictory entry
' into the error list on fErrorNotComplete. Each button's selected state is read from its image
' through checkbuttonstatus, where a zero red channel in the top-left pixel counts as unselected.
' checksave is the entry point: it resets the shared ietsfalse flag and clears the list, checks
' the road segment text fields, then calls the per-row F…CHECK routines, which only append
' messages and raise the flag. The dialog opens only if the list ends up non-empty. sDegree and
' sExtent build display strings from the dbutton and dbuttonExtent arrays.
Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks row F14, which has degree buttons d0 to d5 and extent buttons e1 to e5. Degree d0 and
    ''' any extent are mutually exclusive. Otherwise a degree from d1 to d5 and an extent are both
    ''' required.
    ''' </summary>
    Sub F14CHECK()
        Dim ietsfalse1 = True, ietsfalse2 = True
        ' When d0 is selected, only the extents are examined. Here ietsfalse1 means "no extent
        ' clicked", and ietsfalse2 is not used on this path.
        If checkbuttonstatus(bf14d0.Image) = True Then
            ietsfalse1 = True
            ' These checks are not exclusive, so any one selected extent from e1 to e5 is enough
            ' to flag the conflict.
            If checkbuttonstatus(bf14e1.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf14e2.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf14e3.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf14e4.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf14e5.Image) = True Then ietsfalse1 = False
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F14 - Structural Assessment -> " & labF14.Text & " Degree = 0, but extent clicked, extent must be empty also")
                ' ietsfalse is the form-level flag shared with checksave. These routines only ever
                ' set it to True and never clear it, so one failing row keeps the whole save
                ' flagged.
                ietsfalse = True
            End If
        Else
            ' With d0 unselected, ietsfalse1 flips meaning to "some degree d1 to d5 chosen". It
            ' starts False and becomes True on the first selected button.
            ietsfalse1 = False
            If checkbuttonstatus(bf14d1.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf14d2.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf14d3.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf14d4.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf14d5.Image) = True Then ietsfalse1 = True
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F14 - Structural Assessment -> " & labF14.Text & " Degree -> Not Selected")
                ietsfalse = True
            End If

            ' The extent check runs independently of the degree result. A row with neither a
            ' degree nor an extent therefore adds two separate messages.
            ietsfalse2 = False
            If checkbuttonstatus(bf14e1.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf14e2.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf14e3.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf14e4.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf14e5.Image) = True Then ietsfalse2 = True
            If ietsfalse2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F14 - Structural Assessment -> " & labF14.Text & " Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same degree/extent rule as F14CHECK, applied to the bf15 buttons and labelled with labF15.
    ''' </summary>
    Sub F15CHECK()
        Dim ietsfalse1 = True, ietsfalse2 = True
        If checkbuttonstatus(bf15d0.Image) = True Then
            ietsfalse1 = True
            If checkbuttonstatus(bf15e1.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf15e2.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf15e3.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf15e4.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf15e5.Image) = True Then ietsfalse1 = False
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F15 - Structural Assessment -> " & labF15.Text & " Degree = 0, but extent clicked, extent must be empty also")
                ietsfalse = True
            End If
        Else
            ietsfalse1 = False
            If checkbuttonstatus(bf15d1.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf15d2.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf15d3.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf15d4.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf15d5.Image) = True Then ietsfalse1 = True
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F15 - Structural Assessment -> " & labF15.Text & " Degree -> Not Selected")
                ietsfalse = True
            End If

            ietsfalse2 = False
            If checkbuttonstatus(bf15e1.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf15e2.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf15e3.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf15e4.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf15e5.Image) = True Then ietsfalse2 = True
            If ietsfalse2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F15 - Structural Assessment -> " & labF15.Text & " Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same degree/extent rule as F14CHECK, applied to the bf16 buttons and labelled with labF16.
    ''' </summary>
    Sub F16CHECK()
        Dim ietsfalse1 = True, ietsfalse2 = True
        If checkbuttonstatus(bf16d0.Image) = True Then
            ietsfalse1 = True
            If checkbuttonstatus(bf16e1.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf16e2.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf16e3.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf16e4.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf16e5.Image) = True Then ietsfalse1 = False
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F16 - Structural Assessment -> " & labF16.Text & " Degree = 0, but extent clicked, extent must be empty also")
                ietsfalse = True
            End If
        Else
            ietsfalse1 = False
            If checkbuttonstatus(bf16d1.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf16d2.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf16d3.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf16d4.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf16d5.Image) = True Then ietsfalse1 = True
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F16 - Structural Assessment -> " & labF16.Text & " Degree -> Not Selected")
                ietsfalse = True
            End If

            ietsfalse2 = False
            If checkbuttonstatus(bf16e1.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf16e2.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf16e3.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf16e4.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf16e5.Image) = True Then ietsfalse2 = True
            If ietsfalse2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F16 - Structural Assessment -> " & labF16.Text & " Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rule as F14CHECK for the bf17 buttons, but its messages name the Functional Criteria
    ''' section rather than Structural Assessment.
    ''' </summary>
    Sub F17CHECK()
        Dim ietsfalse1 = True, ietsfalse2 = True
        If checkbuttonstatus(bf17d0.Image) = True Then
            ietsfalse1 = True
            If checkbuttonstatus(bf17e1.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf17e2.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf17e3.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf17e4.Image) = True Then ietsfalse1 = False
            If checkbuttonstatus(bf17e5.Image) = True Then ietsfalse1 = False
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F17 - Functional Criteria -> " & labF17.Text & " Degree = 0, but extent clicked, extent must be empty also")
                ietsfalse = True
            End If
        Else
            ietsfalse1 = False
            If checkbuttonstatus(bf17d1.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf17d2.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf17d3.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf17d4.Image) = True Then ietsfalse1 = True
            If checkbuttonstatus(bf17d5.Image) = True Then ietsfalse1 = True
            If ietsfalse1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F17 - Functional Criteria -> " & labF17.Text & " Degree -> Not Selected")
                ietsfalse = True
            End If

            ietsfalse2 = False
            If checkbuttonstatus(bf17e1.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf17e2.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf17e3.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf17e4.Image) = True Then ietsfalse2 = True
            If checkbuttonstatus(bf17e5.Image) = True Then ietsfalse2 = True
            If ietsfalse2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("F17 - Functional Criteria -> " & labF17.Text & " Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Summary rows have only degree buttons and no extent. Any of d0 to d5, including d0, counts
    ''' as an answer, so a message is added only when all six are unselected.
    ''' </summary>
    Sub F50CHECK()
        Dim ietsfalse1 = False
        If checkbuttonstatus(bf50d0.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf50d1.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf50d2.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf50d3.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf50d4.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf50d5.Image) = True Then ietsfalse1 = True
        If ietsfalse1 = False Then
            fErrorNotComplete.ListBox1.Items.Add("F50 - Summary -> " & labF50.Text & " Degree -> Not Selected")
            ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' Same degree-only check as F50CHECK for the bf51 buttons.
    ''' </summary>
    Sub F51CHECK()
        Dim ietsfalse1 = False
        If checkbuttonstatus(bf51d0.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf51d1.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf51d2.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf51d3.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf51d4.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf51d5.Image) = True Then ietsfalse1 = True
        If ietsfalse1 = False Then
            fErrorNotComplete.ListBox1.Items.Add("F51 - Summary -> " & labF51.Text & " Degree -> Not Selected")
            ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' Same degree-only check as F50CHECK for the bf52 buttons.
    ''' </summary>
    Sub F52CHECK()
        Dim ietsfalse1 = False
        If checkbuttonstatus(bf52d0.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf52d1.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf52d2.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf52d3.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf52d4.Image) = True Then ietsfalse1 = True
        If checkbuttonstatus(bf52d5.Image) = True Then ietsfalse1 = True
        If ietsfalse1 = False Then
            fErrorNotComplete.ListBox1.Items.Add("F52 - Summary -> " & labF52.Text & " Degree -> Not Selected")
            ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' Same degree-only check as F50CHECK for the bf53 buttons, reported under Functional Criteria.
    ''' The local is named ietsfalse0 here but plays the same role as ietsfalse1.
    ''' </summary>
    Sub F53CHECK()
        Dim ietsfalse0 = False
        If checkbuttonstatus(bf53d0.Image) = True Then ietsfalse0 = True
        If checkbuttonstatus(bf53d1.Image) = True Then ietsfalse0 = True
        If checkbuttonstatus(bf53d2.Image) = True Then ietsfalse0 = True
        If checkbuttonstatus(bf53d3.Image) = True Then ietsfalse0 = True
        If checkbuttonstatus(bf53d4.Image) = True Then ietsfalse0 = True
        If checkbuttonstatus(bf53d5.Image) = True Then ietsfalse0 = True
        If ietsfalse0 = False Then
            fErrorNotComplete.ListBox1.Items.Add("F53 - Functional Criteria -> " & labF53.Text & " Degree -> Not Selected")
            ietsfalse = True
        End If
    End Sub

    ''' <summary>
    ''' Derives a button's on/off state from its current image rather than from a separate field.
    ''' Every check routine depends on selected and unselected images differing in the red channel
    ''' of pixel (0,0).
    ''' </summary>
    Public Function checkbuttonstatus(ByVal fxprentjie As Bitmap) As Boolean
        ' Any nonzero red value, from 1 to 255, counts as selected. For example, a top-left pixel
        ' of (0, 200, 0) reads as False, and (10, 0, 0) reads as True.
        If fxprentjie.GetPixel(0, 0).R = 0 Then Return False Else Return True
    End Function
    ''' <summary>
    ''' Runs the full pre-save validation. Afterwards ietsfalse is True only when at least one entry
    ''' was listed, and in that case the error dialog has been shown.
    ''' </summary>
    Private Sub checksave()
        ' Resetting the flag and clearing the list first keeps messages from an earlier run from
        ' piling up. Every check below only appends to the list.
        ietsfalse = False
        fErrorNotComplete.ListBox1.Items.Clear()
        ' A field counts as filled only if it is non-empty and is not its placeholder text. UCase
        ' makes the placeholder match ignore case, so "start km" is rejected just like "START KM".
        If tStartkm.Text = "" Or UCase(tStartkm.Text) = "START KM" Then
            startgekies = False
            ietsfalse = True
        Else
            startgekies = True
        End If
        If tEndkm.Text = "" Or UCase(tEndkm.Text) = "END KM" Then
            endgekies = False
            ietsfalse = True
        Else
            endgekies = True
        End If

        If tStartDesc.Text = "" Or UCase(tStartDesc.Text) = "START DESC" Then
            startdescgekies = False
            ietsfalse = True
        Else
            startdescgekies = True
        End If
        If tEndDesc.Text = "" Or UCase(tEndDesc.Text) = "END DESC" Then
            enddescgekies = False
            ietsfalse = True
        Else
            enddescgekies = True
        End If

        ' Road type has no placeholder, so only an empty string is rejected.
        If troadtype.Text = "" Then
            roadtypegekies = False
            ietsfalse = True
        Else
            roadtypegekies = True
        End If

        ' roadgekies is not recomputed here. It keeps whatever value was set before this method
        ' runs. A false roadgekies raises the flag but adds no entry.
        If roadgekies = False Then ietsfalse = True
        ' The road segment messages are added in a fixed order (start km, end km, start
        ' description, end description, road type), and they appear before any row messages.
        If startgekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Start KM")
        End If
        If endgekies = False Then
            ietsfalse = True
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> End KM")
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


        ' The call order fixes the order of rows in the error list. Each call reads only button
        ' images and appends to the shared list and flag, so the calls do not depend on each
        ' other.
        F3CHECK() : F4CHECK() : F5CHECK() : F8CHECK() : F9CHECK()
        F10CHECK() : F11CHECK() : F12CHECK() : F13CHECK()
        F14CHECK() : F15CHECK() : F16CHECK() : F17CHECK()
        F50CHECK() : F51CHECK() : F52CHECK() : F53CHECK()

        ' If nothing was listed, the flag is cleared. A flag raised without an entry, such as by
        ' roadgekies alone, therefore neither opens the dialog nor leaves ietsfalse True.
        If fErrorNotComplete.ListBox1.Items.Count > 0 Then Else ietsfalse = False
        ' ShowDialog is modal, so checksave does not return until the user closes the error form.
        If ietsfalse = True Then fErrorNotComplete.ShowDialog()
    End Sub
    ''' <summary>
    ''' Builds a display string for row n: a weighted average degree to one decimal place, followed
    ''' by the per-degree contributions CInt(dbutton(n, i)) * i for i from 1 to 5. Index 0 of
    ''' dbutton is never read.
    ''' </summary>
    Public Function sDegree(ByVal n As Integer) As String
        Dim nDegree, nExtent, nDiv As Double
        Dim sVoided As String
        nDegree = 0 : nExtent = 0 : nDiv = 0
        sVoided = " ("
        ' nExtent sums value times degree and nDiv sums the values. For example, dbutton(n,2)=1
        ' and dbutton(n,4)=1 with the others 0 give nExtent=6 and nDiv=2.
        For i = 1 To 5
            ' The fifth term is left out of the loop's text so it can be appended together with
            ' the closing parenthesis. Each term is added with a leading ", ", including the first
            ' one.
            If i < 5 Then sVoided = sVoided & ", " & Format(CInt(dbutton(n, i)) * i, "#0")
            nExtent = nExtent + (CInt(dbutton(n, i)) * i)
            nDiv = nDiv + CInt(dbutton(n, i))
        Next
        ' Continuing the example, sVoided becomes " (, 0, 2, 0, 4, 0)".
        sVoided = sVoided & ", " & Format(CInt(dbutton(n, 5)) * 5, "#0") & ")"

        ' When no entry is counted (nDiv = 0), the division is skipped and the degree shows as
        ' "0.0". In the example, 6 / 2 gives "3.0 (, 0, 2, 0, 4, 0)".
        If nDiv > 0 Then nDegree = nExtent / nDiv Else nDegree = 0
        Return Format(nDegree, "#0.0") & sVoided
    End Function
    ''' <summary>
    ''' Formats the single stored extent value for row n as a whole number. The "#0" pattern keeps
    ''' at least one digit, so zero prints as "0".
    ''' </summary>
    Public Function sExtent(ByVal n As Integer) As String
        Dim sVoided As String
        sVoided = Format(CInt(dbuttonExtent(n)), "#0")
        Return sVoided
    End Function
End Class
