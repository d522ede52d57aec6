' Drives a map form that shows a GPS position and lets the user pick road links, bridges and
' culverts. The view is kept as per-scale bounds arrays (minxgps, maxxgps, minygps, maxygps)
' indexed by nScale. drawgps(0) redraws the map, and labGPSPos is placed by converting degrees to
' pixels with mx0 and my0. A timer copies the live coordinates from whichever host form
' fMain.QUARETRA9or12 names. Cancel reports back to that same host through its bCancel flag.
Imports System.Math
Imports System.Object
Imports System.Double
Imports AForge.Video.DirectShow
Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both zoom modes are switched off first, so the buttons and cursor return to normal before
    ''' the view moves.
    ''' </summary>
    Private Sub butCentreGPS_Click(sender As Object, e As EventArgs) Handles butCentreGPS.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default

        Dim dx0, dy0 As Double
        If bUseGPS = False Then
            MsgBox("GPS not connected")

        Else
            ' The new view keeps the current half-spans and is centred on the GPS labels. For
            ' example, latitude bounds 10.0 to 10.2 give dy0 = 0.1, so a GPS latitude of 10.5
            ' yields bounds 10.4 to 10.6.
            dy0 = (maxygps(nScale) - minygps(nScale)) / 2
            dx0 = (maxxgps(nScale) - minxgps(nScale)) / 2

            ' The centred view is written into the next scale slot, so lower slots keep their
            ' bounds. Once nScale reaches 100, slot 100 is overwritten each time.
            nScale = nScale + 1
            If (nScale > 100) Then nScale = 100

            minygps(nScale) = Val(labGPSLat.Text) - dy0
            maxygps(nScale) = Val(labGPSLat.Text) + dy0
            minxgps(nScale) = Val(labGPSLon.Text) - dx0
            maxxgps(nScale) = Val(labGPSLon.Text) + dx0

            drawgps(0)

            ' The labels are rewritten from the midpoint of the new bounds, which is the GPS value
            ' rounded to six decimals. Top is measured up from the picture's bottom edge because
            ' screen y grows downward.
            labGPSLat.Text = ((maxygps(nScale) + minygps(nScale)) / 2).ToString("#0.000000")
            labGPSLon.Text = ((maxxgps(nScale) + minxgps(nScale)) / 2).ToString("#0.000000")
            labGPSPos.Left = (Val(labGPSLon.Text) - minxgps(nScale)) * mx0
            labGPSPos.Top = PicGPS.Height - (Val(labGPSLat.Text) - minygps(nScale)) * my0
        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' nScale must be non-negative because it indexes the bounds arrays.
        If bUseGPS = True And nScale >= 0 Then
            ' Coordinates are copied from whichever form matches fMain.QUARETRA9or12. If none matches,
            ' the labels keep their last text.
            If fMain.QUARETRA9or12 = "QUARETRA9B" Then
                labGPSLon.Text = fQUARETRA9B.llon.Text
                labGPSLat.Text = fQUARETRA9B.llat.Text
            End If
            If fMain.QUARETRA9or12 = "QUARETRA9E" Then
                labGPSLon.Text = fQUARETRA9E.llon.Text
                labGPSLat.Text = fQUARETRA9E.llat.Text
            End If
            If fMain.QUARETRA9or12 = "QUARETRA19" Or fMain.QUARETRA9or12 = "TMHBP" Or fMain.QUARETRA9or12 = "QUARETRA12" Then
                labGPSLon.Text = fMain.llon.Text
                labGPSLat.Text = fMain.llat.Text
            End If
            If fMain.QUARETRA9or12 = "QUARETRA9D" Then
                labGPSLon.Text = fQUARETRA9D.llon.Text
                labGPSLat.Text = fQUARETRA9D.llat.Text
            End If


            ' Pixel x is (lon - minx) * mx0. For example, a longitude 0.05 past minx with mx0 =
            ' 2000 gives Left = 100.
            labGPSPos.Left = (Val(labGPSLon.Text) - minxgps(nScale)) * mx0
            labGPSPos.Top = PicGPS.Height - (Val(labGPSLat.Text) - minygps(nScale)) * my0
        End If

    End Sub

    ''' <summary>
    ''' For the hosts that were hidden, the handler sets their bCancel flag and shows them again.
    ''' The other two hosts only get the flag set.
    ''' </summary>
    Private Sub butCancel_Click(sender As Object, e As EventArgs) Handles butCancel.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default

        If fMain.QUARETRA9or12 = "QUARETRA9B" Then
            fQUARETRA9B.bCancel = True
            fQUARETRA9B.Show()
        End If
        If fMain.QUARETRA9or12 = "QUARETRA9E" Then
            fQUARETRA9E.bCancel = True
            fQUARETRA9E.Show()
        End If


        If fMain.QUARETRA9or12 = "QUARETRA9D" Then
            fQUARETRA9D.bCancel = True
            fQUARETRA9D.Show()
        End If
        If fMain.QUARETRA9or12 = "QUARETRA19" Then
            fQUARETRA19.bCancel = True
            fQUARETRA19.Show()
        End If
        ' fBlock and fQUARETRA12 open the map modally and wait for their own flag.
        If fMain.QUARETRA9or12 = "TMHBP" Then fBlock.bCancel = True
        If fMain.QUARETRA9or12 = "QUARETRA12" Then fQUARETRA12.bCancel = True



        ' DialogResult is set only when the form is modal, so that ShowDialog returns Cancel. Hide
        ' keeps the form instance for reuse.
        If Me.Modal Then Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub
    Private Sub ListVillages_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListVillages.SelectedIndexChanged
        Dim s As String
        s = ListVillages.Text
        Dim nchars As Int32
        ' The number after the last colon is the index into ListPlaces, so "Name: 7" selects item
        ' 7. With no colon InStrRev returns 0 and the whole text goes to Val, which gives 0 for
        ' non-numeric text. SetSelected throws if the index is outside ListPlaces.
        nchars = InStrRev(s, ":")
        Dim nselected As Int64
        nselected = Val(Mid(s, nchars + 1))
        ListPlaces.SetSelected(nselected, True)


    End Sub


    Private Sub ListBMSLinks_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBMSLinks.SelectedIndexChanged

        ' The handler acts only while bSelectLink is set. Otherwise, changing the selection does
        ' nothing.
        If bSelectLink = True Then

            Dim idx As Int32
            ' This handler uses the first colon, unlike the village list, which uses the last one.
            idx = InStr(ListBMSLinks.Text, ":")
            If idx > 0 Then
                Dim nLinkSelected As Int64 = Val(Trim(Mid(ListBMSLinks.Text, idx + 1)))

                ' A number of 0 or one above nLinks leaves nSelectedLink at its previous value, so
                ' the labels below show that older link.
                If nLinkSelected > 0 And nLinkSelected <= nLinks Then
                    nSelectedLink = nLinkSelected
                End If

                LSelectedLink.Text = gps_Link(Links(nSelectedLink, 0))
                LSelectedPlace.Text = Links_Villages(nSelectedLink)
                FindinBridgesorCulverts(LSelectedLink.Text)
            End If
            drawgps(0)
            ' bSelectLink is cleared only after butSelectLink_Click runs, so that handler still
            ' sees it set.
            butSelectLink_Click(sender, e)

            bSelectLink = False
            butFit_Click(sender, e)
            butFit.Enabled = True
        End If
    End Sub

    Private Sub PicGPS_Click(sender As Object, e As EventArgs) Handles PicGPS.Click

    End Sub
    ''' <summary>
    ''' Each of the six overlay checkboxes redraws only once bProgramstarted is true. This skips
    ''' drawing while the checkboxes are being changed before then.
    ''' </summary>
    Private Sub cBridgesLabels_CheckedChanged(sender As Object, e As EventArgs) Handles cBridgesLabels.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cMCLabels_CheckedChanged(sender As Object, e As EventArgs) Handles cMCLabels.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cLCLabels_CheckedChanged(sender As Object, e As EventArgs) Handles cLCLabels.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cBridges_CheckedChanged(sender As Object, e As EventArgs) Handles cBridges.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub
    Private Sub cMC_CheckedChanged(sender As Object, e As EventArgs) Handles cMC.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub
    Private Sub cLC_CheckedChanged(sender As Object, e As EventArgs) Handles cLC.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    ''' <summary>
    ''' Only QUARETRA19 lists are searched: bridges first, then MC, then LC. Each list is 1-based. The
    ''' first entry whose fourth comma field equals s sets LSelectedPlace to its third field. If
    ''' nothing matches, the label is left unchanged.
    ''' </summary>
    Private Sub FindinBridgesorCulverts(ByVal s As String)
        Dim ss() As String

        If fMain.labQUARETRAType.Text = "QUARETRA19" Then
            Dim n As Int64
            For n = 1 To fQUARETRA19.nListBridges_2BS
                ss = Split(fQUARETRA19.sListBridges_2BS(n), ",")
                ' Every list entry must split into at least four comma fields. Otherwise ss(3)
                ' raises an index error.
                If ss(3) = s Then
                    LSelectedPlace.Text = ss(2)
                    Exit Sub
                End If
            Next
            For n = 1 To fQUARETRA19.nListMC_2BS
                ss = Split(fQUARETRA19.sListMC_2BS(n), ",")
                If ss(3) = s Then
                    LSelectedPlace.Text = ss(2)
                    Exit Sub
                End If
            Next
            For n = 1 To fQUARETRA19.nListLC_2BS
                ss = Split(fQUARETRA19.sListLC_2BS(n), ",")
                If ss(3) = s Then
                    LSelectedPlace.Text = ss(2)
                    Exit Sub
                End If
            Next

        End If
    End Sub


End Class
