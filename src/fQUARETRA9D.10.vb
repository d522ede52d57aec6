Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    ' PLACEHOLDER bodies so the build links; the 9D work fills them.
    Function sansSpace(ByVal s As String) As String
        Return s
    End Function

    Sub TakePhoto()
    End Sub

    Sub StartValues()
    End Sub

    Public Sub ReadInitialValuesFromFile(ByVal infilename As String)
    End Sub

    Sub GetExistingData()
    End Sub

    Public Sub GetPreviousEndDistance()
    End Sub
End Class
