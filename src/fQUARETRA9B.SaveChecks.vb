' Validates the survey form before it is saved, collecting a readable message in
' fErrorNotComplete.ListBox1 for every missing or inconsistent entry. checksave clears the shared
' list and the shared ietsfalse flag, checks the road segment text boxes, then runs the
' per-section checks, each of which may append messages and set ietsfalse. Toggle buttons are read
' through checkbuttonstatus, which treats a button as selected when the red channel of its image's
' top-left pixel is non-zero. The dialog is shown only when ietsfalse is still True after the last
' check.
Imports ArcViewShapeFileDLLNET
Imports System.Data.OleDb
Imports System.Math
Imports System.Runtime.InteropServices
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A defect row has a degree group (d0 to d5) and an extent group (e1 to e5). A degree of 0
    ''' forbids any extent, while any other state needs at least one degree from 1 to 5 and at least
    ''' one extent. Only presence is tested, so two selected degrees pass.
    ''' </summary>
    Public Sub F14CHECK()
        Dim Iets3 As Boolean = True
        ' If d0 is selected, the extent buttons are checked for emptiness and the degree 1 to 5
        ' buttons are not read at all.
        If checkbuttonstatus(bf14d0.Image) _
Then
            Iets3 = True
            ' Any one selected extent is enough to fail. For example, d0 with e3 selected gives
            ' one message.
            If checkbuttonstatus(bf14e1.Image) Then Iets3 = False
            If checkbuttonstatus(bf14e2.Image) Then Iets3 = False
            If checkbuttonstatus(bf14e3.Image) Then Iets3 = False
            If checkbuttonstatus(bf14e4.Image) Then Iets3 = False
            If checkbuttonstatus(bf14e5.Image) Then Iets3 = False
            If Iets3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Undulation/Settlement Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            ' No zero degree is selected, so both groups must have a choice. For example, d2 with
            ' no extent adds only the extent message, and nothing selected adds both messages.
            Dim d14d As Boolean = False
            If checkbuttonstatus(bf14d1.Image) Then d14d = True
            If checkbuttonstatus(bf14d2.Image) Then d14d = True
            If checkbuttonstatus(bf14d3.Image) Then d14d = True
            If checkbuttonstatus(bf14d4.Image) Then d14d = True
            If checkbuttonstatus(bf14d5.Image) Then d14d = True
            If d14d = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Undulation/Settlement Degree -> Not Selected")
                ietsfalse = True
            End If
            Dim d14e As Boolean = False
            If checkbuttonstatus(bf14e1.Image) Then d14e = True
            If checkbuttonstatus(bf14e2.Image) Then d14e = True
            If checkbuttonstatus(bf14e3.Image) Then d14e = True
            If checkbuttonstatus(bf14e4.Image) Then d14e = True
            If checkbuttonstatus(bf14e5.Image) Then d14e = True
            If d14e = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Undulation/Settlement Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies the same degree and extent rule as F14CHECK to the bf15 buttons, with messages
    ''' worded for patching.
    ''' </summary>
    Public Sub F15CHECK()
        Dim Iets3 As Boolean = True
        If checkbuttonstatus(bf15d0.Image) _
Then
            Iets3 = True
            If checkbuttonstatus(bf15e1.Image) Then Iets3 = False
            If checkbuttonstatus(bf15e2.Image) Then Iets3 = False
            If checkbuttonstatus(bf15e3.Image) Then Iets3 = False
            If checkbuttonstatus(bf15e4.Image) Then Iets3 = False
            If checkbuttonstatus(bf15e5.Image) Then Iets3 = False
            If Iets3 = False Then
                ' Message text is shown to the user as written, with the section path separated by
                ' arrows.
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Patching Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim d15d As Boolean = False
            If checkbuttonstatus(bf15d1.Image) Then d15d = True
            If checkbuttonstatus(bf15d2.Image) Then d15d = True
            If checkbuttonstatus(bf15d3.Image) Then d15d = True
            If checkbuttonstatus(bf15d4.Image) Then d15d = True
            If checkbuttonstatus(bf15d5.Image) Then d15d = True
            If d15d = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Patching Degree -> Not Selected")
                ietsfalse = True
            End If
            ' The extent is checked even when the degree check has already failed, so one row can
            ' add two messages.
            Dim d15e As Boolean = False
            If checkbuttonstatus(bf15e1.Image) Then d15e = True
            If checkbuttonstatus(bf15e2.Image) Then d15e = True
            If checkbuttonstatus(bf15e3.Image) Then d15e = True
            If checkbuttonstatus(bf15e4.Image) Then d15e = True
            If checkbuttonstatus(bf15e5.Image) Then d15e = True
            If d15e = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Patching Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies the same degree and extent rule to the bf16 buttons, with messages worded for
    ''' failures and potholes.
    ''' </summary>
    Public Sub F16CHECK()
        Dim Iets3 As Boolean = True
        If checkbuttonstatus(bf16d0.Image) _
Then
            Iets3 = True
            If checkbuttonstatus(bf16e1.Image) Then Iets3 = False
            If checkbuttonstatus(bf16e2.Image) Then Iets3 = False
            If checkbuttonstatus(bf16e3.Image) Then Iets3 = False
            If checkbuttonstatus(bf16e4.Image) Then Iets3 = False
            If checkbuttonstatus(bf16e5.Image) Then Iets3 = False
            If Iets3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Failures/Potholes Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim d16d As Boolean = False
            If checkbuttonstatus(bf16d1.Image) Then d16d = True
            If checkbuttonstatus(bf16d2.Image) Then d16d = True
            If checkbuttonstatus(bf16d3.Image) Then d16d = True
            If checkbuttonstatus(bf16d4.Image) Then d16d = True
            If checkbuttonstatus(bf16d5.Image) Then d16d = True
            If d16d = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Failures/Potholes Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Requires at least one of e1 to e5. The e-buttons are shared with the zero-degree
            ' branch above, so their meaning is the same in both branches.
            Dim d16e As Boolean = False
            If checkbuttonstatus(bf16e1.Image) Then d16e = True
            If checkbuttonstatus(bf16e2.Image) Then d16e = True
            If checkbuttonstatus(bf16e3.Image) Then d16e = True
            If checkbuttonstatus(bf16e4.Image) Then d16e = True
            If checkbuttonstatus(bf16e5.Image) Then d16e = True
            If d16e = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Failures/Potholes Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies the same rule to the bf17 buttons, with messages placed under the functional
    ''' assessment path instead of the structural one.
    ''' </summary>
    Public Sub F17CHECK()
        Dim Iets3 As Boolean = True
        If checkbuttonstatus(bf17d0.Image) _
Then
            Iets3 = True
            If checkbuttonstatus(bf17e1.Image) Then Iets3 = False
            If checkbuttonstatus(bf17e2.Image) Then Iets3 = False
            If checkbuttonstatus(bf17e3.Image) Then Iets3 = False
            If checkbuttonstatus(bf17e4.Image) Then Iets3 = False
            If checkbuttonstatus(bf17e5.Image) Then Iets3 = False
            If Iets3 = False Then
                ' This is the only F-check here whose message sits outside the Engineering
                ' Assessment path.
                fErrorNotComplete.ListBox1.Items.Add("Functional Assessment -> Edge Defects -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True

            End If
        Else
            Dim d17d As Boolean = False
            If checkbuttonstatus(bf17d1.Image) Then d17d = True
            If checkbuttonstatus(bf17d2.Image) Then d17d = True
            If checkbuttonstatus(bf17d3.Image) Then d17d = True
            If checkbuttonstatus(bf17d4.Image) Then d17d = True
            If checkbuttonstatus(bf17d5.Image) Then d17d = True
            If d17d = False Then
                fErrorNotComplete.ListBox1.Items.Add("Functional Assessment -> Edge Defects Degree -> Not Selected")
                ietsfalse = True
            End If
            Dim d17e As Boolean = False
            If checkbuttonstatus(bf17e1.Image) Then d17e = True
            If checkbuttonstatus(bf17e2.Image) Then d17e = True
            If checkbuttonstatus(bf17e3.Image) Then d17e = True
            If checkbuttonstatus(bf17e4.Image) Then d17e = True
            If checkbuttonstatus(bf17e5.Image) Then d17e = True
            If d17e = False Then
                fErrorNotComplete.ListBox1.Items.Add("Functional Assessment -> Edge Defects Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Derives a button's on or off state from its picture rather than from a separate flag, so it
    ''' stays correct only while the selected and unselected images differ in the red value of pixel
    ''' (0, 0).
    ''' </summary>
    Function checkbuttonstatus(ByVal fxprentjie As Bitmap) As Boolean

        Dim B1 As Boolean = True
        Dim B2 As Boolean = True
        Dim B3 As Boolean = True
        Dim B4 As Boolean = True

        ' Only the single top-left pixel is sampled. The image must be present and at least 1x1,
        ' otherwise GetPixel cannot run.
        Dim PixelColor As System.Drawing.Color = fxprentjie.GetPixel(0, 0)

        ' For example, a pixel with red 0 reads as not selected, while any red value from 1 to 255
        ' reads as selected.
        If PixelColor.R = 0 Then

            Return False
        Else
            Return True

        End If
    End Function
    ''' <summary>
    ''' Entry point of the validation. It rebuilds the error list from scratch on each call and
    ''' shows it modally when problems are found.
    ''' </summary>
    Private Sub checksave()
        ietsfalse = False
        ' Clearing first stops messages from an earlier attempt from piling up, and it matters
        ' because the final decision relies on the list count.
        fErrorNotComplete.ListBox1.Items.Clear()

        ' The placeholder texts count as empty, so an untouched box fails the same way as a blank
        ' one.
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

        ' A missing region sets the flags but adds no message, unlike the other segment fields.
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


        ' These three flags are set elsewhere in the form. They raise ietsfalse here without
        ' adding a list entry.
        If overallpavementgekies = False Then ietsfalse = True



        If attentiongekies = False Then ietsfalse = True



        If roadgekies = False Then ietsfalse = True
        ' Messages are added in this order after all flags are computed, so the list always shows
        ' segment fields before the section checks.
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
        ' The assessor name is compared in upper case, so "none", "None" and "NONE" are all
        ' rejected.
        If tAssessor.Text = "" Or UCase(tAssessor.Text) = "NONE" Then
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Assessor Name Missing")
            ietsfalse = True
        End If
        ' The section checks run in this fixed order and append to the same list, so their
        ' messages appear in the same order as the form sections.
        F3CHECK()
        F3aCHECK()
        F4CHECK()
        F5CHECK()
        F6CHECK()
        F7CHECK()
        F7aCHECK()
        F8CHECK()
        F9CHECK()
        F10CHECK()
        F11CHECK()
        F12CHECK()
        F13CHECK()

        F14CHECK()
        F15CHECK()
        F16CHECK()
        F17CHECK()
        ' An empty list overrides ietsfalse. Flags that were raised without a message, such as
        ' region or the three flags above, therefore do not open the dialog by themselves.
        If fErrorNotComplete.ListBox1.Items.Count > 0 Then
        Else
            ietsfalse = False
        End If
        ' ShowDialog blocks until the user closes the list. Afterwards ietsfalse stays as set here
        ' for the caller to read.
        If ietsfalse = True Then fErrorNotComplete.ShowDialog()
    End Sub

End Class
