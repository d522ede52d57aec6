' These are the mouse and toolbar tools for the GPS map in PicGPS. A mouse release is handled by a
' set of mode flags (bZoomin, bZoomout, bSelectLink, bPan, bNew), and each flag is tested in its
' own If, so every flag that is set acts on the same release. A right-click instead writes the
' clicked position to fQUARETRA19 as degrees, minutes and seconds. Each view change writes a new
' window into the minxgps/maxxgps/minygps/maxygps arrays at index nScale, then redraws with
' drawgps(0). The setup box sets the shapefile path and the district and LM, then writes a
' per-manual config file.
Imports System.IO
Imports System.Data.OleDb
Imports System.Math

Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A pixel converts to map units with lat = (PicGPS.Height - Y) / my0 + minygps(nScale) and lon
    ''' = X / mx0 + minxgps(nScale). Y is flipped because pixel rows grow downward while latitude
    ''' grows upward.
    ''' </summary>
    Private Sub PicGPS_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicGPS.MouseUp, Me.MouseUp
        Dim i As Long, j As Long, n As Long
        Dim dmin As Double, d As Double, d50 As Double
        Dim xg As String
        Dim x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim Y00 As Double = (PicGPS.Height - e.Y) / my0 + minygps(nScale)
            Dim X00 As Double = e.X / mx0 + minxgps(nScale)
            ' Latitude is written as a magnitude with no sign, while longitude keeps its sign.
            Y00 = Math.Abs(Y00)
            xg = Format(Int(X00), "#0")
            ' The same text goes into all three sets of boxes on fQUARETRA19, so they always agree.
            fQUARETRA19.tB_GI_GPS_LON_DD.Text = xg
            fQUARETRA19.tMC_GI_GPS_Lon_DD.Text = xg
            fQUARETRA19.tLC_GI_GPS_LON_DD.Text = xg
            ' Minutes are the whole part of the fractional degrees times 60. For example, X00 =
            ' 28.5125 gives degrees 28 and 0.5125 * 60 = 30.75, so minutes are 30.
            xg = Format(Int((X00 - Int(X00)) * 60), "#0")
            fQUARETRA19.tB_GI_GPS_LON_MM.Text = xg
            fQUARETRA19.tMC_GI_GPS_Lon_MM.Text = xg
            fQUARETRA19.tLC_GI_GPS_LON_MM.Text = xg
            ' Seconds are the leftover fraction of minutes times 60, to two decimals. Continuing
            ' the example, 0.75 * 60 gives "45.00".
            xg = Format((((X00 - Int(X00)) * 60) - Int((X00 - Int(X00)) * 60)) * 60, "#0.00")
            fQUARETRA19.tB_GI_GPS_LON_SS.Text = xg
            fQUARETRA19.tMC_GI_GPS_Lon_SS.Text = xg
            fQUARETRA19.tLC_GI_GPS_LON_SS.Text = xg

            xg = Format(Int(Y00), "#0")
            fQUARETRA19.tB_GI_GPS_LAT_DD.Text = xg
            fQUARETRA19.tMC_GI_GPS_Lat_DD.Text = xg
            fQUARETRA19.tLC_GI_GPS_LAT_DD.Text = xg
            xg = Format(Int((Y00 - Int(Y00)) * 60), "#0")
            fQUARETRA19.tB_GI_GPS_LAT_MM.Text = xg
            fQUARETRA19.tMC_GI_GPS_Lat_MM.Text = xg
            fQUARETRA19.tLC_GI_GPS_LAT_MM.Text = xg
            xg = Format((((Y00 - Int(Y00)) * 60) - Int((Y00 - Int(Y00)) * 60)) * 60, "#0.00")
            fQUARETRA19.tB_GI_GPS_LAT_SS.Text = xg
            fQUARETRA19.tMC_GI_GPS_Lat_SS.Text = xg
            fQUARETRA19.tLC_GI_GPS_LAT_SS.Text = xg
            Exit Sub
        End If

        If bZoomin Then
            'Zoom with fixed scales
            ListBox2.Items.Add("Up : " & e.X & " " & e.Y)
            ' The click must be converted with the current window before nScale is incremented,
            ' because the conversion reads minygps(nScale) and minxgps(nScale).
            eLat = (PicGPS.Height - e.Y) / my0 + minygps(nScale)
            eLon = e.X / mx0 + minxgps(nScale)
            nScale += 1
            ' The window arrays must accept index 100. Once nScale is at the cap, the new window
            ' is built from slot 99 and written over slot 100.
            If nScale > 100 Then nScale = 100

            ' The new width is the previous width times ZoomInfac, centred on the click. If the
            ' click is within half the new width of the lower edge, the window is pinned to the
            ' previous minimum instead. With x = 28.0 to 29.0 and ZoomInfac 0.5, the width is 0.5;
            ' a click at 28.1 gives 28.0 to 28.5, and a click at 28.6 gives 28.35 to 28.85.
            dmin = (maxxgps(nScale - 1) - minxgps(nScale - 1)) * ZoomInfac
            d50 = dmin / 2
            If eLon - minxgps(nScale - 1) < d50 Then
                minxgps(nScale) = minxgps(nScale - 1)
                maxxgps(nScale) = minxgps(nScale - 1) + dmin
            Else
                minxgps(nScale) = eLon - d50
                maxxgps(nScale) = eLon + d50
            End If

            ' Latitude uses the same rule as longitude, with its own width and its own lower-edge
            ' test.
            dmin = (maxygps(nScale - 1) - minygps(nScale - 1)) * ZoomInfac
            d50 = dmin / 2
            If eLat - minygps(nScale - 1) < d50 Then
                minygps(nScale) = minygps(nScale - 1)
                maxygps(nScale) = minygps(nScale - 1) + dmin
            Else
                minygps(nScale) = eLat - d50
                maxygps(nScale) = eLat + d50
            End If

            ListBox2.Items.Add("X  : " & minxgps(nScale) & "  " & maxxgps(nScale))
            ListBox2.Items.Add("Y : " & minygps(nScale) & "  " & maxygps(nScale))
            drawgps(0)
        End If

        If bZoomout Then
            'Zoom with fixed scales
            ListBox2.Items.Add("Up : " & e.X & " " & e.Y)
            eLat = (PicGPS.Height - e.Y) / my0 + minygps(nScale)
            eLon = e.X / mx0 + minxgps(nScale)
            nScale += 1
            If nScale > 100 Then nScale = 100

            ' Zooming out divides the width by ZoomInfac and always centres on the click, with no
            ' edge pinning. A width of 0.5 with factor 0.5 becomes 1.0, so a click at 28.3 gives
            ' 27.8 to 28.8.
            dmin = (maxxgps(nScale - 1) - minxgps(nScale - 1)) / ZoomInfac
            d50 = dmin / 2
            minxgps(nScale) = eLon - d50
            maxxgps(nScale) = eLon + d50
            dmin = (maxygps(nScale - 1) - minygps(nScale - 1)) / ZoomInfac
            d50 = dmin / 2

            minygps(nScale) = eLat - d50
            maxygps(nScale) = eLat + d50

            ListBox2.Items.Add("X  : " & minxgps(nScale) & "  " & maxxgps(nScale))
            ListBox2.Items.Add("Y : " & minygps(nScale) & "  " & maxygps(nScale))

            drawgps(0)
        End If

        ' Selects the link whose on-screen midpoint is nearest the click, measured in pixels
        ' rather than degrees.
        If bSelectLink Then
            '  click on Link Endpoint
            '  detect closest link midpoint
            eLat = (PicGPS.Height - e.Y) / my0 + minygps(nScale)
            eLon = e.X / mx0 + minxgps(nScale)
            ' The starting distance of 9999 pixels means a link farther than that is never chosen.
            ' n stays -1 when nLinks is 0.
            dmin = 9999
            n = -1
            For i = 1 To nLinks
                ' Links(i, 0) and Links(i, 1) are the start and end point indices into gps_Lon and
                ' gps_Lat. Each end is projected to pixels the same way drawing does.
                j = Links(i, 0)
                x1 = (gps_Lon(j) - minxgps(nScale)) * mx0
                y1 = PicGPS.Height - (gps_Lat(j) - minygps(nScale)) * my0

                j = Links(i, 1)
                x2 = (gps_Lon(j) - minxgps(nScale)) * mx0
                y2 = PicGPS.Height - (gps_Lat(j) - minygps(nScale)) * my0
                ' The midpoint is stored back into Integer variables, so it is rounded to whole
                ' pixels.
                x2 = (x2 + x1) / 2
                y2 = (y2 + y1) / 2
                d = Math.Sqrt((x2 - e.X) ^ 2 + (y2 - e.Y) ^ 2)
                ' The comparison is strict, so among links at equal distance the lowest index
                ' wins.
                If d < dmin Then
                    dmin = d
                    n = i
                End If
            Next
            ' The loop starts at 1, so n > 0 means some link was nearest. Otherwise the labels and
            ' nSelectedLink keep their earlier values.
            If n > 0 Then
                nSelectedLink = n


                LSelectedLink.Text = gps_Link(Links(nSelectedLink, 0))
                LSelectedPlace.Text = Links_Villages(nSelectedLink)
            End If

            drawgps(0)
            '    deselect picklink button
            butSelectLink_Click(sender, e)
            bSelectLink = False
            butFit.Enabled = True
            ' Passes the label text, which is still the previous link when no link was found.
            FindinBridgesorCulverts(LSelectedLink.Text)
        End If
        If bPan Then
            ' The drag vector from the press position (panX0, panY0) is turned into degrees with
            ' the same pixel scales. For example, dX = 50 with mx0 = 1000 px per degree shifts the
            ' window 0.05 degrees west, so the map moves with the cursor.
            Dim dX As Double = e.X - panX0
            Dim dY As Double = e.Y - panY0
            Dim dLat As Double = dY / my0
            Dim dLon As Double = dX / mx0
            nScale += 1
            If nScale > 100 Then nScale = 100
            minxgps(nScale) = minxgps(nScale - 1) - dLon
            maxxgps(nScale) = maxxgps(nScale - 1) - dLon
            ' Latitude is added rather than subtracted because screen Y runs opposite to latitude.
            minygps(nScale) = minygps(nScale - 1) + dLat
            maxygps(nScale) = maxygps(nScale - 1) + dLat
            drawgps(0)
            bbPan = False
            ' With bPan still True, this toggles pan mode off, so each pan is a single drag.
            butPan_Click(sender, e)
        End If
        ' A new link takes two clicks. The first stores the start point and the second stores the
        ' end point, both parsed from labLatLon.
        If bNew Then
            If bNewStart Then
                If bNewEnd Then
                    LabClickStart.Visible = False
                    labClickEnd.Visible = False
                    ' labLatLon.Text must hold "lat,lon" with a comma, otherwise ss(1) does not
                    ' exist. Val turns non-numeric text into 0.
                    Dim ss() As String = Split(labLatLon.Text, ",")
                    dNewEndLat = Val(sansSpace(ss(0)))
                    dNewEndLon = Val(sansSpace(ss(1)))
                    ListXY.Items.Add(dNewStartLat.ToString("#0.0000000") & " " & dNewStartLon.ToString("#0.0000000") & " => " & dNewEndLat.ToString("#0.0000000") & " " & dNewEndLon.ToString("#0.0000000"))

                    'autofill District, LM, Village, Road, Link, Start and End
                    tCurrentDistrict.Text = curDistrict
                    tCurrentLM.Text = curLM
                    tAddVillage.Text = LSelectedPlace.Text
                    tAddLink_Road.Text = "NEW"
                    ' The add-link form is prefilled with road "NEW" and link "010" for the user
                    ' to edit.
                    tAddLink_Link.Text = "010"
                    tLatLonStart.Text = dNewStartLat.ToString("#0.0000000") & "," & dNewStartLon.ToString("#0.0000000")
                    tLatLonEnd.Text = dNewEndLat.ToString("#0.0000000") & "," & dNewEndLon.ToString("#0.0000000")

                    wAddLink.Visible = True
                    lStatus.Text = ""
                    ' Both stage flags are cleared before butNewLink_Click, so the next new link
                    ' starts again at the start-point click.
                    bNewStart = False
                    bNewEnd = False
                    butNewLink_Click(sender, e)
                Else
                    LabClickStart.Visible = False
                    labClickEnd.Visible = True
                    Dim ss() As String = Split(labLatLon.Text, ",")
                    dNewStartLat = Val(sansSpace(ss(0)))
                    dNewStartLon = Val(sansSpace(ss(1)))
                    bNewEnd = True
                    lStatus.Text = "Click New LINK END"
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Zoom-in and zoom-out are mutually exclusive, so zoom-out is always cleared first. The active
    ''' button takes butDB's colours and the inactive one takes butLB's.
    ''' </summary>
    Private Sub butZoomIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butZoomIn.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        If bZoomin Then
            bZoomin = False
            butZoomIn.BackColor = butLB.BackColor
            butZoomIn.ForeColor = butLB.ForeColor
            Me.Cursor = Cursors.Default
        ElseIf Not bZoomin Then
            bZoomin = True
            butZoomIn.BackColor = butDB.BackColor
            butZoomIn.ForeColor = butDB.ForeColor
            Me.Cursor = zoominCursor
        End If
    End Sub

    Private Sub butInitialScale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butInitialScale.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        ' Slot 0 holds the initial extent. Higher slots are left in place and are overwritten by
        ' later view changes.
        nScale = 0
        drawgps(0)
    End Sub

    ''' <summary>
    ''' This toggle clears both zoom modes but leaves bPan as it is. The BMS link list is shown only
    ''' when the manual type is QUARETRA19.
    ''' </summary>
    Private Sub butSelectLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSelectLink.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        If bSelectLink Then
            bSelectLink = False
            butSelectLink.BackColor = butLR.BackColor
            butSelectLink.ForeColor = butLR.ForeColor
            Me.Cursor = Cursors.Default
            ListLinks.Visible = False
            tListLinks.Visible = False
            ListBMSLinks.Visible = False
            tListBMSLinks.Visible = False
        ElseIf Not bSelectLink Then
            bSelectLink = True
            butSelectLink.BackColor = butDR.BackColor
            butSelectLink.ForeColor = butDR.ForeColor
            Me.Cursor = Cursors.Hand
            ListLinks.Visible = True
            tListLinks.Visible = True
            ' The single-line If applies to both statements after Then, so the BMS list and its
            ' box are shown together.
            If fMain.labQUARETRAType.Text = "QUARETRA19" Then ListBMSLinks.Visible = True : tListBMSLinks.Visible = True
        End If
    End Sub


    Private Sub butZoomOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butZoomOut.Click
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        If bZoomout Then
            bZoomout = False
            butZoomOut.BackColor = butLB.BackColor
            butZoomOut.ForeColor = butLB.ForeColor
            Me.Cursor = Cursors.Default
        ElseIf Not bZoomout Then
            bZoomout = True
            butZoomOut.BackColor = butDB.BackColor
            butZoomOut.ForeColor = butDB.ForeColor
            Me.Cursor = zoomoutCursor
        End If
    End Sub

    Private Sub cLinkLabels_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cLinkLabels.CheckedChanged
        drawgps(0)
    End Sub

    Private Sub butPan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butPan.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        If bPan Then
            bPan = False
            butPan.BackColor = butLB.BackColor
            butPan.ForeColor = butLB.ForeColor
            Me.Cursor = Cursors.Default
        ElseIf Not bPan Then
            bPan = True
            butPan.BackColor = butDB.BackColor
            butPan.ForeColor = butDB.ForeColor
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    ''' <summary>
    ''' Copies the picture box's on-screen pixels into a new bitmap with BitBlt. The source is read
    ''' from (0, 0) and placed at rect.X, rect.Y in the destination. Pixels outside the window on
    ''' screen are not captured.
    ''' </summary>
    Private Function copyRect(ByVal src As PictureBox, _
    ByVal rect As RectangleF) As Bitmap
        ' create graphics object for screen
        Dim g As Graphics = src.CreateGraphics()
        ' create a new Bitmap and from it create a Graphics object
        Dim result As New Bitmap(src.Width, src.Height, g)
        Dim resultG As Graphics = Graphics.FromImage(result)

        ' copy from screen to bitmap
        Dim srcHdc As IntPtr = g.GetHdc()
        Dim resultHdc As IntPtr = resultG.GetHdc()
        BitBlt(resultHdc, rect.X, rect.Y, rect.Width, rect.Height, _
        srcHdc, 0, 0, 13369376) ' SRCCOPY

        ' Both device contexts must be released before their Graphics objects are disposed.
        g.ReleaseHdc(srcHdc)
        resultG.ReleaseHdc(resultHdc)

        ' create and return the new bitmap
        Dim B As Bitmap = CType(result.Clone(), Bitmap)

        g.Dispose()
        resultG.Dispose()
        resultG.Dispose()
        result.Dispose()
        Return B

    End Function

    ''' <summary>
    ''' Draws the given section of srcBitmap into a new bitmap the size of that section, offset by
    ''' dx and dy. Any area the offset leaves uncovered stays transparent. The caller must dispose
    ''' the result.
    ''' </summary>
    Public Shared Function Copy(ByVal srcBitmap As Bitmap, ByVal section As Rectangle, ByVal dx As Integer, ByVal dy As Integer) As Bitmap
        ' Create the new bitmap and associated graphics object
        Dim bmp As New Bitmap(section.Width, section.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)

        ' Draw the specified section of the source bitmap to the new one
        g.DrawImage(srcBitmap, dx, dy, section, GraphicsUnit.Pixel)

        ' Clean up
        g.Dispose()

        ' Return the bitmap
        Return bmp
    End Function

    Private Sub butFit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butFit.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        ' Does nothing unless a valid link index is selected.
        If nSelectedLink < 1 Or nSelectedLink > nLinks Then Exit Sub
        Dim j As Long = nSelectedLink
        ' sLat, eLat, sLon and eLon are overwritten here and end up holding the new window bounds.
        sLat = gps_Lat(Links(j, 0))
        eLat = gps_Lat(Links(j, 1))
        sLon = gps_Lon(Links(j, 0))
        eLon = gps_Lon(Links(j, 1))
        Dim dLat As Double = Math.Abs(eLat - sLat)
        Dim dLon As Double = Math.Abs(eLon - sLon)
        Dim d As Double = dLat
        If dLon > d Then d = dLon
        ' d * 2 / 2 equals d, so the half-side of the square window is the larger of the two
        ' spans. For a link from (-29.0, 30.0) to (-29.2, 30.1), d = 0.2 and the midpoint is
        ' (-29.1, 30.05). That gives lat -29.3 to -28.9 and lon 29.85 to 30.25.
        Dim dd As Double = d * 2 / 2
        Dim mLat, mLon As Double
        mLat = (sLat + eLat) / 2
        mLon = (sLon + eLon) / 2
        sLat = mLat - dd
        eLat = mLat + dd
        sLon = mLon - dd
        eLon = mLon + dd

        'Zoom in with scale factors
        nScale += 1
        If nScale > 100 Then nScale = 100
        minxgps(nScale) = sLon
        maxxgps(nScale) = eLon
        minygps(nScale) = sLat
        maxygps(nScale) = eLat
        ListBox2.Items.Add("X  : " & minxgps(nScale) & "  " & maxxgps(nScale))
        ListBox2.Items.Add("Y : " & minygps(nScale) & "  " & maxygps(nScale))
        'Draw new scale
        drawgps(0)
    End Sub

    Private Sub cShowGrid_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cShowGrid.CheckedChanged
        ' The bProgramstarted check stops a redraw when the box changes during startup.
        If bProgramstarted Then drawgps(0)
    End Sub

    ''' <summary>
    ''' List items carry the link index after the first colon. An index outside 1 to nLinks leaves
    ''' nSelectedLink unchanged, but the labels are still refreshed from it.
    ''' </summary>
    Private Sub ListLinks_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListLinks.SelectedIndexChanged
        If bSelectLink Then
            Dim i As Integer = InStr(ListLinks.Text, ":")
            If i > 0 Then
                Dim j As Long = Val(Trim(Mid(ListLinks.Text, i + 1)))
                If j > 0 And j <= nLinks Then nSelectedLink = j
                LSelectedLink.Text = gps_Link(Links(nSelectedLink, 0))
                LSelectedPlace.Text = Links_Villages(nSelectedLink)
            End If
            drawgps(0)

            ' The order matters: select mode is toggled off first, then the view fits to the
            ' chosen link.
            butSelectLink_Click(sender, e)
            bSelectLink = False
            butFit_Click(sender, e)
            butFit.Enabled = True

        End If
    End Sub


    Private Sub butShpFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butShpFile.Click
        OpenFileDialog1.Title = "Please Select a shp file to Import" ' set dialog box properties
        OpenFileDialog1.InitialDirectory = tShpDirectory.Text & "\Shapes\"
        Dim answer As Integer = OpenFileDialog1.ShowDialog() 'display File Open dialog window
        ' Cancel leaves sShapeFile unchanged.
        If answer = System.Windows.Forms.DialogResult.Cancel Then Exit Sub ' if user selects cancel button from dialog, then abort
        'get name of file from user
        sShapeFile = OpenFileDialog1.FileName
        ' DoEvents lets the form repaint where the dialog was before the redraw starts.
        Application.DoEvents()

        butRedraw_Click(sender, e)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Opens sShapeFile for editing and lists its fields in ListBox2. The STATUS check ignores
    ''' case. If the field is missing, a 10-character string field is appended and each record is
    ''' stepped through with its Status value set to "0".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butUpdateStatus.Click
        Dim aa As New ArcViewShapeFileDLL.ShapeFiles
        With aa
            .ReadDataOnMove = True
            .OpenShape(sShapeFile, ArcViewShapeFileDLL.ShapeFiles.eNew.Editor, ArcViewShapeFileDLL.ShapeFiles.eShapeType.AutoDetect)
            If .ReadDataOnMove Then
                .Vertices.Clear()
                .ShapeFields.Clear()
            End If
            Dim found As Boolean = False
            For i As Integer = 1 To .ShapeFields.Count
                ListBox2.Items.Add(i & ":" & .ShapeFields(i).FieldName)
                If UCase(.ShapeFields(i).FieldName) = "STATUS" Then found = True
            Next
            Dim ss As ArcViewShapeFileDLL.ShapeField
            If Not found Then 'if the field status was not found in main shapefile then create it
                MsgBox("STATUS not found in shp file, Appending...")
                ' The field is created as "Status"; later lookups use that exact name.
                ss = .ShapeFields.CreateField("Status", ArcViewShapeFileDLL.ShapeFiles.eFieldType.FTString, 10, Nothing)
                .AppendFieldDefs() 'and write those fields to the Database file
                For i As Integer = 1 To .RecordCount
                    For j As Integer = 1 To .Parts.Count
                        Dim t As Integer = .Parts(j).Begins, u As Integer = .Parts(j).Ends
                        For k As Integer = t To u
                            .ShapeFields.Item("Status").Value = "0"
                        Next
                    Next
                    .MoveNext()
                Next
            End If
        End With

    End Sub

    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim SQLstring As String = "Select * from Status"
        Dim dbconnection As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\shapes\Status.accdb"
        Dim ra As New OleDb.OleDbDataAdapter(SQLstring, dbconnection)
        Dim result As New DataTable
        ra.Dispose()

    End Sub

    Private Sub butCloseSetupBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCloseSetupBox.Click
        boxSetup.Visible = False
        ' The path is built as directory\Shapes\name.shp, taking the name from labshpLinks, so the
        ' label must hold the name without its extension.
        sShapeFile = tShpDirectory.Text & "\Shapes\" & labshpLinks.Text & ".shp"
        ' Must run before the config is written, because it fills labDistrict, labLM and labLMs,
        ' which every config file uses.
        getCurrentDistrictandLM()
        butRedraw.Enabled = True
        ' Each manual writes its own config file as Key=Value lines in a fixed order. If QUARETRA9or12
        ' matches none of these, no file is written.
        If fMain.QUARETRA9or12 = "QUARETRA9B" Then
            Using sw As StreamWriter = New StreamWriter(LansaZo.fQUARETRA9B.configfile)
                sw.WriteLine("Evaluator=" & LansaZo.fQUARETRA9B.tAssessor.Text)
                sw.WriteLine("Road Width=" & LansaZo.fQUARETRA9B.tRoadWidth.Text)
                sw.WriteLine("Road Type=" & LansaZo.fQUARETRA9B.troadtype.Text)
                sw.WriteLine("Shoulder Width=" & LansaZo.fQUARETRA9B.tshoulderwidth.Text)
                sw.WriteLine("DM=" & labDistrict.Text)
                sw.WriteLine("LM=" & labLM.Text)
                sw.WriteLine("LMs=" & labLMs.Text)
                sw.WriteLine("LINK=Not Selected")
            End Using

        ElseIf fMain.QUARETRA9or12 = "QUARETRA9E" Then
            Using sw As StreamWriter = New StreamWriter(LansaZo.fQUARETRA9E.configfile)
                sw.WriteLine("Evaluator=" & LansaZo.fQUARETRA9E.tAssessor.Text)
                sw.WriteLine("Road Width=" & LansaZo.fQUARETRA9E.tRoadWidth.Text)
                ' QUARETRA9E and QUARETRA9D always store Gravel and an empty shoulder width. QUARETRA19 stores 0.
                sw.WriteLine("Road Type=Gravel")
                sw.WriteLine("Shoulder Width=")
                sw.WriteLine("DM=" & labDistrict.Text)
                sw.WriteLine("LM=" & labLM.Text)
                sw.WriteLine("LMs=" & labLMs.Text)
                sw.WriteLine("LINK=Not Selected")
            End Using
        ElseIf fMain.QUARETRA9or12 = "QUARETRA9D" Then
            Using sw As StreamWriter = New StreamWriter(LansaZo.fQUARETRA9D.configfile)
                sw.WriteLine("Evaluator=" & LansaZo.fQUARETRA9D.tAssessor.Text)
                sw.WriteLine("Road Width=" & LansaZo.fQUARETRA9D.tRoadWidth.Text)
                sw.WriteLine("Road Type=Gravel")
                sw.WriteLine("Shoulder Width=")
                sw.WriteLine("DM=" & labDistrict.Text)
                sw.WriteLine("LM=" & labLM.Text)
                sw.WriteLine("LMs=" & labLMs.Text)
                sw.WriteLine("LINK=Not Selected")
            End Using
        ElseIf fMain.QUARETRA9or12 = "QUARETRA19" Then
            Using sw As StreamWriter = New StreamWriter(fQUARETRA19.configfile)
                sw.WriteLine("Evaluator=" & fQUARETRA19.curEvaluator)
                sw.WriteLine("Road Width=" & fQUARETRA19.curRoadWidth)
                sw.WriteLine("Road Type=" & fQUARETRA19.curcType)
                sw.WriteLine("Shoulder Width=0")
                sw.WriteLine("DM=" & labDistrict.Text)
                sw.WriteLine("LM=" & labLM.Text)
                sw.WriteLine("LMs=" & labLMs.Text)
                sw.WriteLine("LINK=Not Selected")
            End Using
        End If
        ' Matches the "LINK=Not Selected" line written to the config file.
        LSelectedLink.Text = "No Link Selected"
    End Sub

    Private Sub butSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSetup.Click
        ' Redraw stays disabled while the setup box is open; butCloseSetupBox_Click enables it
        ' again.
        butRedraw.Enabled = False
        boxSetup.Left = 305
        boxSetup.Top = 194

        UpdateshpFileNames()
        boxSetup.Visible = True
    End Sub

    ''' <summary>
    ''' Only tabs, CR, LF and ordinary spaces are removed; other whitespace characters remain.
    ''' </summary>
    Public Function sansSpace(ByVal s As String) As String
        'Remove all tabs, line breaks and spaces from string s
        s = Replace(s, vbTab, "")
        s = Replace(s, vbCr, "")
        s = Replace(s, vbLf, "")
        Return Replace(s, " ", "")

    End Function

    ''' <summary>
    ''' District and LM come from the combo boxes. curLM is the text between the first and second
    ''' hyphen after spaces are removed, and curLMs is the whole LM text up to the last ".shp". For
    ''' "AB - CD12 - Name.shp" the spaced-out text is "AB-CD12-Name.shp", so curLM is "CD12" and
    ''' curLMs is "AB-CD12-Name".
    ''' </summary>
    Public Sub getCurrentDistrictandLM()
        curDistrict = cmboDistrict.Text
        curLM = sansSpace(cmboLM.Text)
        Dim i As Integer = InStr(curLM, "-")
        ' With no hyphen, curLM keeps the whole spaced-out combo text.
        If i > 0 Then curLM = Mid(curLM, i + 1)
        i = InStr(curLM, "-")
        If i > 0 Then curLM = Mid(curLM, 1, i - 1)
        curLMs = sansSpace(cmboLM.Text)
        i = InStrRev(curLMs, ".shp")
        If i > 0 Then curLMs = Mid(curLMs, 1, i - 1)
        ListXY.Items.Add(curDistrict & "   " & curLM & "   " & curLMs)

        ' The labels hold the values that butCloseSetupBox_Click writes into the DM, LM and LMs
        ' config lines.
        labDistrict.Text = curDistrict
        labLM.Text = curLM
        labLMs.Text = curLMs


    End Sub
End Class
