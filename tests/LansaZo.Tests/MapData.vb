Imports NetTopologySuite.Features
Imports NetTopologySuite.Geometries
Imports NetTopologySuite.IO.Esri

''' <summary>One made-up road link: name ROAD_LINK, village, length in metres, vertices.</summary>
Public Class MapLink
    Public Name As String
    Public Village As String
    Public LengthM As Long
    Public Lat() As Double
    Public Lon() As Double
End Class

''' <summary>What MapData.Write wrote.</summary>
Public Class MapSet
    Public District As String
    Public LM As String
    Public Village As String
    ''' <summary>StartupPath\Shapes</summary>
    Public Folder As String
    ''' <summary>The cmboLM entry: DISTRICT-LM-Village.</summary>
    Public Entry As String
    ''' <summary>Shapes\DISTRICT-LM-Village-LINKS.shp.bin</summary>
    Public LinksBin As String
    Public Links As New List(Of MapLink)
    ''' <summary>Lat, lon of the national road's middle vertex (drawn blue).</summary>
    Public NRoadMid As Double() = {-23.64, 27.635}

    Public Function Link(ByVal name As String) As MapLink
        Return Links.Find(Function(l) l.Name = name)
    End Function
End Class

''' <summary>
''' Writes a small made-up district for the map form (fMainGUI) into Application.StartupPath\Shapes:
''' the villages list, the links .bin, and the LM borders, national roads, RAL roads and places
''' shapefiles (through NetTopologySuite.IO.Esri, as the program's shapefile stand-in reads them).
''' Around 27.7 E, 23.6 S. Point fMain at it with UseOn.
''' </summary>
Public Module MapData
    Private ReadOnly gf As New GeometryFactory()

    ''' <summary>
    ''' WATERBERG / LEPHALALE / Seleka with three links: LH1_010 (812 m), LH1_020 (1250 m) and
    ''' LH2_010 (905 m).
    ''' </summary>
    Public Function Write(Optional ByVal district As String = "WATERBERG", Optional ByVal lm As String = "LEPHALALE", Optional ByVal village As String = "Seleka") As MapSet
        Dim m As New MapSet With {.District = district, .LM = lm, .Village = village}
        m.Folder = Path.Combine(Application.StartupPath, "Shapes")
        Directory.CreateDirectory(m.Folder)
        m.Entry = district & "-" & lm & "-" & village
        m.Links.Add(New MapLink With {.Name = "LH1_010", .Village = village, .LengthM = 812, .Lat = {-23.6, -23.59, -23.58}, .Lon = {27.62, 27.64, 27.66}})
        m.Links.Add(New MapLink With {.Name = "LH1_020", .Village = village, .LengthM = 1250, .Lat = {-23.58, -23.565, -23.55}, .Lon = {27.66, 27.68, 27.7}})
        m.Links.Add(New MapLink With {.Name = "LH2_010", .Village = village, .LengthM = 905, .Lat = {-23.66, -23.65, -23.64}, .Lon = {27.7, 27.72, 27.74}})
        File.WriteAllLines(Path.Combine(m.Folder, district & "-Villages.txt"), {m.Entry})
        m.LinksBin = Path.Combine(m.Folder, m.Entry & "-LINKS.shp.bin")
        WriteLinksBin(m.LinksBin, m.Links)
        WriteShp(Path.Combine(m.Folder, district & "-LM.shp"), "S12_NAME", lm, Ring(-23.69, 27.59, -23.51, 27.77))
        WriteShp(Path.Combine(m.Folder, district & "-NROADS.shp"), "ROAD_LINK1", "N11", gf.CreateLineString({New Coordinate(27.635, -23.66), New Coordinate(27.635, -23.64), New Coordinate(27.635, -23.62)}))
        WriteShp(Path.Combine(m.Folder, district & "-RALROADS.shp"), "ROAD_LINK1", "D3500", gf.CreateLineString({New Coordinate(27.73, -23.6), New Coordinate(27.76, -23.57)}))
        WriteShp(Path.Combine(m.Folder, district & "-PLACES.shp"), "TOWN_NAME", village, Ring(-23.605, 27.665, -23.595, 27.675))
        Return m
    End Function

    ''' <summary>Makes fMain offer this district and LM to the map.</summary>
    Public Sub UseOn(ByVal f As LansaZo.fMain, ByVal m As MapSet)
        f.LabelAreaText = m.District
        f.LabelDM.Text = m.District
        f.LabelLM.Text = m.LM
    End Sub

    ''' <summary>
    ''' The links cache the map reads: Int64 count, then per link a byte-prefixed "NAME 000812"
    ''' (name, space, length in metres), a byte-prefixed village, one spare byte, an Int32 vertex
    ''' count and that many (Double lat, Double lon) pairs; little-endian, ASCII.
    ''' </summary>
    Public Sub WriteLinksBin(ByVal file As String, ByVal links As List(Of MapLink))
        Using w As New BinaryWriter(IO.File.Create(file), Text.Encoding.ASCII)
            w.Write(CLng(links.Count))
            For Each l As MapLink In links
                Dim s As String = l.Name & " " & l.LengthM.ToString("000000")
                w.Write(CByte(s.Length)) : w.Write(s.ToCharArray())
                w.Write(CByte(l.Village.Length)) : w.Write(l.Village.ToCharArray())
                w.Write(CByte(0))
                w.Write(l.Lat.Length)
                For i As Integer = 0 To l.Lat.Length - 1
                    w.Write(l.Lat(i)) : w.Write(l.Lon(i))
                Next
            Next
        End Using
    End Sub

    ''' <summary>One-record shapefile (.shp/.shx/.dbf) with one character field.</summary>
    Public Sub WriteShp(ByVal file As String, ByVal field As String, ByVal value As String, ByVal g As Geometry)
        Dim a As New AttributesTable()
        a.Add(field, value)
        Shapefile.WriteAllFeatures({New Feature(g, a)}, file)
    End Sub

    ''' <summary>A closed rectangle from south-west to north-east.</summary>
    Public Function Ring(ByVal lat0 As Double, ByVal lon0 As Double, ByVal lat1 As Double, ByVal lon1 As Double) As Polygon
        Return gf.CreatePolygon({New Coordinate(lon0, lat0), New Coordinate(lon0, lat1), New Coordinate(lon1, lat1), New Coordinate(lon1, lat0), New Coordinate(lon0, lat0)})
    End Function
End Module
