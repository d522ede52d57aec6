''' <summary>
''' Each form named in FormNames is looked up by name in the LansaZo assembly, created through
''' Activator.CreateInstance after Ui.Main, and then disposed. xUnit runs the theory once for each
''' name.
''' </summary>
Public Class FormsTests
    Public Shared ReadOnly Property FormNames As IEnumerable(Of Object())
        Get
            Return {"fQUARETRA9B", "fQUARETRA9D", "fQUARETRA9E", "fQUARETRA19", "fQUARETRA12", "fQUARETRA8", "fBlock", "fMainGUI", "fPrint", "fSummary", "fSummaryQUARETRA9", "fErrorNotComplete"}.Select(Function(n) New Object() {n})
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(FormNames))>
    Public Sub EachFormCanBeCreatedFromTheOutputFolder(ByVal name As String)
        Ui.Run(Sub()
                   Ui.Main()
                   Dim f = CType(Activator.CreateInstance(GetType(LansaZo.fMain).Assembly.GetType("LansaZo." & name)), Form)
                   f.Dispose()
               End Sub)
    End Sub
End Class
