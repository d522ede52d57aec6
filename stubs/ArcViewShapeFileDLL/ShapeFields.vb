' Stand-in for the ArcView shapefile library's (ArcViewShapeFileDLL) attribute fields: ShapeField is
' one .dbf field of the current record, ShapeFieldCollection the 1-based list of them. Only the
' members fMainGUI calls are here.
Namespace ArcViewShapeFileDLL
    ''' <summary>One .dbf field. Value is the current record's; setting it writes it to the .dbf.</summary>
    Public Class ShapeField
        Private ReadOnly owner As ShapeFiles
        Friend ReadOnly Index As Integer
        Friend Size As Integer
        Friend CurrentValue As Object

        Friend Sub New(ByVal shp As ShapeFiles, ByVal name As String, ByVal i As Integer)
            owner = shp
            FieldName = name
            Index = i
        End Sub

        Public ReadOnly Property FieldName As String

        Public Property Value As Object
            Get
                Return CurrentValue
            End Get
            Set(ByVal v As Object)
                CurrentValue = v
                owner.SetValue(Index, v)
            End Set
        End Property
    End Class

    ''' <summary>The fields in .dbf order, 1-based, or found by name (case ignored).</summary>
    Public Class ShapeFieldCollection
        Private ReadOnly owner As ShapeFiles
        Friend ReadOnly Items As New List(Of ShapeField)
        Friend ReadOnly NewFields As New List(Of ShapeField)

        Friend Sub New(ByVal shp As ShapeFiles)
            owner = shp
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As ShapeField
            Get
                Return Items(index - 1)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As ShapeField
            Get
                Return Items.Find(Function(f) String.Equals(f.FieldName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        ''' <summary>Empties the values shown for the current record; the field definitions stay.</summary>
        Public Sub Clear()
            For Each f As ShapeField In Items
                f.CurrentValue = Nothing
            Next
        End Sub

        ''' <summary>
        ''' Adds a character field of the given width to the list; ShapeFiles.AppendFieldDefs then
        ''' writes it to the .dbf.
        ''' </summary>
        Public Function CreateField(ByVal name As String, ByVal type As ShapeFiles.eFieldType, ByVal size As Integer, ByVal decimals As Object) As ShapeField
            Dim f As New ShapeField(owner, name, Items.Count) With {.Size = size}
            Items.Add(f)
            NewFields.Add(f)
            Return f
        End Function

        Friend Sub Add(ByVal f As ShapeField)
            Items.Add(f)
        End Sub

        Friend Sub Reset()
            Items.Clear()
            NewFields.Clear()
        End Sub
    End Class
End Namespace
