' Loads polyline shapefile layers into parallel 1-based vertex arrays, and handles the map's mouse
' input for showing coordinates and panning. The layers are municipal borders, two road layers and
' places. Each layer reader puts every vertex of every part of every record into Name, Lat and Lon
' arrays indexed by a running vertex counter. It also fills a two-column table holding the first
' and last vertex index of each part, and reports progress in a label while pumping events with
' DoEvents. butRedraw_Click calls the ticked layer readers, then ReadData, then drawgps(0). The
' mouse handlers share nScale, mx0, my0 and the minxgps/minygps tables to turn pixels into
' coordinates, and MouseDown must record the pan start before MouseMove can drag.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

#Region "declarations"

    'variables for zooming


#End Region

    ''' <summary>
    ''' Fills NRoads_Name/Lat/Lon with one entry per vertex from index 1, and NRoads, where row n
    ''' holds the first and last vertex index of part n. nNRoads ends as the part count and
    ''' nRoadsVert as the vertex count. berr is set only when no usable name field exists and is
    ''' never cleared here.
    ''' </summary>
    Public Sub ReadDataNRoads(ByVal sshapefile As String, ByRef berr As Boolean)
        Dim i As Integer
        Dim j As Integer
        Dim shp As New ArcViewShapeFileDLL.ShapeFiles
        Dim bRoad_Link1 As Boolean = False
        ' Defaults to column 1 but is only used once a name field has been matched.
        Dim iname As Integer = 1
        Dim Name As String
        Dim pc As Double
        nRoadsVert = 0
        nNRoads = 0

        ListNRoads.Items.Clear()
        With shp
            .OpenShape(sshapefile, ArcViewShapeFileDLL.ShapeFiles.eNew.sfOpen, ArcViewShapeFileDLL.ShapeFiles.eShapeType.EsriPolyLine)
            ListBox2.Items.Add(sshapefile)
            ListBox2.Items.Add("nrecs=" & shp.RecordCount)
            ' Lists every field for inspection. If several fields are ROAD_LINK1 the last one
            ' wins, and NAME is searched only when none is.
            For i = 1 To .ShapeFields.Count
                ListBox2.Items.Add(i & ":" & .ShapeFields(i).FieldName)
                If Trim(UCase(.ShapeFields(i).FieldName)) = "ROAD_LINK1" Then bRoad_Link1 = True : iname = i
            Next i
            If Not bRoad_Link1 Then
                For i = 1 To .ShapeFields.Count
                    If Trim(UCase(.ShapeFields(i).FieldName)) = "NAME" Then bRoad_Link1 = True : iname = i
                Next i
                If Not bRoad_Link1 Then
                    MsgBox("The specified shapefile: " & sshapefile & " does not contain ROAD_LINK1 or NAME!", MsgBoxStyle.Critical)
                    berr = True
                    Exit Sub
                End If
            End If
            ' The parts are read from the record at the cursor, which MoveNext advances after all
            ' its parts are done. A multi-part record therefore yields several NRoads rows that
            ' share one name.
            For i = 1 To .RecordCount
                For j = 1 To .Parts.Count
                    Dim beg As Integer = .Parts(j).Begins
                    Dim en As Integer = .Parts(j).Ends
                    For k = beg To en
                        nRoadsVert += 1
                        ' Example: with 20 vertices already stored and a part spanning shape
                        ' vertices 10 to 14, the first vertex becomes index 21 and the row records
                        ' 21 and 25, covering all five.
                        If k = .Parts(j).Begins Then
                            nNRoads += 1
                            NRoads(nNRoads, 0) = nRoadsVert
                            NRoads(nNRoads, 1) = nRoadsVert + .Parts(j).Ends - .Parts(j).Begins
                            Name = CStr(.ShapeFields(iname).Value)
                            ' Blank names are stored as "Empty" so the list and the name array
                            ' never hold whitespace.
                            If Trim(Name) = "" Then Name = "Empty"
                            ListNRoads.Items.Add(Name & vbTab & vbTab & " :" & CStr(nLinks))
                        End If
                        NRoads_Name(nRoadsVert) = .ShapeFields(iname).Value
                        If Trim(NRoads_Name(nRoadsVert)) = "" Then NRoads_Name(nRoadsVert) = "Empty"
                        NRoads_Lat(nRoadsVert) = CType(.Vertices(k).Y_Cord, Double)
                        NRoads_Lon(nRoadsVert) = CType(.Vertices(k).X_Cord, Double)
                    Next k
                Next j
                .MoveNext()
                ' Progress is updated and the UI pumped every 500 records only; for example,
                ' record 1200 of 3000 shows (40).
                If i Mod 500 = 0 Then
                    pc = CType(i / CType(.RecordCount, Double), Double) * 100
                    L2.Text = "(" & Math.Round(pc) & ")"
                    Application.DoEvents()
                End If
            Next i
            ' Appends the total vertex count as the last list entry.
            ListNRoads.Items.Add(nRoadsVert)
        End With
        ' Forces 100 even when the record count is not a multiple of 500.
        L2.Text = "(" & Math.Round(100L) & ")"
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Loads the second road layer into RAL, RAL_Name, RAL_Lat and RAL_Lon with the same layout as
    ''' ReadDataNRoads. It prefers a binary cache named after the shapefile plus ".bin" and reads
    ''' the shapefile otherwise. If neither file exists, nothing is loaded and nRAL stays 0.
    ''' </summary>
    Public Sub ReadDataRAL(ByVal sshapefile As String, ByRef berr As Boolean)
        Dim i As Integer
        Dim j As Integer
        Dim shp As New ArcViewShapeFileDLL.ShapeFiles
        Dim bRoad_Link1 As Boolean = False
        Dim iname As Integer = 1
        Dim Name As String
        Dim pc As Double
        Dim b As Boolean = False
        Dim nn As Integer = 1
        Dim vName As String
        ' Starts at 1 because the cache branch writes at nRALVert before incrementing. The
        ' shapefile branch resets it to 0 and increments first, so both give 1-based indices, but
        ' after the cache branch it ends one above the vertex count.
        nRALVert = 1
        nRAL = 0

        ListRAL.Items.Clear()

        Dim ralbin As String = sshapefile & ".bin"
        If System.IO.File.Exists(ralbin) Then
            nRAL = 0
            Dim s As String
            Dim n As Integer
            Dim i1 As Byte
            Dim i2 As Byte
            Dim ir As Long
            Dim k As Long
            Dim lon As Double
            Dim lat As Double

            ' Cache layout: an Int64 record count, then for each record a length byte, that many
            ' characters, one more byte, an Int32 vertex count n and n pairs of doubles with
            ' latitude first.
            Using reader As New BinaryReader(File.Open(ralbin, FileMode.Open))
                nRAL = reader.ReadInt64()
                For ir = 1 To nRAL
                    i1 = reader.ReadByte()
                    s = New String(reader.ReadChars(i1))
                    i2 = reader.ReadByte()
                    n = reader.ReadInt32()
                    ' The record text is split at its last space, so "Main Rd 42" gives the name
                    ' "Main Rd" and 42 in k. Each record text is therefore expected to contain a
                    ' space.
                    j = InStrRev(s, " ")
                    k = Val(Mid(s, j + 1))
                    ' The row spans n vertices from the first free slot; with nRALVert at 21 and n
                    ' = 5 it records 21 and 25.
                    RAL(ir, 0) = nRALVert
                    RAL(ir, 1) = nRALVert + n - 1
                    vName = Mid(s, 1, j - 1)
                    i2 = 1
                    For j = 1 To n
                        RAL_Name(nRALVert) = vName
                        lat = reader.ReadDouble()
                        lon = reader.ReadDouble()
                        RAL_Lat(nRALVert) = lat
                        RAL_Lon(nRALVert) = lon
                        nRALVert += 1
                    Next j
                    ' Cache progress goes to L5, while the shapefile branch and the final 100 use
                    ' L3. Here DoEvents runs for every record, not just every 500th.
                    If ir Mod 500 = 0 Then
                        pc = CType(ir / CType(nRAL, Double), Double) * 100
                        L5.Text = "(" & Math.Round(pc) & ")"
                    End If
                    Application.DoEvents()
                Next ir
            End Using

        Else

            If File.Exists(sshapefile) Then
                nRAL = 0
                nRALVert = 0
                With shp
                    .OpenShape(sshapefile, ArcViewShapeFileDLL.ShapeFiles.eNew.sfOpen, ArcViewShapeFileDLL.ShapeFiles.eShapeType.EsriPolyLine)
                    ListBox2.Items.Add(sshapefile)
                    ListBox2.Items.Add("nrecs=" & shp.RecordCount)
                    For i = 1 To .ShapeFields.Count
                        ListBox2.Items.Add(i & ":" & .ShapeFields(i).FieldName)
                        ' ROAD_LINK1 and ROADLINK are both accepted here, with NAME as the
                        ' fallback.
                        If Trim(UCase(.ShapeFields(i).FieldName)) = "ROAD_LINK1" Or Trim(UCase(.ShapeFields(i).FieldName)) = "ROADLINK" Then bRoad_Link1 = True : iname = i
                    Next i
                    If Not bRoad_Link1 Then
                        For i = 1 To .ShapeFields.Count
                            If Trim(UCase(.ShapeFields(i).FieldName)) = "NAME" Then bRoad_Link1 = True : iname = i
                        Next i
                        If Not bRoad_Link1 Then
                            MsgBox("The specified shapefile: " & sshapefile & " does not contain ROAD_LINK1 or ROADLINK or NAME!", MsgBoxStyle.Critical)
                            berr = True
                            Exit Sub
                        End If
                    End If

                    ' Same flattening as ReadDataNRoads; ListRAL is filled only in this branch,
                    ' not from the cache.
                    For i = 1 To .RecordCount
                        For j = 1 To .Parts.Count
                            Dim beg As Integer = .Parts(j).Begins
                            Dim en As Integer = .Parts(j).Ends
                            For k = beg To en
                                nRALVert += 1
                                If k = .Parts(j).Begins Then
                                    nRAL += 1
                                    RAL(nRAL, 0) = nRALVert
                                    RAL(nRAL, 1) = nRALVert + .Parts(j).Ends - .Parts(j).Begins
                                    Name = CStr(.ShapeFields(iname).Value)
                                    If Trim(Name) = "" Then Name = "Empty"
                                    ListRAL.Items.Add(Name & vbTab & vbTab & " :" & CStr(nLinks))
                                End If
                                RAL_Name(nRALVert) = .ShapeFields(iname).Value
                                If Trim(RAL_Name(nRALVert)) = "" Then RAL_Name(nRALVert) = "Empty"
                                RAL_Lat(nRALVert) = CType(.Vertices(k).Y_Cord, Double)
                                RAL_Lon(nRALVert) = CType(.Vertices(k).X_Cord, Double)
                            Next k
                        Next j
                        .MoveNext()
                        If i Mod 500 = 0 Then
                            pc = CType(i / CType(.RecordCount, Double), Double) * 100
                            L3.Text = "(" & Math.Round(pc) & ")"
                            Application.DoEvents()
                        End If
                    Next i
                End With
            End If
        End If
        L3.Text = "(" & Math.Round(100L) & ")"
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Loads the municipal border layer into LM, LM_Name, LM_Lat and LM_Lon with the same per-part
    ''' start/end layout, naming parts from S12_NAME or MUNICNAME.
    ''' </summary>
    Public Sub ReadDataLM(ByVal sshapefile As String, ByRef berr As Boolean)
        Dim i As Integer
        Dim j As Integer
        Dim shp As New ArcViewShapeFileDLL.ShapeFiles
        Dim bfound As Boolean = False
        Dim iname As Integer = 1
        Dim Name As String
        Dim pc As Double
        nLMVert = 0
        nLM = 0

        ListLM.Items.Clear()
        With shp
            .OpenShape(sshapefile, ArcViewShapeFileDLL.ShapeFiles.eNew.sfOpen, ArcViewShapeFileDLL.ShapeFiles.eShapeType.EsriPolyLine)
            ListBox2.Items.Add(sshapefile)
            ListBox2.Items.Add("nrecs=" & shp.RecordCount)
            For i = 1 To .ShapeFields.Count
                ListBox2.Items.Add(i & ":" & .ShapeFields(i).FieldName)
                ' Both names are tested in one pass, so if both exist, the one later in field
                ' order supplies the names.
                If Trim(UCase(.ShapeFields(i).FieldName)) = "S12_NAME" Then bfound = True : iname = i
                If Trim(UCase(.ShapeFields(i).FieldName)) = "MUNICNAME" Then bfound = True : iname = i
            Next i
            If Not bfound Then
                MsgBox("The specified shapefile: " & sshapefile & " does not contain S12_NAME!", MsgBoxStyle.Critical)
                berr = True
                Exit Sub
            End If
            For i = 1 To .RecordCount
                For j = 1 To .Parts.Count
                    Dim beg As Integer = .Parts(j).Begins
                    Dim en As Integer = .Parts(j).Ends
                    For k = beg To en
                        nLMVert += 1
                        If k = .Parts(j).Begins Then
                            nLM += 1
                            LM(nLM, 0) = nLMVert
                            LM(nLM, 1) = nLMVert + .Parts(j).Ends - .Parts(j).Begins
                            Name = CStr(.ShapeFields(iname).Value)
                            If Trim(Name) = "" Then Name = "Empty"
                            ListLM.Items.Add(Name & vbTab & vbTab & " :" & CStr(nLinks))
                        End If
                        LM_Name(nLMVert) = .ShapeFields(iname).Value
                        If Trim(LM_Name(nLMVert)) = "" Then LM_Name(nLMVert) = "Empty"
                        LM_Lat(nLMVert) = CType(.Vertices(k).Y_Cord, Double)
                        LM_Lon(nLMVert) = CType(.Vertices(k).X_Cord, Double)
                    Next k
                Next j
                .MoveNext()
                If i Mod 500 = 0 Then
                    pc = CType(i / CType(.RecordCount, Double), Double) * 100
                    L1.Text = "(" & Math.Round(pc) & ")"
                    Application.DoEvents()
                End If
            Next i
        End With
        ' Logs the part and vertex counts for checking.
        ListBox2.Items.Add(nLM & " " & nLMVert)
        L1.Text = "(" & Math.Round(100L) & ")"
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Checks that the main network file exists, using the ".bin" form when cUseBin is checked. It
    ''' then loads each ticked optional layer whose .shp exists under tShpDirectory\Shapes, calls
    ''' ReadData, and, unless an error was flagged, calls drawgps(0) and enables the map tools.
    ''' </summary>
    Private Sub butRedraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRedraw.Click
        Dim shpa As String
        Dim bErr As Boolean = False
        labReadshp.Visible = True
        Application.DoEvents()

        If cUseBin.Checked Then
            Dim sNetData As String = sShapeFile & ".bin"
            If Not System.IO.File.Exists(sNetData) Then
                MsgBox("The specified shapefile: " & sNetData & " is Missing!", MsgBoxStyle.Critical)
                ' Leaving here skips disabling butRedraw, so it stays usable for another attempt.
                GoTo labexit
            End If
        Else
            If Not System.IO.File.Exists(sShapeFile) Then
                MsgBox("The specified shapefile: " & sShapeFile & " is Missing!", MsgBoxStyle.Critical)
                GoTo labexit
            End If
        End If

        ' The button stays disabled while the layers and ReadData run, so a second click handled
        ' during DoEvents cannot start another read.
        butRedraw.Enabled = False
        If cshpLMBorders.Checked Then
            shpa = tShpDirectory.Text & "\Shapes\" & labshpLMBorders.Text & ".shp"
            If System.IO.File.Exists(shpa) Then
                ReadDataLM(shpa, bErr)
            End If
        End If
        If cshpNRoads.Checked Then
            shpa = tShpDirectory.Text & "\Shapes\" & labshpNRoads.Text & ".shp"
            If System.IO.File.Exists(shpa) Then
                ReadDataNRoads(shpa, bErr)
            End If
        End If
        ' The RAL layer is read only when its .shp exists, so its .bin cache is never used on its
        ' own.
        If cshpRALRoads.Checked Then
            shpa = tShpDirectory.Text & "\Shapes\" & labshpRALRoads.Text & ".shp"
            If System.IO.File.Exists(shpa) Then
                ReadDataRAL(shpa, bErr)
            End If
        End If
        If cshpPlaces.Checked Then
            shpa = tShpDirectory.Text & "\Shapes\" & labshpPlaces.Text & ".shp"
            If System.IO.File.Exists(shpa) Then
                ReadDataPlaces(shpa, bErr)
            End If
        End If
        Application.DoEvents()

        Me.Cursor = Cursors.WaitCursor
        ' bErr is shared by all readers, so a missing name field in any layer also blocks drawing
        ' unless ReadData clears it.
        ReadData(sShapeFile, bErr)
        Me.Cursor = Cursors.Default
        butRedraw.Enabled = True
        Application.DoEvents()
        If bErr Then GoTo labexit

        drawgps(0)

        butInitialScale.Enabled = True
        butPreviousScale.Enabled = True
        butZoomIn.Enabled = True
        butZoomOut.Enabled = True
        butPan.Enabled = True
        butCentreGPS.Enabled = True
        butSelectLink.Enabled = True
        butSelectPlace.Enabled = True
        butNewLink.Enabled = True
        butMarkNA.Enabled = True

labexit:
        labReadshp.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves zoom-in and zoom-out modes and restores their buttons to butLB's colours. It then
    ''' steps nScale back one view and redraws; at view 0 it stays at 0.
    ''' </summary>
    Private Sub butPreviousScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPreviousScale.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default

        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default

        nScale -= 1
        If nScale < 0 Then nScale = 0
        drawgps(0)
    End Sub

    ''' <summary>
    ''' Handles both the form and the picture box. Only in pan mode does it record the press point
    ''' and keep the current image, which each later MouseMove offsets from.
    ''' </summary>
    Private Sub PicGPS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, PicGPS.MouseDown
        'Scroll Panning: Horizontal and/or Vertical Panning
        If bPan Then
            bbPan = True    'Toggles on
            panX0 = e.X
            panY0 = e.Y
            membmp = CType(PicGPS.Image, Bitmap)
        End If
    End Sub

    Private Sub PicGPS_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, PicGPS.MouseMove
        'returns mouse screen position in terms of graphical coordinates
        Dim lat As Double, lon As Double
        Dim ss As String = ""
        ' A negative nScale would index minygps and minxgps out of range.
        If nScale < 0 Then Exit Sub

        ' Screen Y grows downward, so it is flipped against the picture height. With height 500,
        ' e.Y 100, my0 at 1000 pixels per degree and minygps at -34, lat is 400/1000 - 34 = -33.6.
        lat = (PicGPS.Height - e.Y) / my0 + minygps(nScale)
        lon = e.X / mx0 + minxgps(nScale)
        labMousePosition.ForeColor = Color.Green
        labMousePosition.Text = e.X & " " & e.Y
        labScale.Text = mx0 & " " & my0
        labLatLon.Text = lat.ToString("#0.000000") & "," & lon.ToString("#0.000000")

        ' Latitude is shown as a magnitude after a fixed "; -" prefix, while longitude keeps its
        ' sign; for example, lon 18.25 becomes 18°15'0.00''.
        lat = Math.Abs(lat)
        ss = Format(Int(lon), "#0") & "°"
        ss = ss & Format(Int((lon - Int(lon)) * 60), "#0") & "'"
        ss = ss & Format((((lon - Int(lon)) * 60) - Int((lon - Int(lon)) * 60)) * 60, "#0.00") & "'' ; -"
        ss = ss & Format(Int(lat), "#0") & "°"
        ss = ss & Format(Int((lat - Int(lat)) * 60), "#0") & "'"
        ss = ss & Format((((lat - Int(lat)) * 60) - Int((lat - Int(lat)) * 60)) * 60, "#0.00") & "''"
        labLatLon1.Text = ss

        'pan, drag the mouse starting from original position when user clicks mouse until user lets go
        Dim Rect As Rectangle
        ' Dragging needs bbPan, which MouseDown sets when pan mode is on, and only moves inside
        ' the picture are applied.
        If bPan And bbPan Then
            If e.X > 0 And e.X < PicGPS.Width Then
                If e.Y > 0 And e.Y < PicGPS.Height Then
                    dx = e.X - panX0     'current x mouse pos - original x mouse position
                    dy = e.Y - panY0     'current y mouse pos - original y mouse position
                    Rect.X = 0
                    Rect.Y = 0
                    Rect.Width = PicGPS.Width
                    Rect.Height = PicGPS.Height
                    ' dx and dy are measured from the press point and applied to the bitmap saved
                    ' at the press. Each move therefore rebuilds from the original image rather
                    ' than adding up shifts.
                    PicGPS.Image = Copy(membmp, Rect, dx, dy)
                End If
            End If
        End If
    End Sub
End Class
