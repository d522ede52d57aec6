Imports System.IO
Imports System.IO.Ports
Imports System.Drawing.Imaging
Imports AForge.Video.DirectShow

Public Class fMain
    ''' <summary>
    ''' The manual the forms and the map work for: QUARETRA9B, QUARETRA9D, QUARETRA9E, QUARETRA19,
    ''' QUARETRA12 or TMHBP (block paving). labQUARETRAType always shows the same value.
    ''' </summary>
    Public QUARETRA9or12 As String = "None"
    ''' <summary>
    ''' The area the map offers its districts for.
    ''' </summary>
    Public LabelAreaText As String = "ALL"
    Public bUseGPS As Boolean = False
    Public bUseCamera As Boolean = False
    Public bbDebug As Boolean = False
    Public jpgEncoder As ImageCodecInfo
    Public myEncoderParameters As EncoderParameters
    Public fQUARETRA9B_Loaded As Boolean = False
    Public fQUARETRA9D_Loaded As Boolean = False
    Public fQUARETRA9E_Loaded As Boolean = False
    Public fMainGUI_Loaded As Boolean = False
    Dim GPSPort As SerialPort
    ''' <summary>
    ''' What the GPS sent after its last complete line; Timer1 adds to it and reads whole lines.
    ''' </summary>
    Dim sGPSBuffer As String = ""

    Private Sub fMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tDataDirectoryData.Text = Application.StartupPath & "\data\" & Format(Now, "yyyy-MM-dd")
        If Not Directory.Exists(tDataDirectoryData.Text) Then MkDir(tDataDirectoryData.Text)
        For Each sItem As String In File.ReadAllLines(Path.Combine(Application.StartupPath, "Inventory.txt"))
            If Trim(sItem) <> "" Then cInventory.Items.Add(Trim(sItem))
        Next
        If cInventory.Items.Count > 0 Then cInventory.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Sets the manual for the map and the forms, then shows the form's default instance.
    ''' </summary>
    Private Sub OpenManual(ByVal sType As String, ByVal f As Form)
        QUARETRA9or12 = sType
        labQUARETRAType.Text = sType
        f.Show()
        f.BringToFront()
    End Sub

    Private Sub but9B_Click(sender As Object, e As EventArgs) Handles but9B.Click
        OpenManual("QUARETRA9B", fQUARETRA9B)
    End Sub

    Private Sub but9D_Click(sender As Object, e As EventArgs) Handles but9D.Click
        OpenManual("QUARETRA9D", fQUARETRA9D)
    End Sub

    Private Sub but9E_Click(sender As Object, e As EventArgs) Handles but9E.Click
        OpenManual("QUARETRA9E", fQUARETRA9E)
    End Sub

    Private Sub but19_Click(sender As Object, e As EventArgs) Handles but19.Click
        OpenManual("QUARETRA19", fQUARETRA19)
    End Sub

    Private Sub but12_Click(sender As Object, e As EventArgs) Handles but12.Click
        OpenManual("QUARETRA12", fQUARETRA12)
    End Sub

    Private Sub butBlock_Click(sender As Object, e As EventArgs) Handles butBlock.Click
        OpenManual("TMHBP", fBlock)
    End Sub

    Private Sub but8_Click(sender As Object, e As EventArgs) Handles but8.Click
        OpenManual("QUARETRA8", fQUARETRA8)
    End Sub

    Private Sub butSummary_Click(sender As Object, e As EventArgs) Handles butSummary.Click
        fSummary.Show()
    End Sub

    Private Sub butSummary9_Click(sender As Object, e As EventArgs) Handles butSummary9.Click
        fSummaryQUARETRA9.Show()
    End Sub

    ''' <summary>
    ''' Opens the port typed in tGPSPort (e.g. COM3, or /dev/ttyUSB0 on Linux); Timer1 then reads it on
    ''' this thread, since Mono raises no DataReceived.
    ''' </summary>
    Private Sub butGPS_Click(sender As Object, e As EventArgs) Handles butGPS.Click
        If GPSPort IsNot Nothing Then GPSPort.Close()
        Try
            GPSPort = New SerialPort(Trim(tGPSPort.Text), 4800)
            GPSPort.Open()
        Catch ex As Exception
            GPSPort = Nothing
            bUseGPS = False
            MsgBox("GPS Port " & tGPSPort.Text & " could not be opened: " & ex.Message)
            Exit Sub
        End Try
        sGPSBuffer = ""
        bUseGPS = True
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If GPSPort Is Nothing Then Exit Sub
        Try
            sGPSBuffer = sGPSBuffer & GPSPort.ReadExisting()
        Catch ex As IOException
            ' The receiver went away (cable pulled): close the port and show No Fix as for fix quality 0.
            GPSPort.Close()
            GPSPort = Nothing
            lgpsfix.Text = "No Fix"
            lgpsfix.BackColor = Color.Red
            Exit Sub
        End Try
        Dim n As Integer = InStrRev(sGPSBuffer, vbLf)
        If n = 0 Then Exit Sub
        For Each sLine As String In Split(Mid(sGPSBuffer, 1, n - 1), vbLf)
            ReadGGA(Trim(Replace(sLine, vbCr, "")))
        Next
        sGPSBuffer = Mid(sGPSBuffer, n + 1)
    End Sub

    ''' <summary>
    ''' Fills the GPS labels from a $GPGGA/$GNGGA sentence; other lines are passed over. Example:
    ''' "$GPGGA,123519.00,2354.0000,S,02927.0000,E,1,08,0.9,1250.0,M,25.0,M,,*4A" gives llat -23.9000000,
    ''' llon 29.4500000, lelev 1250.0, ltyd 123519.00 and a green "Fix". With fix quality 0 only
    ''' lgpsfix changes to a red "No Fix": the last good position stays for the forms.
    ''' </summary>
    Private Sub ReadGGA(ByVal sLine As String)
        Dim f() As String = Split(sLine, ",")
        If f.Length < 10 Then Exit Sub
        If f(0) <> "$GPGGA" And f(0) <> "$GNGGA" Then Exit Sub
        If Val(f(6)) = 0 Or f(2) = "" Or f(4) = "" Then
            lgpsfix.Text = "No Fix"
            lgpsfix.BackColor = Color.Red
            Exit Sub
        End If
        ' ddmm.mmmm and dddmm.mmmm: whole degrees, then minutes.
        Dim dLat As Double = Int(Val(f(2)) / 100) + (Val(f(2)) - Int(Val(f(2)) / 100) * 100) / 60
        Dim dLon As Double = Int(Val(f(4)) / 100) + (Val(f(4)) - Int(Val(f(4)) / 100) * 100) / 60
        If f(3) = "S" Then dLat = -dLat
        If f(5) = "W" Then dLon = -dLon
        llat.Text = dLat.ToString("0.0000000", Globalization.CultureInfo.InvariantCulture)
        llon.Text = dLon.ToString("0.0000000", Globalization.CultureInfo.InvariantCulture)
        lelev.Text = Val(f(9)).ToString("0.0", Globalization.CultureInfo.InvariantCulture)
        ltyd.Text = f(1)
        lgpsfix.Text = "Fix"
        lgpsfix.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' Starts the first video input device in VideoSourcePlayer1 and the JPEG settings TakePhoto
    ''' saves with. Survey forms copy bUseCamera when they are created, so this comes first.
    ''' </summary>
    Private Sub cbCamera_CheckedChanged(sender As Object, e As EventArgs) Handles cbCamera.CheckedChanged
        If Not cbCamera.Checked Then
            VideoSourcePlayer1.Stop()
            bUseCamera = False
            Exit Sub
        End If
        Dim videoDevices As New FilterInfoCollection(FilterCategory.VideoInputDevice)
        If videoDevices.Count = 0 Then
            MsgBox("No camera found")
            cbCamera.Checked = False
            Exit Sub
        End If
        VideoSourcePlayer1.VideoSource = New VideoCaptureDevice(videoDevices(0).MonikerString)
        VideoSourcePlayer1.Start()
        jpgEncoder = ImageCodecInfo.GetImageEncoders().First(Function(c) c.FormatID = ImageFormat.Jpeg.Guid)
        myEncoderParameters = New EncoderParameters(1)
        myEncoderParameters.Param(0) = New EncoderParameter(Encoder.Quality, 90L)
        bUseCamera = True
    End Sub

    Private Sub cbDebug_CheckedChanged(sender As Object, e As EventArgs) Handles cbDebug.CheckedChanged
        bbDebug = cbDebug.Checked
    End Sub

    ''' <summary>
    ''' Arguments are untyped, so each is converted to Double when multiplied, and a non-numeric
    ''' string throws. The distance in metres is rounded to a whole Long on return. For example,
    ''' identical points give dLat = dLon = 0, so rc = 0 and the result is 0.
    ''' </summary>
    Public Function getdWGS84(Lat, olat, Lon, olon) As Long
        'WGS84 calculation

        ' Umrechnung in Radiant
        Dim pi As Double = 3.14159
        ' Degrees become radians here, and all four angles use the same pi value.
        Dim lat1 As Double = Lat * (pi / 180)
        Dim lat2 As Double = olat * (pi / 180)
        Dim lon1 As Double = Lon * (pi / 180)
        Dim lon2 As Double = olon * (pi / 180)

        ' Hilfsgrößen
        Dim dLat As Double = (lat1 - lat2) / 2
        ' The differences are halved because the terms below take the squared sine of the
        ' half-angle.
        Dim dLon As Double = (lon1 - lon2) / 2
        ' Squaring, and multiplying the two cosines in rc, make the result the same whichever
        ' point is passed first.
        Dim H1 As Double = Math.Pow(Math.Sin(dLat), 2)
        Dim H2 As Double = Math.Pow(Math.Sin(dLon), 2)

        ' rc (Hilfsgröße)
        Dim rc As Double = Math.Pow((H1 + Math.Cos(lat1) * Math.Cos(lat2) * H2), 0.5)

        ' (rGrund entspricht dem Hilfswert beta, navigationsgeographisch; vertikal beobachteter Winkel)
        Dim rGrund As Double = 2 * Math.Atan(rc / Math.Pow((1 - Math.Sqrt(rc)), 0.5))

        ' Entfernung zwischen P1 und P2 in m (Erdradius = 6.356,752 km)
        Return (rGrund * 6356.752 * 1000)
    End Function
End Class
