' Renders the GPS link polylines and optional map layers into an off-screen bitmap, then shows
' that bitmap in PicGPS. drawgps projects every point with the scale factors mx0 and my0, which
' come from the minxgps/maxxgps and minygps/maxygps bounds for the current nScale. It draws the
' layers in a fixed order, so later ones paint over earlier ones: grid, status-coloured links and
' their labels, the selected link in red, borders, NRoads, RAL, then places. drawBridge, drawMC
' and drawLC are small symbol helpers that draw onto a caller's Graphics, scaled by f around a
' centre point.
Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form


    ''*************************************************************
    '' Draw lines connecting the GPS points
    '' nScale: equals World, Euro or Finland
    '' DrawType: 0 draws all GPS polygon links
    '' cLinkLabels: check box to determine if link labels are drawn
    ''*************************************************************
    Public Sub drawgps(ByVal DrawType As Integer)
        Dim x As Integer
        Dim y As Integer
        Dim xs As Integer
        Dim ys As Integer
        Dim i As Long
        Dim j As Integer
        Dim Path As Pen
        Dim nFirstLink As Integer
        Dim nLastLink As Integer
        Dim PartX As Integer
        Dim PartY As Integer
        Dim MyRectangle As Rectangle
        Dim nSelectedFirstLink As Integer
        Dim nSelectedLastLink As Integer
        'store previous link name of the polygon points
        Dim Linkprev As String

        ' The wait cursor stays until the end of the method, where it is replaced according to the
        ' zoom mode flags.
        Me.Cursor = Cursors.WaitCursor
        nFirstLink = 1
        nLastLink = 1

        Dim Path1 As New Pen(Color.Black, 1)
        Dim Path2 As New Pen(Color.Black, 2)
        Dim Path3 As New Pen(Color.Black, 3)
        Dim PathL As New Pen(Color.Black, 4)
        Dim PathPURPLE1 As New Pen(Color.Purple, 1)
        Dim PathPURPLE2 As New Pen(Color.Purple, 2)
        Dim PathPURPLE3 As New Pen(Color.Purple, 3)
        Dim PathPURPLE8 As New Pen(Color.Purple, 8)
        Dim PathRED1 As New Pen(Color.Red, 1)
        Dim PathRED2 As New Pen(Color.Red, 2)
        Dim PathRED3 As New Pen(Color.Red, 3)
        Dim PathRED4 As New Pen(Color.Red, 4)
        Dim PathGREEN1 As New Pen(Color.Green, 1)
        Dim PathGREEN2 As New Pen(Color.Green, 2)
        Dim PathGREEN3 As New Pen(Color.Green, 3)
        Dim PathGREEN4 As New Pen(Color.Green, 4)
        Dim PathGREEN5 As New Pen(Color.LightGreen, 1)
        Dim PathGREEN6 As New Pen(Color.LightGreen, 2)
        Dim PathGREEN7 As New Pen(Color.LightGreen, 3)
        Dim PathGREEN8 As New Pen(Color.LightGreen, 4)
        Dim PathBLUE1 As New Pen(Color.LightBlue, 1)
        Dim PathBLUE2 As New Pen(Color.Blue, 2)
        Dim PathBLUE3 As New Pen(Color.Blue, 3)
        Dim PathBLUE4 As New Pen(Color.Blue, 4)
        Dim PathBROWN1 As New Pen(Color.Brown, 1)
        Dim PathBROWN2 As New Pen(Color.Brown, 2)
        Dim PathBROWN3 As New Pen(Color.Brown, 3)
        Dim PathBROWN4 As New Pen(Color.Brown, 4)
        Dim PathGOLD1 As New Pen(Color.Gold, 1)
        Dim PathGOLD2 As New Pen(Color.Gold, 2)
        Dim PathGOLD3 As New Pen(Color.Gold, 3)
        Dim PathGOLD4 As New Pen(Color.Gold, 4)

        MyRectangle = PicGPS.Bounds()
        Application.DoEvents()      'needed with picturebox clean up why???
        ' All drawing goes to this bitmap, which matches PicGPS in size, and is only assigned to
        ' PicGPS.Image once every layer is finished.
        Dim img As New System.Drawing.Bitmap(PicGPS.Width, PicGPS.Height)
        Dim mg As Graphics = Graphics.FromImage(img)


        mg.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        mg.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        mg.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        mg.CompositingQuality = Drawing2D.CompositingQuality.HighSpeed

        ' This sample label is measured once, and its size is used to centre every label drawn
        ' below, whatever the label's real text.
        StringSize = mg.MeasureString("LH3-000", LFont10.Font)

        ' mx0 and my0 are pixels per degree on each axis. The max bound must exceed the min bound
        ' for nScale, or the factors cannot be computed.
        mx0 = PicGPS.Width / (maxxgps(nScale) - minxgps(nScale))
        my0 = PicGPS.Height / (maxygps(nScale) - minygps(nScale))

        '******************************************************************
        '  Draw grid if selected
        '******************************************************************
        If cShowGrid.Checked Then
            Dim margin As Double
            Dim x1 As Double
            Dim y1 As Double
            ' The start value snaps the minimum down to a multiple of margin by scaling both by
            ' 1500000 before Mod. For example, min 24.537 gives 36805500 Mod 15000 = 10500, which
            ' is 0.007, so lines start at 24.53. Because Mod keeps the dividend's sign, a negative
            ' minimum snaps toward zero instead.
            margin = 0.01
            'Draw vertical lines
            x1 = minxgps(nScale) - (((minxgps(nScale)) * 1500000) Mod (margin * 1500000)) / 1500000
            ' Only lines strictly inside the bounds are drawn. The Do loop body runs at least once
            ' even if the range is empty.
            Do
                If x1 > minxgps(nScale) And x1 < maxxgps(nScale) Then
                    x = CInt((x1 - (minxgps(nScale))) * mx0)
                    mg.DrawLine(PathBLUE1, x, 0, x, PicGPS.Height)
                End If
                x1 = x1 + margin
            Loop Until x1 >= maxxgps(nScale)
            'Draw horizontal lines
            y1 = minygps(nScale) - (((minygps(nScale)) * 1500000) Mod (margin * 1500000)) / 1500000
            Do
                If y1 > minygps(nScale) And y1 < maxygps(nScale) Then
                    ' Screen y grows downward, so latitude is subtracted from the height. Larger
                    ' latitudes therefore appear higher on the map.
                    y = CInt(PicGPS.Height - (y1 - (minygps(nScale))) * my0)
                    mg.DrawLine(PathBLUE1, 0, y, PicGPS.Width, y)
                End If
                y1 = y1 + margin
            Loop Until y1 >= maxygps(nScale)
        End If '***** If cShowGrid is checked

        '******************************************************************
        '    Draw Links if DrawType = 0
        '******************************************************************
        Path = PathBLUE4        'Path1
        ' Any DrawType other than 0 skips the links and their labels, but the selected link and
        ' the map layers below are still drawn.
        If DrawType = 0 Then
            '*************************************************************
            ' Draw link lines, do not redraw if there are two in the list
            '*************************************************************
            Dim int() As String
            ' Points are read in order. A change of gps_Link name starts a new polyline, and the
            ' same name connects back to the previous point with the current pen.
            Linkprev = ""
            For i = 1 To ngps
                x = CInt((gps_Lon(i) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (gps_Lat(i) - minygps(nScale)) * my0)
                '******************************************************************
                'draw link only if the links do not repeat
                '******************************************************************
                If gps_Link(i) <> Linkprev Then
                    ' On a new link, no segment is drawn from the last point of the old link.
                    ' Instead the pen is chosen once, from the link's status, and it is used for
                    ' all later points of that link.
                    Path = PathBLUE4
                    Linkprev = gps_Link(i)
                    ' ListStatus items are split on the first comma: the trimmed first field is
                    ' the link name and the second field is its status. The first matching item
                    ' wins.
                    For no As Integer = 0 To (ListStatus.Items.Count - 1)
                        int = Split(ListStatus.Items(no), ",")
                        If (Trim(int(0)) = Linkprev) Then 'found gps_Link()
                            j = InStr(ListStatus.Items(no), ",")
                            'Draw XML information
                            int(1) = UCase(sansSpace(int(1)))
                            ' Each status character and its character code are appended to ListXY.
                            ' This does not affect the pen choice.
                            For j = 1 To Len(int(1))
                                ListXY.Items.Add(Mid(int(1), j, 1) + "=" + CStr(Asc(Mid(int(1), j, 1))))
                            Next
                            ' A status outside these cases, like a link absent from both lists,
                            ' keeps the blue width-4 pen.
                            Select Case (int(1))
                                Case "DONE"
                                    Path = PathGREEN4
                                Case "PART"
                                    Path = PathGREEN8
                                Case "NA"
                                    Path = PathGOLD4
                                Case "CONSTR"
                                    Path = PathL
                                Case "TODO"
                                    Path = PathPURPLE8
                                Case Else
                                    Path = PathBLUE4
                            End Select
                            ' A match in ListStatus skips the ListStatusNew search, so ListStatus
                            ' takes precedence for a link named in both.
                            GoTo NextLoop
                        End If
                    Next 'Next XML Item
                    ' This is reached only when the link is not in ListStatus. These statuses
                    ' carry a NEW prefix, and plain NEW gets the brown pen.
                    For no As Integer = 0 To (ListStatusNew.Items.Count - 1)
                        int = Split(ListStatusNew.Items(no), ",")
                        If (Trim(int(0)) = Linkprev) Then 'found gps_Link()
                            j = InStr(ListStatusNew.Items(no), ",")
                            int(1) = UCase(sansSpace(int(1)))
                            ' Draw new XML information here
                            For j = 1 To Len(int(1))
                                ListXY.Items.Add(Mid(int(1), j, 1) + "=" + CStr(Asc(Mid(int(1), j, 1))))
                            Next
                            Select Case int(1)
                                Case "NEW-DONE"
                                    Path = PathGREEN4
                                Case "NEW-PART"
                                    Path = PathGREEN8
                                Case "NEW-NA"
                                    Path = PathGOLD4
                                Case "NEW"
                                    Path = PathBROWN4
                                Case "NEW-CONSTR"
                                    Path = PathL
                                Case Else
                                    Path = PathBLUE4     ' the link not in defined list ????
                            End Select
                            Exit For
                        End If
                    Next 'Next XML Item in New Sheet
                Else
                    '**** Link the polygon segments
                    mg.DrawLine(Path, xs, ys, x, y)
                End If
' The previous point is updated for every point, including the first point of a link, so the next
' segment of that link starts there.
NextLoop:
                xs = x
                ys = y
            Next 'Next ngps polygon point

            'Draw Link labels if selected
            If (cLinkLabels.Checked = True) Then
                ' Links(i, 0) and Links(i, 1) are taken as the first and last point indices of
                ' link i. The label goes at the midpoint of those two points, not at the centre of
                ' the whole polyline.
                For i = 1 To nLinks
                    nFirstLink = Links(i, 0)
                    nLastLink = Links(i, 1)
                    Linkprev = gps_Link(nFirstLink)
                    PartX = CInt((gps_Lon(nFirstLink) - minxgps(nScale)) * mx0)
                    PartY = CInt(PicGPS.Height - (gps_Lat(nFirstLink) - minygps(nScale)) * my0)
                    x = CInt((gps_Lon(nLastLink) - minxgps(nScale)) * mx0)
                    y = CInt(PicGPS.Height - (gps_Lat(nLastLink) - minygps(nScale)) * my0)
                    ' For example, first point (100,200), last (300,100) and a 60x15 text size
                    ' give x = 200 - 30 = 170 and y = 150 - 7.5 = 142.5. CInt rounds half to even,
                    ' so y becomes 142.
                    x = CInt(((x + PartX) / 2) - (StringSize.Width / 2))
                    y = CInt(((y + PartY) / 2) - (StringSize.Height / 2))
                    mg.DrawString(Linkprev, LFont10.Font, Brushes.Black, x, y)
                Next 'Next Link 
            End If 'Draw Links if selected
        End If
        '******************************************************************
        '    Draw selected link
        '******************************************************************
        If (nSelectedLink > 0) Then
            ' A non-zero nSelectedLink indexes Links like the label loop above. It is drawn after
            ' all other links, so the red line lies on top of the status colour.
            nSelectedFirstLink = Links(nSelectedLink, 0)
            nSelectedLastLink = Links(nSelectedLink, 1)
            ' The first point only seeds xs and ys. Each later point draws a segment from its
            ' predecessor, so a link of n points gives n - 1 segments.
            For i = nSelectedFirstLink To nSelectedLastLink
                x = CInt((gps_Lon(i) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (gps_Lat(i) - minygps(nScale)) * my0)
                '******************************************************************
                '**** Draw selected link line
                '******************************************************************
                If (i > nSelectedFirstLink) Then
                    mg.DrawLine(PathRED4, xs, ys, x, y)
                End If
                xs = x
                ys = y
            Next 'Next ngps polygon point
            '*** Draw selected link label
            If (cLinkLabels.Checked = True) Then
                ' The selected label is redrawn in red at the same first/last midpoint as the
                ' black label, covering it when labels are on.
                Linkprev = gps_Link(nSelectedFirstLink)
                PartX = CInt((gps_Lon(nSelectedFirstLink) - minxgps(nScale)) * mx0)
                PartY = CInt(PicGPS.Height - (gps_Lat(nSelectedFirstLink) - minygps(nScale)) * my0)
                x = CInt((gps_Lon(nSelectedLastLink) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (gps_Lat(nSelectedLastLink) - minygps(nScale)) * my0)
                x = CInt(((x + PartX) / 2) - (StringSize.Width / 2))
                y = CInt(((y + PartY) / 2) - (StringSize.Height / 2))
                mg.DrawString(Linkprev, LFont10.Font, Brushes.Red, x, y)
            End If 'Draw selected Link label
        End If


        '******************************************************************
        '        Draw borders if selected
        '******************************************************************
        If cBorders.Checked And cshpLMBorders.Checked Then
            ' Each layer needs both its check box and its shp check box. Vertices are joined by
            ' the same name-change rule as the links, with a segment drawn only while the name
            ' repeats.
            Linkprev = ""
            For i = 1 To nLMVert
                x = CInt((LM_Lon(i) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (LM_Lat(i) - minygps(nScale)) * my0)
                ' Linkprev restarts empty for each layer, but xs and ys carry over from the
                ' previous drawing step. A run whose first name equals the empty string would
                ' connect to that stale point.
                If LM_Name(i) <> Linkprev Then
                    Linkprev = LM_Name(i)       ' Moved to new area
                Else
                    mg.DrawLine(PathGREEN4, xs, ys, x, y) ' Moved to old area
                End If
                xs = x
                ys = y
            Next 'Next vertex point

            ' LM(i, 0) and LM(i, 1) give the vertex range of area i. Its label is centred on the
            ' bounding box of all those vertices rather than on its end points.
            If cBordersL.Checked Then
                For i = 1 To nLM
                    nFirstLink = LM(i, 0)
                    nLastLink = LM(i, 1)
                    Linkprev = LM_Name(nFirstLink)
                    ' The sentinels -999 and 999 lie outside any latitude or longitude, so the
                    ' first vertex replaces all four extremes.
                    Dim maxLat As Double = -999
                    Dim maxLon As Double = -999
                    Dim minLat As Double = 999
                    Dim minLon As Double = 999
                    Dim tLat As Double = 0
                    Dim tLon As Double = 0
                    For l As Long = nFirstLink To nLastLink
                        If LM_Lat(l) < minLat Then
                            minLat = LM_Lat(l)
                        End If
                        If LM_Lat(l) > maxLat Then
                            maxLat = LM_Lat(l)
                        End If
                        If LM_Lon(l) < minLon Then
                            minLon = LM_Lon(l)
                        End If
                        If LM_Lon(l) > maxLon Then
                            maxLon = LM_Lon(l)
                        End If
                    Next

                    'calculate median
                    tLat = (maxLat + minLat) / 2
                    tLon = (maxLon + minLon) / 2
                    ' For example, a box with longitudes 24.0 to 25.0 puts the label anchor at
                    ' 24.5, projected with the same formula as the vertices.
                    PartX = CInt((((maxLon + minLon) / 2) - minxgps(nScale)) * mx0)
                    PartY = CInt(PicGPS.Height - (((maxLat + minLat) / 2) - minygps(nScale)) * my0)
                    ' The measured sample size is subtracted by half so that the text box, not its
                    ' top-left corner, sits on the centre.
                    PartX = CInt(PartX - (StringSize.Width / 2))
                    PartY = CInt(PartY - (StringSize.Height / 2))
                    mg.DrawString(Linkprev, LFont10.Font, Brushes.Green, PartX, PartY)

                Next 'Next border area
            End If 'Draw border labels if selected
        End If

        '******************************************************************
        '        Draw NRoads if selected
        '******************************************************************
        If cNRoads.Checked And cshpNRoads.Checked Then
            ' NRoads uses a 2-pixel blue line. Its labels sit at the midpoint of each road's first
            ' and last vertex, like link labels.
            Linkprev = ""
            For i = 1 To nRoadsVert
                x = CInt((NRoads_Lon(i) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (NRoads_Lat(i) - minygps(nScale)) * my0)
                If NRoads_Name(i) <> Linkprev Then
                    Linkprev = NRoads_Name(i)       ' Moved to new area
                Else
                    mg.DrawLine(PathBLUE2, xs, ys, x, y) ' Moved to old area
                End If
                xs = x
                ys = y
            Next 'Next vertex point

            If cNRoadsL.Checked Then
                For i = 1 To nNRoads
                    nFirstLink = NRoads(i, 0)
                    nLastLink = NRoads(i, 1)
                    Linkprev = NRoads_Name(nFirstLink)
                    PartX = CInt((NRoads_Lon(nFirstLink) - minxgps(nScale)) * mx0)
                    PartY = CInt(PicGPS.Height - (NRoads_Lat(nFirstLink) - minygps(nScale)) * my0)
                    x = CInt((NRoads_Lon(nLastLink) - minxgps(nScale)) * mx0)
                    y = CInt(PicGPS.Height - (NRoads_Lat(nLastLink) - minygps(nScale)) * my0)
                    x = CInt(((x + PartX) / 2) - (StringSize.Width / 2))
                    y = CInt(((y + PartY) / 2) - (StringSize.Height / 2))
                    mg.DrawString(Linkprev, LFont10.Font, Brushes.Blue, x, y)
                Next 'Next NRoadsVert point
            End If 'Draw NRoads if selected
        End If

        '******************************************************************
        '        Draw RAL if selected
        '******************************************************************
        If cRALRoads.Checked And cshpRALRoads.Checked Then

            ' Unlike the other layers, RAL resets the previous point to the origin before its
            ' loop.
            Linkprev = ""
            xs = 0
            ys = 0
            ' RAL lines use the 1-pixel brown pen, so they draw thinner than the other layers.
            For i = 1 To nRALVert
                x = CInt((RAL_Lon(i) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (RAL_Lat(i) - minygps(nScale)) * my0)
                If RAL_Name(i) <> Linkprev Then
                    Linkprev = RAL_Name(i)       ' Moved to new area
                Else
                    mg.DrawLine(PathBROWN1, xs, ys, x, y) ' Moved to old area
                End If
                xs = x
                ys = y
            Next 'Next vertex point

            If cRALRoadsL.Checked Then
                For i = 1 To nRAL
                    nFirstLink = RAL(i, 0)
                    nLastLink = RAL(i, 1)
                    Linkprev = RAL_Name(nFirstLink)
                    PartX = CInt((RAL_Lon(nFirstLink) - minxgps(nScale)) * mx0)
                    PartY = CInt(PicGPS.Height - (RAL_Lat(nFirstLink) - minygps(nScale)) * my0)
                    x = CInt((RAL_Lon(nLastLink) - minxgps(nScale)) * mx0)
                    y = CInt(PicGPS.Height - (RAL_Lat(nLastLink) - minygps(nScale)) * my0)
                    x = CInt(((x + PartX) / 2) - (StringSize.Width / 2))
                    y = CInt(((y + PartY) / 2) - (StringSize.Height / 2))
                    mg.DrawString(Linkprev, LFont10.Font, Brushes.Brown, x, y)
                Next 'Next RALVert point
            End If 'Draw RAL if selected
        End If

        '******************************************************************
        '        Draw places if selected
        '******************************************************************
        If cPlaces.Checked And cshpPlaces.Checked Then
            ' Places use the 1-pixel green pen. Their labels are centred on each place's bounding
            ' box, like borders.
            Linkprev = ""
            For i = 1 To nPlacesVert
                x = CInt((Places_Lon(i) - minxgps(nScale)) * mx0)
                y = CInt(PicGPS.Height - (Places_Lat(i) - minygps(nScale)) * my0)

                If Places_Name(i) <> Linkprev Then
                    Linkprev = Places_Name(i)       ' Moved to new area
                Else
                    mg.DrawLine(PathGREEN1, xs, ys, x, y) ' Moved to old area
                    If (xs = 0) Or (ys = 0) Or (x = 0) Or (y = 0) Then
                        System.Diagnostics.Debug.WriteLine("6")
                    End If
                End If
                xs = x
                ys = y
            Next 'Next vertex point


            If cPlacesL.Checked Then
                ' Places(i, 0) and Places(i, 1) bound the vertices of place i, and the loop below
                ' takes their min and max latitude and longitude.
                For i = 1 To nPlaces
                    nFirstLink = Places(i, 0)
                    nLastLink = Places(i, 1)
                    Linkprev = Places_Name(nFirstLink)
                    Dim maxLat As Double = -999
                    Dim maxLon As Double = -999
                    Dim minLat As Double = 999
                    Dim minLon As Double = 999
                    Dim tLat As Double = 0
                    Dim tLon As Double = 0
                    For l As Integer = nFirstLink To nLastLink
                        If Places_Lat(l) < minLat Then
                            minLat = Places_Lat(l)
                        End If
                        If Places_Lat(l) > maxLat Then
                            maxLat = Places_Lat(l)
                        End If
                        If Places_Lon(l) < minLon Then
                            minLon = Places_Lon(l)
                        End If
                        If Places_Lon(l) > maxLon Then
                            maxLon = Places_Lon(l)
                        End If
                    Next
                    'calculate median
                    tLat = (maxLat + minLat) / 2
                    tLon = (maxLon + minLon) / 2
                    ' The box centre is projected and then shifted by half the sample text size,
                    ' as with the border labels.
                    x = CInt((((maxLon + minLon) / 2) - minxgps(nScale)) * mx0)
                    y = CInt(PicGPS.Height - (((maxLat + minLat) / 2) - minygps(nScale)) * my0)
                    x = CInt(x - (StringSize.Width / 2))
                    y = CInt(y - (StringSize.Height / 2))

                    mg.DrawString(Linkprev, LFont10.Font, Brushes.Green, x, y)
                Next 'Next place
            End If 'Draw place labels if selected
        End If

        ' The finished bitmap is handed to the picture box, which then holds the image, while the
        ' Graphics used to draw on it is released.
        PicGPS.Image = img
        mg.Dispose()

        ' The cursor is restored in order of precedence: zoom-in first, then zoom-out, then the
        ' default.
        If bZoomin = True Then
            Me.Cursor = zoominCursor
        Else
            If bZoomout = True Then
                Me.Cursor = zoomoutCursor
            Else
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub


    ''' <summary>
    ''' Draws a bridge symbol centred on (x, y): a horizontal bar at y - f from x - 3f to x + 3f,
    ''' and three vertical ticks at x - 2f, x and x + 2f from y - f to y + f. For example, f = 2 at
    ''' (50,50) gives a bar from 44 to 56 at y 48, and ticks at 46, 50 and 54 from 48 to 52.
    ''' </summary>
    Public Sub drawBridge(ByVal g As Graphics, ByVal x As Long, ByVal y As Long, ByVal f As Double, ByVal dPen As Pen)
        '*************************************************************************
        '  Draw MDOP double bridges, f = defines size of symbol
        '*************************************************************************
        Dim myline As Integer
        Dim mxpos As Integer
        Dim mcolor As Integer

        ' mxpos and mcolor hold the start and end x, and myline and myline1 hold the start and end
        ' y of each segment. Every value is rounded with CInt.
        mxpos = CInt(x - 3 * f)
        mcolor = CInt(x + 3 * f)
        myline = CInt(y - 1 * f)
        Dim myline1 As Integer = CInt(y - 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)
        ' The three ticks share the bar's top y and reach f below the centre, so they hang down
        ' from the bar.
        mxpos = CInt(x - 2 * f)
        mcolor = CInt(x - 2 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)
        mxpos = CInt(x + 0 * f)
        mcolor = CInt(x + 0 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)
        mxpos = CInt(x + 2 * f)
        mcolor = CInt(x + 2 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)
    End Sub 'drawBridge


    ''' <summary>
    ''' Draws a rectangle 4f wide and 2f high centred on (x, y), split by a vertical line at x into
    ''' two cells. It uses two horizontal lines and three vertical lines.
    ''' </summary>
    Public Sub drawMC(ByVal g As Graphics, ByVal x As Long, ByVal y As Long, ByVal f As Double, ByVal dPen As Pen)
        '*************************************************************************
        '  Draw MC
        '*************************************************************************
        Dim myline As Integer
        Dim mxpos As Integer
        Dim mcolor As Integer

        ' These are the top edge at y - f and then the bottom edge at y + f, both spanning x - 2f
        ' to x + 2f.
        mxpos = CInt(x - 2 * f)
        mcolor = CInt(x + 2 * f)
        myline = CInt(y - 1 * f)
        Dim myline1 As Integer = CInt(y - 1 * f)

        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)

        mxpos = CInt(x - 2 * f)
        mcolor = CInt(x + 2 * f)
        myline = CInt(y + 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)


        ' These are the left edge, the centre divider and the right edge, each spanning y - f to y
        ' + f.
        mxpos = CInt(x - 2 * f)
        mcolor = CInt(x - 2 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)

        mxpos = CInt(x - 0 * f)
        mcolor = CInt(x - 0 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)

        mxpos = CInt(x + 2 * f)
        mcolor = CInt(x + 2 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dPen, mxpos, myline, mcolor, myline1)
    End Sub 'drawMC


    ''' <summary>
    ''' Draws a closed square of side 2f centred on (x, y) from four lines. For example, f = 3 at
    ''' (10,10) gives corners (7,7) and (13,13).
    ''' </summary>
    Public Sub drawLC(ByVal g As Graphics, ByVal x As Long, ByVal y As Long, ByVal f As Double, ByVal dpen As Pen)
        '*************************************************************************
        '  Draw LC
        '*************************************************************************
        Dim myline As Integer
        Dim mxpos As Integer
        Dim mcolor As Integer
        Dim myline1 As Integer

        ' The top and bottom edges come first, then the left and right edges. The corners meet
        ' exactly because every end point rounds x ± f and y ± f the same way.
        mxpos = CInt(x - 1 * f)
        mcolor = CInt(x + 1 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y - 1 * f)
        g.DrawLine(dpen, mxpos, myline, mcolor, myline1)

        mxpos = CInt(x - 1 * f)
        mcolor = CInt(x + 1 * f)
        myline = CInt(y + 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dpen, mxpos, myline, mcolor, myline1)

        mxpos = CInt(x - 1 * f)
        mcolor = CInt(x - 1 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dpen, mxpos, myline, mcolor, myline1)

        mxpos = CInt(x + 1 * f)
        mcolor = CInt(x + 1 * f)
        myline = CInt(y - 1 * f)
        myline1 = CInt(y + 1 * f)
        g.DrawLine(dpen, mxpos, myline, mcolor, myline1)
    End Sub 'drawLC
End Class
