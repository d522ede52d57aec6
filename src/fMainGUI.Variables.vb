Imports System.Drawing.Drawing2D

Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

#Region "VARIABLES"


#End Region

End Class
