' Handles this form's own Disposed event with a handler that runs no statements.
Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    Private Sub fMainGUI_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
    End Sub
End Class
