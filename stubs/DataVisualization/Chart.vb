' Stand-in for System.Windows.Forms.DataVisualization (the chart control). Mono's own copy of that
' assembly is empty (Chart.BeginInit throws NotImplementedException), and a chart is a renderer, so
' this plain stand-in holds only what fQUARETRA8's designer uses: a Chart control with its chart
' areas, legends and series. It draws nothing.
Namespace System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Enabled As Boolean = True
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
    End Class
End Namespace
