''' <summary>
''' Lists what checksave found missing. The caller fills ListBox1 and sets its own oSaveStatus to 1
''' before ShowDialog; the choice made here sets that form's oSaveStatus: 0 back to the form
''' without saving, 2 save as PART, 3 save as CONSTR.
''' </summary>
Public Class fErrorNotComplete

    Private Sub SetSaveStatus(ByVal nStatus As Integer)
        Select Case fMain.QUARETRA9or12
            Case "QUARETRA9B" : fQUARETRA9B.oSaveStatus = nStatus
            Case "QUARETRA9D" : fQUARETRA9D.oSaveStatus = nStatus
            Case "QUARETRA9E" : fQUARETRA9E.oSaveStatus = nStatus
            Case "QUARETRA12" : fQUARETRA12.oSaveStatus = nStatus
            Case "TMHBP" : fBlock.oSaveStatus = nStatus
        End Select
    End Sub

    Private Sub butBack_Click(sender As Object, e As EventArgs) Handles butBack.Click
        SetSaveStatus(0)
    End Sub

    Private Sub butPart_Click(sender As Object, e As EventArgs) Handles butPart.Click
        SetSaveStatus(2)
    End Sub

    Private Sub butConstr_Click(sender As Object, e As EventArgs) Handles butConstr.Click
        SetSaveStatus(3)
    End Sub
End Class
