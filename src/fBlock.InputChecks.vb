' Handles the prompt text, width boxes and priority buttons of a data-entry form, and checks that
' each rating row F3 to F13 has a valid mix of selected degree and extent buttons. Prompt boxes
' show a dark blue prompt when empty and clear it on a mouse click. The width boxes keep the last
' entered value in the roadwidth and shoulderwidth fields and show it with a two-space "(M)"
' suffix. Each FnCHECK method reads button state through checkbuttonstatus, adds one line per
' problem to fErrorNotComplete.ListBox1 and sets the shared ietsfalse flag. None of them clears
' the list or the flag, so any reset happens outside these methods.
Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the A, B and C heavy-rehab attention buttons act as one exclusive choice. It marks an
    ''' attention choice as made, unticks the "none" box, and stores the letter in
    ''' attentionheavyrehabpriority.
    ''' </summary>
    Public Sub sitaanattentionhrehab(ByVal i As Char)
        attentiongekies = True
        attentionnone.Checked = False
        ' All three buttons are switched off first, so at most one ends up showing its ON image.
        ' For example, i = "B" leaves A OFF, B ON and C OFF.
        battentionhrehabA.Image = BUTattentionAOFF
        battentionhrehabB.Image = BUTattentionBOFF
        battentionhrehabC.Image = BUTattentionCOFF
        ' A character other than "A", "B" or "C" leaves all three OFF, but it is still stored
        ' below and attentiongekies is still True.
        If i = "A" Then battentionhrehabA.Image = BUTattentionAON
        If i = "B" Then battentionhrehabB.Image = BUTattentionBON
        If i = "C" Then battentionhrehabC.Image = BUTattentionCON
        ' The stored value is the letter passed in, not read back from the images, so the images
        ' and this field agree only when every change goes through this method.
        attentionheavyrehabpriority = i
    End Sub
    ''' <summary>
    ''' Clears the prompt only when the box holds exactly "Road No". Real content is left alone, but
    ''' a user value that equals the prompt is wiped too. Black text marks user input, against the
    ''' dark blue used for the prompt.
    ''' </summary>
    Private Sub troadno_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tRoadNo.MouseClick
        If tRoadNo.Text = "Road No" Then
            tRoadNo.Text = ""
            tRoadNo.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Puts the prompt back when the box is left empty. Whitespace-only text is not empty, so it
    ''' stays. While the prompt shows, Text holds the prompt string, so code that reads tRoadNo.Text
    ''' sees "Road No" rather than an empty value.
    ''' </summary>
    Private Sub troadno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tRoadNo.Leave
        If tRoadNo.Text = "" Then
            tRoadNo.ForeColor = Color.DarkBlue
            tRoadNo.Text = "Road No"
        End If
    End Sub
    ''' <summary>
    ''' Same prompt pattern as the road number box, with "Start KM" as the prompt. The Leave and
    ''' MouseClick strings must match exactly, or the prompt would never be cleared on click.
    ''' </summary>
    Private Sub tstartkm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tStartkm.Leave
        If tStartkm.Text = "" Then
            tStartkm.ForeColor = Color.DarkBlue
            tStartkm.Text = "Start KM"
        End If
    End Sub
    Private Sub tstartkm_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tStartkm.MouseClick
        If tStartkm.Text = "Start KM" Then
            tStartkm.Text = ""
            tStartkm.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Clears the "Start DESC" prompt on click. This is paired with the Leave handler below, which
    ''' restores the same string.
    ''' </summary>
    Private Sub tstartdesc_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tStartDesc.MouseClick
        If tStartDesc.Text = "Start DESC" Then
            tStartDesc.Text = ""
            tStartDesc.ForeColor = Color.Black
        End If
    End Sub
    Private Sub tstartdesc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tStartDesc.Leave
        If tStartDesc.Text = "" Then
            tStartDesc.ForeColor = Color.DarkBlue
            tStartDesc.Text = "Start DESC"
        End If
    End Sub
    ''' <summary>
    ''' Uses the upper-case prompt "END KM". The comparison is case-sensitive, so the click handler
    ''' checks the same upper-case text.
    ''' </summary>
    Private Sub tendkm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tEndkm.Leave
        If tEndkm.Text = "" Then
            tEndkm.ForeColor = Color.DarkBlue
            tEndkm.Text = "END KM"
        End If
    End Sub
    Private Sub tendkm_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tEndkm.MouseClick
        If tEndkm.Text = "END KM" Then
            tEndkm.Text = ""
            tEndkm.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Clears the "END DESC" prompt on click only when the box holds exactly that text.
    ''' </summary>
    Private Sub tenddesc_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tEndDesc.MouseClick
        If tEndDesc.Text = "END DESC" Then
            tEndDesc.Text = ""
            tEndDesc.ForeColor = Color.Black
        End If
    End Sub
    Private Sub tenddesc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tEndDesc.Leave
        If tEndDesc.Text = "" Then
            tEndDesc.ForeColor = Color.DarkBlue
            tEndDesc.Text = "END DESC"
        End If
    End Sub
    ''' <summary>
    ''' Updates the assessor field only when the box is non-empty, so clearing the box keeps the
    ''' previous assessor. Trim strips leading and trailing spaces, so a box holding only spaces
    ''' sets assessor to an empty string.
    ''' </summary>
    Private Sub tassessor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tAssessor.Leave
        If tAssessor.Text <> "" Then
            assessor = Trim(tAssessor.Text)
        End If
    End Sub
    ''' <summary>
    ''' Blanks the box on every click, even when it holds a real value, so the user types a fresh
    ''' width. The Leave handler restores the stored value if nothing is typed.
    ''' </summary>
    Private Sub troadwidth_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tRoadWidth.MouseClick
        tRoadWidth.Text = ""
    End Sub
    ''' <summary>
    ''' An empty box on Leave redisplays the last stored roadwidth with the suffix and leaves the
    ''' field unchanged. Otherwise the suffix is stripped and the rest is stored.
    ''' </summary>
    Private Sub troadwidth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tRoadWidth.Leave
        If tRoadWidth.Text = "" Then
            tRoadWidth.Text = roadwidth + "  (M)"
        Else
            ' Removing the suffix before storing keeps "  (M)" out of roadwidth, so it is not
            ' doubled when redisplayed. For example, typing 7.5 stores "7.5" and shows "7.5  (M)".
            ' The Replace matches only the exact two-space form, so "7.5 (M)" would be stored as
            ' typed.
            roadwidth = tRoadWidth.Text.Replace("  (M)", "")
            tRoadWidth.Text = (roadwidth + "  (M)")
        End If
    End Sub
    ''' <summary>
    ''' Same store-and-redisplay logic as the road width box, applied to shoulderwidth with the same
    ''' two-space "(M)" suffix.
    ''' </summary>
    Private Sub tshoulderwidth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tShoulderWidth.Leave
        If tShoulderWidth.Text = "" Then
            tShoulderWidth.Text = shoulderwidth + "  (M)"
        Else
            shoulderwidth = tShoulderWidth.Text.Replace("  (M)", "")
            tShoulderWidth.Text = (shoulderwidth + "  (M)")
        End If
    End Sub
    ''' <summary>
    ''' Unconditional clear on click, matching the road width box. An unedited box gets its old
    ''' value back on Leave.
    ''' </summary>
    Private Sub tshoulderwidth_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tShoulderWidth.MouseClick
        tShoulderWidth.Text = ""
    End Sub
    ''' <summary>
    ''' Validates row F3. If degree 0 is chosen, no extent may be chosen. Otherwise one of degrees 1
    ''' to 5 and one of extents 1 to 5 must both be chosen. A button counts as chosen when
    ''' checkbuttonstatus returns True for its image.
    ''' </summary>
    Public Sub F3CHECK()
        Dim go3 As Boolean = True
        ' Degree 0 takes this branch however the other degree buttons stand, and here an empty
        ' extent is the required state, not an error.
        If checkbuttonstatus(butsfd0.Image) = True Then
            go3 = True
            ' Any one selected extent is enough to fail. Each test can only set go3 to False,
            ' never back to True, so the order of the five tests does not matter.
            If checkbuttonstatus(butsfe1.Image) = True Then go3 = False
            If checkbuttonstatus(butsfe2.Image) = True Then go3 = False
            If checkbuttonstatus(butsfe3.Image) = True Then go3 = False
            If checkbuttonstatus(butsfe4.Image) = True Then go3 = False
            If checkbuttonstatus(butsfe5.Image) = True Then go3 = False
            ' labF3.Text is built into the message, so the list shows the row's on-screen caption.
            ' Example: degree 0 plus extent 2 adds one "Degree = 0, but extent clicked" line.
            If go3 = False Then fErrorNotComplete.ListBox1.Items.Add("F3 - Surfacing Assessment -> " + labF3.Text + " -> Degree = 0, but extent clicked, extent must be empty also")
            If go3 = False Then ietsfalse = True
        Else
            ' Without degree 0, the degree and extent tests run independently. A row with nothing
            ' selected therefore adds two lines, "Degree -> Not Selected" and "Extent -> Not
            ' Selected".
            Dim go3_2 As Boolean = False
            ' Each selected button can only raise the flag to True, so the result is an OR over
            ' degrees 1 to 5. Selecting two degrees still passes here.
            If checkbuttonstatus(butsfd1.Image) = True Then go3_2 = True
            If checkbuttonstatus(butsfd2.Image) = True Then go3_2 = True
            If checkbuttonstatus(butsfd3.Image) = True Then go3_2 = True
            If checkbuttonstatus(butsfd4.Image) = True Then go3_2 = True
            If checkbuttonstatus(butsfd5.Image) = True Then go3_2 = True
            If go3_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F3 - Surfacing Assessment -> " + labF3.Text + " Degree -> Not Selected")
            If go3_2 = False Then ietsfalse = True
            ' The extent test is an OR over extents 1 to 5 only. It runs even when the degree test
            ' has failed, so both problems are reported together.
            Dim go3_3 As Boolean = False
            If checkbuttonstatus(butsfe1.Image) = True Then go3_3 = True
            If checkbuttonstatus(butsfe2.Image) = True Then go3_3 = True
            If checkbuttonstatus(butsfe3.Image) = True Then go3_3 = True
            If checkbuttonstatus(butsfe4.Image) = True Then go3_3 = True
            If checkbuttonstatus(butsfe5.Image) = True Then go3_3 = True
            If go3_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F3 - Surfacing Assessment -> " + labF3.Text + " Extent -> Not Selected")
            If go3_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' Same three-way rule as F3, applied to the butscd degree and butsce extent buttons, with the
    ''' messages labelled F4 and captioned by labF4.Text.
    ''' </summary>
    Public Sub F4CHECK()
        Dim go4 As Boolean = True
        If checkbuttonstatus(butscd0.Image) = True Then
            go4 = True
            If checkbuttonstatus(butsce1.Image) = True Then go4 = False
            If checkbuttonstatus(butsce2.Image) = True Then go4 = False
            If checkbuttonstatus(butsce3.Image) = True Then go4 = False
            If checkbuttonstatus(butsce4.Image) = True Then go4 = False
            If checkbuttonstatus(butsce5.Image) = True Then go4 = False
            If go4 = False Then fErrorNotComplete.ListBox1.Items.Add("F4 - Surfacing Assessment -> " + labF4.Text + " Degree = 0, but extent clicked, extent must be empty also")
            If go4 = False Then ietsfalse = True
        Else
            Dim go4_2 As Boolean = False
            If checkbuttonstatus(butscd1.Image) = True Then go4_2 = True
            If checkbuttonstatus(butscd2.Image) = True Then go4_2 = True
            If checkbuttonstatus(butscd3.Image) = True Then go4_2 = True
            If checkbuttonstatus(butscd4.Image) = True Then go4_2 = True
            If checkbuttonstatus(butscd5.Image) = True Then go4_2 = True
            If go4_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F4 - Surfacing Assessment -> " + labF4.Text + " Degree -> Not Selected")
            If go4_2 = False Then ietsfalse = True
            Dim go4_3 As Boolean = False
            If checkbuttonstatus(butsce1.Image) = True Then go4_3 = True
            If checkbuttonstatus(butsce2.Image) = True Then go4_3 = True
            If checkbuttonstatus(butsce3.Image) = True Then go4_3 = True
            If checkbuttonstatus(butsce4.Image) = True Then go4_3 = True
            If checkbuttonstatus(butsce5.Image) = True Then go4_3 = True
            If go4_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F4 - Surfacing Assessment -> " + labF4.Text + " Extent -> Not Selected")
            If go4_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' Row F5 has degree buttons only. Any one of degrees 0 to 5 satisfies it, so degree 0 is a
    ''' valid answer here and no extent is checked.
    ''' </summary>
    Public Sub F5CHECK()
        Dim go5 As Boolean = False
        ' The flag starts False and any selected degree sets it True, so only a row with no degree
        ' selected is reported.
        If checkbuttonstatus(butsald0.Image) = True Then go5 = True
        If checkbuttonstatus(butsald1.Image) = True Then go5 = True
        If checkbuttonstatus(butsald2.Image) = True Then go5 = True
        If checkbuttonstatus(butsald3.Image) = True Then go5 = True
        If checkbuttonstatus(butsald4.Image) = True Then go5 = True
        If checkbuttonstatus(butsald5.Image) = True Then go5 = True
        If go5 = False Then fErrorNotComplete.ListBox1.Items.Add("F5 - Surfacing Assessment -> " + labF5.Text + " Degree -> Not Selected")
        If go5 = False Then ietsfalse = True
    End Sub
    ''' <summary>
    ''' F6 applies the degree-0-means-no-extent rule to the binder condition buttons, butsbcd and
    ''' butsbce. Its messages use fixed text rather than a label caption.
    ''' </summary>
    Public Sub F6CHECK()
        Dim go6 As Boolean = True
        If checkbuttonstatus(butsbcd0.Image) = True Then
            go6 = True
            If checkbuttonstatus(butsbce1.Image) = True Then go6 = False
            If checkbuttonstatus(butsbce2.Image) = True Then go6 = False
            If checkbuttonstatus(butsbce3.Image) = True Then go6 = False
            If checkbuttonstatus(butsbce4.Image) = True Then go6 = False
            If checkbuttonstatus(butsbce5.Image) = True Then go6 = False
            ' One line with fixed wording is added whichever extent, or how many extents, were
            ' selected alongside degree 0.
            If go6 = False Then fErrorNotComplete.ListBox1.Items.Add("F6 - Surfacing Assessment -> Surfacing Defects -> Binder Condition Degree -> Degree = 0,but extent clicked,extent must be empty also")
            If go6 = False Then ietsfalse = True
        Else
            ' Degree 1 to 5 and extent 1 to 5 are checked separately, so an empty row adds both
            ' the degree and the extent message.
            Dim go6_2 As Boolean = False
            If checkbuttonstatus(butsbcd1.Image) = True Then go6_2 = True
            If checkbuttonstatus(butsbcd2.Image) = True Then go6_2 = True
            If checkbuttonstatus(butsbcd3.Image) = True Then go6_2 = True
            If checkbuttonstatus(butsbcd4.Image) = True Then go6_2 = True
            If checkbuttonstatus(butsbcd5.Image) = True Then go6_2 = True
            If go6_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F6 - Surfacing Assessment -> Surfacing Defects -> Binder Condition Degree -> Not Selected")
            If go6_2 = False Then ietsfalse = True
            Dim go6_3 As Boolean = False
            If checkbuttonstatus(butsbce1.Image) = True Then go6_3 = True
            If checkbuttonstatus(butsbce2.Image) = True Then go6_3 = True
            If checkbuttonstatus(butsbce3.Image) = True Then go6_3 = True
            If checkbuttonstatus(butsbce4.Image) = True Then go6_3 = True
            If checkbuttonstatus(butsbce5.Image) = True Then go6_3 = True
            If go6_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F6 - Surfacing Assessment -> Surfacing Defects -> Binder Condition Extent -> Not Selected")
            If go6_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' F7 uses the same three outcomes for the bleeding/flushing buttons, butsbfd and butsbfe, with
    ''' fixed message text.
    ''' </summary>
    Public Sub F7CHECK()
        Dim go7 As Boolean = True
        If checkbuttonstatus(butsbfd0.Image) = True Then
            go7 = True
            If checkbuttonstatus(butsbfe1.Image) = True Then go7 = False
            If checkbuttonstatus(butsbfe2.Image) = True Then go7 = False
            If checkbuttonstatus(butsbfe3.Image) = True Then go7 = False
            If checkbuttonstatus(butsbfe4.Image) = True Then go7 = False
            If checkbuttonstatus(butsbfe5.Image) = True Then go7 = False
            ' Fails when degree 0 is chosen together with any of the five extent buttons.
            If go7 = False Then fErrorNotComplete.ListBox1.Items.Add("F7 - Surfacing Assessment -> Surfacing Defects -> Bleeding/Flushing Degree -> Degree = 0,but extent clicked,extent must be empty also")
            If go7 = False Then ietsfalse = True
        Else
            Dim go7_2 As Boolean = False
            If checkbuttonstatus(butsbfd1.Image) = True Then go7_2 = True
            If checkbuttonstatus(butsbfd2.Image) = True Then go7_2 = True
            If checkbuttonstatus(butsbfd3.Image) = True Then go7_2 = True
            If checkbuttonstatus(butsbfd4.Image) = True Then go7_2 = True
            If checkbuttonstatus(butsbfd5.Image) = True Then go7_2 = True
            If go7_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F7 - Surfacing Assessment -> Surfacing Defects -> Bleeding/Flushing Degree -> Not Selected")
            If go7_2 = False Then ietsfalse = True
            Dim go7_3 As Boolean = False
            If checkbuttonstatus(butsbfe1.Image) = True Then go7_3 = True
            If checkbuttonstatus(butsbfe2.Image) = True Then go7_3 = True
            If checkbuttonstatus(butsbfe3.Image) = True Then go7_3 = True
            If checkbuttonstatus(butsbfe4.Image) = True Then go7_3 = True
            If checkbuttonstatus(butsbfe5.Image) = True Then go7_3 = True
            If go7_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F7 - Surfacing Assessment -> Surfacing Defects -> Bleeding/Flushing Extent -> Not Selected")
            If go7_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' F8 applies the same rule to the structural row's bcbsd degree and bcbse extent buttons,
    ''' captioned by labF8.Text.
    ''' </summary>
    Public Sub F8CHECK()
        Dim go8 As Boolean = True
        If checkbuttonstatus(bcbsd0.Image) = True Then
            go8 = True
            If checkbuttonstatus(bcbse1.Image) = True Then go8 = False
            If checkbuttonstatus(bcbse2.Image) = True Then go8 = False
            If checkbuttonstatus(bcbse3.Image) = True Then go8 = False
            If checkbuttonstatus(bcbse4.Image) = True Then go8 = False
            If checkbuttonstatus(bcbse5.Image) = True Then go8 = False
            ' Unlike the F3 message, no "->" separates the caption from "Degree = 0", so the
            ' wording differs slightly between rows.
            If go8 = False Then fErrorNotComplete.ListBox1.Items.Add("F8 - Structural Assessment -> " + labF8.Text + " Degree = 0, but extent clicked, extent must be empty also")
            If go8 = False Then ietsfalse = True
        Else
            Dim go8_2 As Boolean = False
            If checkbuttonstatus(bcbsd1.Image) = True Then go8_2 = True
            If checkbuttonstatus(bcbsd2.Image) = True Then go8_2 = True
            If checkbuttonstatus(bcbsd3.Image) = True Then go8_2 = True
            If checkbuttonstatus(bcbsd4.Image) = True Then go8_2 = True
            If checkbuttonstatus(bcbsd5.Image) = True Then go8_2 = True
            If go8_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F8 - Structural Assessment -> " + labF8.Text + " Degree -> Not Selected")
            If go8_2 = False Then ietsfalse = True
            Dim go8_3 As Boolean = False
            If checkbuttonstatus(bcbse1.Image) = True Then go8_3 = True
            If checkbuttonstatus(bcbse2.Image) = True Then go8_3 = True
            If checkbuttonstatus(bcbse3.Image) = True Then go8_3 = True
            If checkbuttonstatus(bcbse4.Image) = True Then go8_3 = True
            If checkbuttonstatus(bcbse5.Image) = True Then go8_3 = True
            If go8_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F8 - Structural Assessment -> " + labF8.Text + " Extent -> Not Selected")
            If go8_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' F9 is a degree-only row like F5. Any one of bcld0 to bcld5 passes, and no extent buttons
    ''' exist for it.
    ''' </summary>
    Public Sub F9CHECK()
        Dim go9 As Boolean = False
        If checkbuttonstatus(bcld0.Image) = True Then go9 = True
        If checkbuttonstatus(bcld1.Image) = True Then go9 = True
        If checkbuttonstatus(bcld2.Image) = True Then go9 = True
        If checkbuttonstatus(bcld3.Image) = True Then go9 = True
        If checkbuttonstatus(bcld4.Image) = True Then go9 = True
        If checkbuttonstatus(bcld5.Image) = True Then go9 = True
        If go9 = False Then fErrorNotComplete.ListBox1.Items.Add("F9 - Structural Assessment -> " + labF9.Text + " Degree -> Not Selected")
        If go9 = False Then ietsfalse = True
    End Sub
    ''' <summary>
    ''' F10 checks the bf10 degree and extent buttons under the "Functional Criteria" heading, with
    ''' the same degree-0 and degree 1 to 5 rules as F3.
    ''' </summary>
    Public Sub F10CHECK()
        Dim go_10 As Boolean = True
        If checkbuttonstatus(bf10d0.Image) = True Then
            go_10 = True
            If checkbuttonstatus(bf10e1.Image) = True Then go_10 = False
            If checkbuttonstatus(bf10e2.Image) = True Then go_10 = False
            If checkbuttonstatus(bf10e3.Image) = True Then go_10 = False
            If checkbuttonstatus(bf10e4.Image) = True Then go_10 = False
            If checkbuttonstatus(bf10e5.Image) = True Then go_10 = False
            If go_10 = False Then fErrorNotComplete.ListBox1.Items.Add("F10 - Functional Criteria -> " + labF10.Text + " Degree = 0, but extent clicked, extent must be empty also")
            If go_10 = False Then ietsfalse = True
        Else
            ' Example: degree 2 selected and no extent selected sets go_10_2 True and leaves
            ' go_10_3 False, so only the "Extent -> Not Selected" line is added.
            Dim go_10_2 As Boolean = False
            If checkbuttonstatus(bf10d1.Image) = True Then go_10_2 = True
            If checkbuttonstatus(bf10d2.Image) = True Then go_10_2 = True
            If checkbuttonstatus(bf10d3.Image) = True Then go_10_2 = True
            If checkbuttonstatus(bf10d4.Image) = True Then go_10_2 = True
            If checkbuttonstatus(bf10d5.Image) = True Then go_10_2 = True
            If go_10_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F10 - Functional Criteria -> " + labF10.Text + " Degree -> Not Selected")
            If go_10_2 = False Then ietsfalse = True
            Dim go_10_3 As Boolean = False
            If checkbuttonstatus(bf10e1.Image) = True Then go_10_3 = True
            If checkbuttonstatus(bf10e2.Image) = True Then go_10_3 = True
            If checkbuttonstatus(bf10e3.Image) = True Then go_10_3 = True
            If checkbuttonstatus(bf10e4.Image) = True Then go_10_3 = True
            If checkbuttonstatus(bf10e5.Image) = True Then go_10_3 = True
            If go_10_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F10 - Functional Criteria -> " + labF10.Text + " Extent -> Not Selected")
            If go_10_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' F11 repeats the F10 rule for the bf11 buttons. Its caption comes from LabF11, whose
    ''' capitalisation differs from the other labels.
    ''' </summary>
    Public Sub F11CHECK()
        Dim go_11 As Boolean = True
        If checkbuttonstatus(bf11d0.Image) = True Then
            go_11 = True
            If checkbuttonstatus(bf11e1.Image) = True Then go_11 = False
            If checkbuttonstatus(bf11e2.Image) = True Then go_11 = False
            If checkbuttonstatus(bf11e3.Image) = True Then go_11 = False
            If checkbuttonstatus(bf11e4.Image) = True Then go_11 = False
            If checkbuttonstatus(bf11e5.Image) = True Then go_11 = False
            If go_11 = False Then fErrorNotComplete.ListBox1.Items.Add("F11 - Functional Criteria -> " + LabF11.Text + " Degree = 0, but extent clicked, extent must be empty also")
            If go_11 = False Then ietsfalse = True
        Else
            ' Degree and extent are OR-ed separately over their five non-zero buttons. Each
            ' shortfall adds its own line and sets ietsfalse.
            Dim go_11_2 As Boolean = False
            If checkbuttonstatus(bf11d1.Image) = True Then go_11_2 = True
            If checkbuttonstatus(bf11d2.Image) = True Then go_11_2 = True
            If checkbuttonstatus(bf11d3.Image) = True Then go_11_2 = True
            If checkbuttonstatus(bf11d4.Image) = True Then go_11_2 = True
            If checkbuttonstatus(bf11d5.Image) = True Then go_11_2 = True
            If go_11_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F11 - Functional Criteria -> " + LabF11.Text + " Degree -> Not Selected")
            If go_11_2 = False Then ietsfalse = True
            Dim go_11_3 As Boolean = False
            If checkbuttonstatus(bf11e1.Image) = True Then go_11_3 = True
            If checkbuttonstatus(bf11e2.Image) = True Then go_11_3 = True
            If checkbuttonstatus(bf11e3.Image) = True Then go_11_3 = True
            If checkbuttonstatus(bf11e4.Image) = True Then go_11_3 = True
            If checkbuttonstatus(bf11e5.Image) = True Then go_11_3 = True
            If go_11_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F11 - Functional Criteria -> " + LabF11.Text + " Extent -> Not Selected")
            If go_11_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' F12 applies the same rule to the bf12 buttons under the "Structural Assessment" heading,
    ''' captioned by labF12.Text.
    ''' </summary>
    Public Sub F12CHECK()
        Dim go_12 As Boolean = True
        If checkbuttonstatus(bf12d0.Image) = True Then
            go_12 = True
            If checkbuttonstatus(bf12e1.Image) = True Then go_12 = False
            If checkbuttonstatus(bf12e2.Image) = True Then go_12 = False
            If checkbuttonstatus(bf12e3.Image) = True Then go_12 = False
            If checkbuttonstatus(bf12e4.Image) = True Then go_12 = False
            If checkbuttonstatus(bf12e5.Image) = True Then go_12 = False
            ' Reports an extent chosen alongside degree 0. Degree 0 with no extent adds nothing.
            If go_12 = False Then fErrorNotComplete.ListBox1.Items.Add("F12 - Structural Assessment -> " + labF12.Text + " Degree = 0, but extent clicked, extent must be empty also")
            If go_12 = False Then ietsfalse = True
        Else
            Dim go_12_2 As Boolean = False
            If checkbuttonstatus(bf12d1.Image) = True Then go_12_2 = True
            If checkbuttonstatus(bf12d2.Image) = True Then go_12_2 = True
            If checkbuttonstatus(bf12d3.Image) = True Then go_12_2 = True
            If checkbuttonstatus(bf12d4.Image) = True Then go_12_2 = True
            If checkbuttonstatus(bf12d5.Image) = True Then go_12_2 = True
            If go_12_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F12 - Structural Assessment -> " + labF12.Text + " Degree -> Not Selected")
            If go_12_2 = False Then ietsfalse = True
            Dim go_12_3 As Boolean = False
            If checkbuttonstatus(bf12e1.Image) = True Then go_12_3 = True
            If checkbuttonstatus(bf12e2.Image) = True Then go_12_3 = True
            If checkbuttonstatus(bf12e3.Image) = True Then go_12_3 = True
            If checkbuttonstatus(bf12e4.Image) = True Then go_12_3 = True
            If checkbuttonstatus(bf12e5.Image) = True Then go_12_3 = True
            If go_12_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F12 - Structural Assessment -> " + labF12.Text + " Extent -> Not Selected")
            If go_12_3 = False Then ietsfalse = True
        End If
    End Sub
    ''' <summary>
    ''' F13 is the last row checked here and uses the same rule for the bf13 buttons, captioned by
    ''' labF13.Text. Like the others, it only adds to the error list and the ietsfalse flag.
    ''' </summary>
    Public Sub F13CHECK()
        Dim go_13 As Boolean = True
        If checkbuttonstatus(bf13d0.Image) = True Then
            go_13 = True
            If checkbuttonstatus(bf13e1.Image) = True Then go_13 = False
            If checkbuttonstatus(bf13e2.Image) = True Then go_13 = False
            If checkbuttonstatus(bf13e3.Image) = True Then go_13 = False
            If checkbuttonstatus(bf13e4.Image) = True Then go_13 = False
            If checkbuttonstatus(bf13e5.Image) = True Then go_13 = False
            If go_13 = False Then fErrorNotComplete.ListBox1.Items.Add("F13 - Structural Assessment -> " + labF13.Text + " Degree = 0, but extent clicked, extent must be empty also")
            If go_13 = False Then ietsfalse = True
        Else
            Dim go_13_2 As Boolean = False
            If checkbuttonstatus(bf13d1.Image) = True Then go_13_2 = True
            If checkbuttonstatus(bf13d2.Image) = True Then go_13_2 = True
            If checkbuttonstatus(bf13d3.Image) = True Then go_13_2 = True
            If checkbuttonstatus(bf13d4.Image) = True Then go_13_2 = True
            If checkbuttonstatus(bf13d5.Image) = True Then go_13_2 = True
            If go_13_2 = False Then fErrorNotComplete.ListBox1.Items.Add("F13 - Structural Assessment -> " + labF13.Text + " Degree -> Not Selected")
            If go_13_2 = False Then ietsfalse = True
            ' The extent test runs whatever the degree result, so a row missing both adds two
            ' lines to fErrorNotComplete.ListBox1.
            Dim go_13_3 As Boolean = False
            If checkbuttonstatus(bf13e1.Image) = True Then go_13_3 = True
            If checkbuttonstatus(bf13e2.Image) = True Then go_13_3 = True
            If checkbuttonstatus(bf13e3.Image) = True Then go_13_3 = True
            If checkbuttonstatus(bf13e4.Image) = True Then go_13_3 = True
            If checkbuttonstatus(bf13e5.Image) = True Then go_13_3 = True
            If go_13_3 = False Then fErrorNotComplete.ListBox1.Items.Add("F13 - Structural Assessment -> " + labF13.Text + " Extent -> Not Selected")
            If go_13_3 = False Then ietsfalse = True
        End If
    End Sub
End Class
