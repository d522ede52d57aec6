' Stand-in for the AForge.NET camera library (AForge.Controls.VideoSourcePlayer), which is a
' Windows DirectShow library and not to be had here. Only the members LansaZo calls: fMain starts
' a video source in the player, the survey forms' TakePhoto grab its current frame.
Namespace AForge.Controls
    Public Class VideoSourcePlayer
        Inherits Control

        Private WithEvents oSource As AForge.Video.IVideoSource
        Private oFrame As Bitmap
        Private ReadOnly oLock As New Object()

        Public Property VideoSource As AForge.Video.IVideoSource
            Get
                Return oSource
            End Get
            Set(value As AForge.Video.IVideoSource)
                [Stop]()
                oSource = value
            End Set
        End Property

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return oSource IsNot Nothing AndAlso oSource.IsRunning
            End Get
        End Property

        Public Sub Start()
            If oSource IsNot Nothing Then oSource.Start()
        End Sub

        Public Sub [Stop]()
            If oSource IsNot Nothing Then oSource.Stop()
        End Sub

        ''' <summary>A copy of the last frame the source delivered; Nothing before the first.</summary>
        Public Function GetCurrentVideoFrame() As Bitmap
            SyncLock oLock
                If oFrame Is Nothing Then Return Nothing
                Return CType(oFrame.Clone(), Bitmap)
            End SyncLock
        End Function

        Private Sub oSource_NewFrame(sender As Object, e As AForge.Video.NewFrameEventArgs) Handles oSource.NewFrame
            SyncLock oLock
                If oFrame IsNot Nothing Then oFrame.Dispose()
                oFrame = CType(e.Frame.Clone(), Bitmap)
            End SyncLock
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Invalidate))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            SyncLock oLock
                If oFrame Is Nothing Then
                    e.Graphics.Clear(Color.Black)
                Else
                    e.Graphics.DrawImage(oFrame, ClientRectangle)
                End If
            End SyncLock
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
