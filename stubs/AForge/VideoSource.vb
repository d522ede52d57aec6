' Stand-in for AForge.Video (the video source interface and its frame event) and
' AForge.Video.DirectShow (the list of capture devices and the capture device), which reach a
' camera through DirectShow on Windows. Here the one "device" draws its frames: a moving bar and a
' bar as long as the seconds of the time, about ten frames a second, so photos are real images. It
' draws no text: font drawing on this thread beside the forms' own crashed Mono's runtime.
Namespace AForge.Video
    Public Class NewFrameEventArgs
        Inherits EventArgs

        Public ReadOnly Frame As Bitmap

        Public Sub New(ByVal frame As Bitmap)
            Me.Frame = frame
        End Sub
    End Class

    Public Delegate Sub NewFrameEventHandler(ByVal sender As Object, ByVal eventArgs As NewFrameEventArgs)

    Public Interface IVideoSource
        Event NewFrame As NewFrameEventHandler
        ReadOnly Property IsRunning As Boolean
        Sub Start()
        Sub [Stop]()
    End Interface
End Namespace

Namespace AForge.Video.DirectShow
    Public Class FilterCategory
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11D0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public ReadOnly Name As String
        Public ReadOnly MonikerString As String

        Public Sub New(ByVal name As String, ByVal monikerString As String)
            Me.Name = name
            Me.MonikerString = monikerString
        End Sub
    End Class

    ''' <summary>The devices of a category: one drawn camera for video input, none otherwise.</summary>
    Public Class FilterInfoCollection
        Inherits List(Of FilterInfo)

        Public Sub New(ByVal category As Guid)
            If category = FilterCategory.VideoInputDevice Then Add(New FilterInfo("LansaZo drawn camera", "@device:lansazo:drawn"))
        End Sub
    End Class

    Public Class VideoCaptureDevice
        Implements AForge.Video.IVideoSource

        Public Event NewFrame As AForge.Video.NewFrameEventHandler Implements AForge.Video.IVideoSource.NewFrame
        Private oThread As Threading.Thread
        Private bStop As Boolean

        Public Sub New(ByVal deviceMoniker As String)
        End Sub

        Public ReadOnly Property IsRunning As Boolean Implements AForge.Video.IVideoSource.IsRunning
            Get
                Return oThread IsNot Nothing AndAlso oThread.IsAlive
            End Get
        End Property

        Public Sub Start() Implements AForge.Video.IVideoSource.Start
            If IsRunning Then Return
            bStop = False
            oThread = New Threading.Thread(AddressOf Run) With {.IsBackground = True}
            oThread.Start()
        End Sub

        Public Sub [Stop]() Implements AForge.Video.IVideoSource.Stop
            bStop = True
            If oThread IsNot Nothing Then oThread.Join()
        End Sub

        Private Sub Run()
            Dim n As Integer = 0
            Using orange As New SolidBrush(Color.Orange), yellow As New SolidBrush(Color.Yellow)
                Do Until bStop
                    Using bmp As New Bitmap(640, 480)
                        Using g As Graphics = Graphics.FromImage(bmp)
                            g.Clear(Color.FromArgb(40, 60, 90))
                            g.FillRectangle(orange, (n * 8) Mod 640, 300, 40, 120)
                            g.FillRectangle(yellow, 20, 120, 10 * Now.Second + 10, 40)
                        End Using
                        RaiseEvent NewFrame(Me, New AForge.Video.NewFrameEventArgs(bmp))
                    End Using
                    n += 1
                    Threading.Thread.Sleep(100)
                Loop
            End Using
        End Sub
    End Class
End Namespace
