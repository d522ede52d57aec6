' Stand-in for the AForge.NET camera library (AForge.Controls.VideoSourcePlayer), which is a
' Windows DirectShow library and not to be had here. Only the members LansaZo calls.
' SKELETON: to be completed by the fMain/camera work.
Namespace AForge.Controls
    Public Class VideoSourcePlayer
        Inherits Control

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return False
            End Get
        End Property

        Public Function GetCurrentVideoFrame() As Bitmap
            Return Nothing
        End Function
    End Class
End Namespace
