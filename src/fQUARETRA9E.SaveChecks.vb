' Validates the inspection form before saving. It checks that the road segment text fields hold
' real entries, and that each surface distress row from corrugation through longitudinal erosion
' has a consistent degree and extent selection. Button selection is read from the button images:
' checkbuttonstatus treats a bitmap whose top-left pixel has a zero red channel as unselected, and
' every row check relies on it. checksave is the entry point: it clears the error list and the
' flag ietsfalse, runs the field checks, then calls F8CHECK through F15CHECK in order, each of
' which can append messages to the fErrorNotComplete list and raise ietsfalse. The dialog opens
' only if that list ends up holding at least one message.
Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks the corrugation row in one of two ways. If the degree-0 button is selected, any
    ''' selected extent button among the five is an error. Otherwise at least one of degrees 1 to 5
    ''' and at least one of extents 1 to 5 must be selected, and each missing group adds its own
    ''' message. Several selected buttons in one group still pass, because the flags only record
    ''' that a selected button was found. Example: degree 3 selected with no extent gives only the
    ''' Corrugation Extent -&gt; Not Selected message.
    ''' </summary>
    Sub F9CHECK()
        Dim gekieslaasgood As Boolean = True

        ' Degree 0 means the distress is absent, so this branch only inspects the extent buttons
        ' and never asks for a degree 1 to 5 selection.
        If checkbuttonstatus(butF9D0.Image) = True Then
            gekieslaasgood = True
            ' Each extent test can only lower the flag to False and none raises it again, so the
            ' result is True only when all five extents are unselected.
            If checkbuttonstatus(butF9E1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(butF9E2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(butF9E3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(butF9E4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(butF9E5.Image) = True Then
                gekieslaasgood = False
            End If
            ' One selected extent is enough to report the conflict. The message does not say which
            ' extent was set, and two selected extents still add a single message.
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Corrugation Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ' ietsfalse is the form-level flag that checksave reads after all row checks. The
                ' row checks only ever set it to True, so a passing row cannot hide a failure
                ' found earlier.
                ietsfalse = True
            End If
        Else

            ' Starts False and becomes True on the first selected degree 1 to 5 button, so it ends
            ' up as the OR of the five buttons.
            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(butF9D1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(butF9D2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(butF9D3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(butF9D4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(butF9D5.Image) = True Then
                gekieslaasgood1 = True
            End If
            ' Degree and extent are checked independently, so a row where nothing at all is
            ' selected produces two messages, one for each group.
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Corrugation Degree -> Not Selected")
                ietsfalse = True
            End If


            ' Same OR over the five extent buttons as for the degrees. Extents are only required
            ' here, where a non-zero degree is implied.
            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(butF9E1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(butF9E2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(butF9E3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(butF9E4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(butF9E5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Corrugation Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies the same degree/extent rule as F9CHECK to the rutting row, using bf10d0 to bf10d5
    ''' for degree and bf10e1 to bf10e5 for extent. Only the controls and the message text differ,
    ''' so any change to the rule has to be made in each row check separately.
    ''' </summary>
    Sub F10CHECK()
        Dim gekieslaasgood As Boolean = True

        ' Example: bf10d0 and bf10e2 both selected make gekieslaasgood False and add the Rutting
        ' Degree conflict message. bf10d0 selected alone adds nothing.
        If checkbuttonstatus(bf10d0.Image) = True Then
            gekieslaasgood = True
            If checkbuttonstatus(bf10e1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf10e2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf10e3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf10e4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf10e5.Image) = True Then
                gekieslaasgood = False
            End If
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Rutting Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else

            ' This branch is also reached when no degree button is selected at all, not even
            ' degree 0. That is how an untouched row gets flagged.
            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(bf10d1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf10d2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf10d3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf10d4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf10d5.Image) = True Then
                gekieslaasgood1 = True
            End If
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Rutting Degree -> Not Selected")
                ietsfalse = True
            End If


            ' The extent group is tested even when the degree test above already failed, so both
            ' messages can appear for the same row.
            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(bf10e1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf10e2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf10e3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf10e4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf10e5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Rutting Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same rule as F9CHECK, applied to the loose material row through the bf11 degree and extent
    ''' buttons, with its own message texts.
    ''' </summary>
    Sub F11CHECK()
        Dim gekieslaasgood As Boolean = True

        ' The degree-0 case exits without checking degrees 1 to 5. A row with both degree 0 and
        ' another degree selected passes as long as no extent is selected.
        If checkbuttonstatus(bf11d0.Image) = True Then
            gekieslaasgood = True
            If checkbuttonstatus(bf11e1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf11e2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf11e3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf11e4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf11e5.Image) = True Then
                gekieslaasgood = False
            End If
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Loose Material Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else

            ' Example: bf11d2 and bf11d4 both selected still counts as one valid degree choice,
            ' because only presence is recorded.
            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(bf11d1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf11d2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf11d3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf11d4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf11d5.Image) = True Then
                gekieslaasgood1 = True
            End If
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Loose Material Degree -> Not Selected")
                ietsfalse = True
            End If


            ' Example: bf11d1 selected with bf11e5 selected passes silently. bf11d1 selected with
            ' no extent adds the Loose Material Extent message.
            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(bf11e1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf11e2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf11e3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf11e4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf11e5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Loose Material Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same rule as F9CHECK, applied to the fixed stoniness row through the bf12 degree and extent
    ''' buttons.
    ''' </summary>
    Sub F12CHECK()
        Dim gekieslaasgood As Boolean = True

        ' Selection comes from the image's top-left pixel through checkbuttonstatus, so the button
        ' images must be swapped on click for this test to see the change.
        If checkbuttonstatus(bf12d0.Image) = True Then
            gekieslaasgood = True
            If checkbuttonstatus(bf12e1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf12e2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf12e3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf12e4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf12e5.Image) = True Then
                gekieslaasgood = False
            End If
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Stoniness:Fixed Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else

            ' Reached whenever bf12d0 reads as unselected. Degrees 1 to 5 and extents 1 to 5 must
            ' then each have at least one selected button.
            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(bf12d1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf12d2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf12d3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf12d4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf12d5.Image) = True Then
                gekieslaasgood1 = True
            End If
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Stoniness:Fixed Degree -> Not Selected")
                ietsfalse = True
            End If


            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(bf12e1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf12e2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf12e3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf12e4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf12e5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Stoniness:Fixed Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same rule as F9CHECK, applied to the loose stoniness row through the bf13 degree and extent
    ''' buttons.
    ''' </summary>
    Sub F13CHECK()
        Dim gekieslaasgood As Boolean = True

        ' Example: bf13d0 unselected, bf13d5 selected and bf13e3 selected pass both tests and add
        ' no message.
        If checkbuttonstatus(bf13d0.Image) = True Then
            gekieslaasgood = True
            If checkbuttonstatus(bf13e1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf13e2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf13e3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf13e4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf13e5.Image) = True Then
                gekieslaasgood = False
            End If
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Stoniness:Loose Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else

            ' A missing degree and a missing extent are reported as separate list entries, so the
            ' user sees exactly which half of the row is incomplete.
            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(bf13d1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf13d2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf13d3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf13d4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf13d5.Image) = True Then
                gekieslaasgood1 = True
            End If
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Stoniness:Loose Degree -> Not Selected")
                ietsfalse = True
            End If


            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(bf13e1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf13e2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf13e3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf13e4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf13e5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Stoniness:Loose Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same rule as F9CHECK, applied to the transverse erosion row through the bf14 degree and
    ''' extent buttons.
    ''' </summary>
    Sub F14CHECK()
        Dim gekieslaasgood As Boolean = True

        ' Example: bf14d0 selected together with bf14e1 and bf14e4 adds one conflict message and
        ' sets ietsfalse.
        If checkbuttonstatus(bf14d0.Image) = True Then
            gekieslaasgood = True
            If checkbuttonstatus(bf14e1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf14e2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf14e3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf14e4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf14e5.Image) = True Then
                gekieslaasgood = False
            End If
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Erosion:Transverse Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else

            ' Each of the five degree buttons is tested even after one is found, which only costs
            ' extra pixel reads and does not change the result.
            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(bf14d1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf14d2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf14d3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf14d4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf14d5.Image) = True Then
                gekieslaasgood1 = True
            End If
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Erosion:Transverse Degree -> Not Selected")
                ietsfalse = True
            End If


            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(bf14e1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf14e2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf14e3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf14e4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf14e5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Erosion:Transverse Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same rule as F9CHECK, applied to the longitudinal erosion row through the bf15 degree and
    ''' extent buttons. It is the last row check checksave calls.
    ''' </summary>
    Sub F15CHECK()
        Dim gekieslaasgood As Boolean = True

        ' Example: nothing selected in this row skips this branch and adds both the Longitudinal
        ' Degree and the Longitudinal Extent messages below.
        If checkbuttonstatus(bf15d0.Image) = True Then
            gekieslaasgood = True
            If checkbuttonstatus(bf15e1.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf15e2.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf15e3.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf15e4.Image) = True Then
                gekieslaasgood = False
            End If
            If checkbuttonstatus(bf15e5.Image) = True Then
                gekieslaasgood = False
            End If
            If gekieslaasgood = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Erosion:Longitudinal Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else

            Dim gekieslaasgood1 As Boolean = False
            If checkbuttonstatus(bf15d1.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf15d2.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf15d3.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf15d4.Image) = True Then
                gekieslaasgood1 = True
            End If
            If checkbuttonstatus(bf15d5.Image) = True Then
                gekieslaasgood1 = True
            End If
            If gekieslaasgood1 = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Erosion:Longitudinal Degree -> Not Selected")
                ietsfalse = True
            End If


            Dim gekieslaasgoodext As Boolean = False
            If checkbuttonstatus(bf15e1.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf15e2.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf15e3.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf15e4.Image) = True Then
                gekieslaasgoodext = True
            End If
            If checkbuttonstatus(bf15e5.Image) = True Then
                gekieslaasgoodext = True
            End If
            If gekieslaasgoodext = False Then

                fErrorNotComplete.ListBox1.Items.Add("Surface Distress/Engineering Assessment -> Erosion:Longitudinal Extent -> Not Selected")
                ietsfalse = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Decides whether a toggle button is selected by sampling one pixel of its image. A red
    ''' component of 0 at the top-left corner (the grey image, per the existing note) returns False,
    ''' and any red value from 1 to 255 returns True. Example: a pixel with R=0 returns False and
    ''' R=200 returns True. Only that single pixel is read, so the selected and unselected images
    ''' must differ in red at (0,0), or every button will read the same way.
    ''' </summary>
    Function checkbuttonstatus(ByVal fxprentjie As Bitmap) As Boolean
        If fxprentjie.GetPixel(0, 0).R = 0 Then
            'grys,disabled
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Runs the whole pre-save validation and opens fErrorNotComplete when something is incomplete.
    ''' Order matters: the flag and the list are reset first so messages from an earlier attempt do
    ''' not pile up, the field flags are computed before they are turned into messages further down,
    ''' and the row checks come last so they append after the field messages.
    ''' </summary>
    Private Sub checksave()
        ietsfalse = False
        fErrorNotComplete.ListBox1.Items.Clear()
        ' A box still showing its placeholder text counts as empty, so the text Start km is
        ' rejected the same as a blank box.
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
        ' Region and road type have no placeholder comparison; only an empty string fails here.
        If tregion.Text = "" Then
            ' A missing region raises ietsfalse, but no list message is ever added for it.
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


        ' These three flags are read as they stand, since this method never assigns them. None of
        ' them adds a message of its own.
        If overallpavementgekies = False Then
            ietsfalse = True
        End If
        If attentiongekies = False Then
            ietsfalse = True
        End If
        If roadgekies = False Then
            ietsfalse = True
        End If
        ' The field flags computed above are checked again here only to add one message per
        ' missing field, in a fixed order: start km, end km, start description, end description,
        ' road type.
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
        ' The comparison is case-insensitive through UCase, so None, none and NONE are all treated
        ' as a missing assessor, the same as an empty box.
        If tAssessor.Text = "" Or UCase(tAssessor.Text) = "NONE" Then
            fErrorNotComplete.ListBox1.Items.Add("Road Segment Information -> Assessor Name Missing")
            ietsfalse = True
        End If

        ' The row checks only append to the list and raise ietsfalse. Their messages therefore
        ' follow the field messages, in row order from F8CHECK to F15CHECK.
        F8CHECK()

        F9CHECK()
        F10CHECK()
        F11CHECK()
        F12CHECK()
        F13CHECK()
        F14CHECK()
        F15CHECK()
        ' The list count decides the outcome. If nothing was added, ietsfalse is reset to False
        ' even when a flag without a message (region, overall pavement, attention or road) set it,
        ' so those flags alone never open the dialog. Example: with only tregion empty, the count
        ' is 0 and no dialog appears.
        If fErrorNotComplete.ListBox1.Items.Count > 0 Then Else ietsfalse = False
        ' ShowDialog blocks until the user closes the error form, and ietsfalse stays True after
        ' it closes.
        If ietsfalse = True Then
            fErrorNotComplete.ShowDialog()
        End If
    End Sub
End Class
