' Stand-in for the ArcView shapefile library that the map form (fMainGUI) reads its layers with.
' SKELETON: compile surface only, to be completed by the map work.
Namespace ArcViewShapeFileDLL
    Public Class ShapeFiles
        Public Enum eNew
            sfOpen = 0
            Editor = 1
        End Enum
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
        Public ReadOnly Property RecordCount As Integer
            Get
                Return 0
            End Get
        End Property
        Public ReadOnly Property Parts As New List(Of ShapePart)
        Public ReadOnly Property Vertices As New List(Of Vertice)
        Public ReadOnly Property ShapeFields As New ShapeFieldCollection

        Public Sub OpenShape(ByVal fileName As String, ByVal mode As eNew, ByVal shapeType As eShapeType)
        End Sub
        Public Sub MoveNext()
        End Sub
        Public Sub AppendFieldDefs()
        End Sub
    End Class

    Public Class ShapePart
        Public Property Begins As Integer
        Public Property Ends As Integer
    End Class

    Public Class Vertice
        Public Property X_Cord As Double
        Public Property Y_Cord As Double
    End Class

    Public Class ShapeField
        Public Property FieldName As String
        Public Property Value As Object
    End Class

    Public Class ShapeFieldCollection
        Inherits List(Of ShapeField)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ShapeField
            Get
                Return Find(Function(f) String.Equals(f.FieldName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Function CreateField(ByVal name As String, ByVal type As ShapeFiles.eFieldType, ByVal size As Integer, ByVal decimals As Object) As ShapeField
            Return New ShapeField With {.FieldName = name}
        End Function
    End Class
End Namespace
