' Stand-in for the ArcView shapefile library (ArcViewShapeFileDLL) that the map form (fMainGUI)
' reads its layers with: ShapeFiles opens a .shp/.dbf pair and walks its records one at a time.
' Only the members fMainGUI calls are here. The reading and the .dbf rewriting are handed on to
' NetTopologySuite.IO.Esri.Shapefile.
Imports System.IO
Imports NetTopologySuite.Geometries
Imports NetTopologySuite.IO.Esri
Imports NetTopologySuite.IO.Esri.Dbf
Imports NetTopologySuite.IO.Esri.Dbf.Fields
Imports NetTopologySuite.IO.Esri.Shapefiles.Readers
Imports NetTopologySuite.IO.Esri.Shapefiles.Writers

Namespace ArcViewShapeFileDLL
    ''' <summary>
    ''' One open shapefile. After OpenShape record 1 is current; Parts, Vertices and ShapeFields
    ''' always show the current record. All indexes are 1-based.
    ''' </summary>
    Public Class ShapeFiles
        Public Enum eNew
            sfOpen = 0
            Editor = 1
        End Enum
        ''' <summary>ESRI numbering; the type passed to OpenShape is not checked, the file's own is read.</summary>
        Public Enum eShapeType
            AutoDetect = 0
            EsriPoint = 1
            EsriPolyLine = 3
            EsriPolygon = 5
        End Enum
        Public Enum eFieldType
            FTString = 0
        End Enum

        Public Property ReadDataOnMove As Boolean = True
        Public ReadOnly Property Parts As New ShapeList(Of ShapePart)
        Public ReadOnly Property Vertices As New ShapeList(Of Vertice)
        Public ReadOnly Property ShapeFields As ShapeFieldCollection

        Private sDbfFile As String
        Private dbfEncoding As Text.Encoding
        Private dbfFields As List(Of DbfField)
        Private recShapes As New List(Of List(Of Coordinate()))
        Private recValues As New List(Of Object())
        Private nCurrent As Integer

        Public Sub New()
            ShapeFields = New ShapeFieldCollection(Me)
        End Sub

        Public ReadOnly Property RecordCount As Integer
            Get
                Return recValues.Count
            End Get
        End Property

        ''' <summary>
        ''' Reads every record of fileName (the .dbf beside it gives the fields) and makes record 1
        ''' current. Open and Editor read the same way; shapeType is ignored.
        ''' </summary>
        Public Sub OpenShape(ByVal fileName As String, ByVal mode As eNew, ByVal shapeType As eShapeType)
            sDbfFile = Path.ChangeExtension(fileName, ".dbf")
            recShapes.Clear()
            recValues.Clear()
            ShapeFields.Reset()
            Dim options As New ShapefileReaderOptions With {.GeometryBuilderMode = GeometryBuilderMode.IgnoreInvalidShapes}
            Using reader As ShapefileReader = Shapefile.OpenRead(fileName, options)
                dbfEncoding = reader.Encoding
                dbfFields = New ShapefileWriterOptions(reader).Fields
                For Each f As DbfField In dbfFields
                    ShapeFields.Add(New ShapeField(Me, f.Name, ShapeFields.Count))
                Next
                While reader.Read()
                    Dim rings As New List(Of Coordinate())
                    AddParts(reader.Geometry, rings)
                    recShapes.Add(rings)
                    Dim values(reader.Fields.Count - 1) As Object
                    For i As Integer = 0 To reader.Fields.Count - 1
                        values(i) = reader.Fields(i).Value
                    Next
                    recValues.Add(values)
                End While
            End Using
            nCurrent = 1
            LoadCurrent()
        End Sub

        ''' <summary>Makes the next record current; past the last one the record is empty.</summary>
        Public Sub MoveNext()
            If nCurrent <= RecordCount Then nCurrent += 1
            LoadCurrent()
        End Sub

        ''' <summary>
        ''' Writes the fields made with ShapeFields.CreateField into the .dbf; every row keeps its
        ''' values and the new fields start blank.
        ''' </summary>
        Public Sub AppendFieldDefs()
            For Each sf As ShapeField In ShapeFields.NewFields
                dbfFields.Add(New DbfCharacterField(sf.FieldName, sf.Size))
                For i As Integer = 0 To recValues.Count - 1
                    Dim values As Object() = recValues(i)
                    ReDim Preserve values(dbfFields.Count - 1)
                    recValues(i) = values
                Next
            Next
            ShapeFields.NewFields.Clear()
            WriteDbf()
        End Sub

        ' One part per line string or ring, in file order: a polygon gives its shell, then its holes.
        Private Sub AddParts(ByVal g As Geometry, ByVal rings As List(Of Coordinate()))
            If g Is Nothing OrElse g.IsEmpty Then Return
            If TypeOf g Is GeometryCollection Then
                For i As Integer = 0 To g.NumGeometries - 1
                    AddParts(g.GetGeometryN(i), rings)
                Next
            ElseIf TypeOf g Is Polygon Then
                Dim p As Polygon = CType(g, Polygon)
                rings.Add(p.ExteriorRing.Coordinates)
                For Each h As LineString In p.InteriorRings
                    rings.Add(h.Coordinates)
                Next
            Else
                rings.Add(g.Coordinates)
            End If
        End Sub

        ' Parts hold 1-based inclusive positions into Vertices, which joins all parts of the record.
        Private Sub LoadCurrent()
            Parts.Items.Clear()
            Vertices.Items.Clear()
            If nCurrent > RecordCount Then
                ShapeFields.Clear()
                Return
            End If
            For Each ring As Coordinate() In recShapes(nCurrent - 1)
                Parts.Items.Add(New ShapePart With {.Begins = Vertices.Count + 1, .Ends = Vertices.Count + ring.Length})
                For Each c As Coordinate In ring
                    Vertices.Items.Add(New Vertice With {.X_Cord = c.X, .Y_Cord = c.Y})
                Next
            Next
            For Each sf As ShapeField In ShapeFields.Items
                If sf.Index < recValues(nCurrent - 1).Length Then sf.CurrentValue = recValues(nCurrent - 1)(sf.Index)
            Next
        End Sub

        ' Setting a field's Value lands here: the current row changes and the .dbf is rewritten.
        Friend Sub SetValue(ByVal index As Integer, ByVal value As Object)
            If nCurrent > RecordCount OrElse index >= dbfFields.Count Then Return
            If Object.Equals(recValues(nCurrent - 1)(index), value) Then Return
            recValues(nCurrent - 1)(index) = value
            WriteDbf()
        End Sub

        Private Sub WriteDbf()
            Dim ms As New MemoryStream()
            Using w As New DbfWriter(ms, dbfFields, dbfEncoding)
                For Each values As Object() In recValues
                    w.Fields.SetValues(values)
                    w.Write()
                Next
            End Using
            File.WriteAllBytes(sDbfFile, ms.ToArray())
        End Sub
    End Class

    ''' <summary>A 1-based read-only list, as the library's Parts and Vertices collections are.</summary>
    Public Class ShapeList(Of T)
        Friend ReadOnly Items As New List(Of T)
        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return Items(index - 1)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Sub Clear()
            Items.Clear()
        End Sub
    End Class

    ''' <summary>One part of the current record: Begins and Ends are 1-based, inclusive positions in Vertices.</summary>
    Public Class ShapePart
        Public Property Begins As Integer
        Public Property Ends As Integer
    End Class

    ''' <summary>One vertex: X_Cord is the longitude, Y_Cord the latitude.</summary>
    Public Class Vertice
        Public Property X_Cord As Double
        Public Property Y_Cord As Double
    End Class
End Namespace
