Imports System.Drawing.Imaging

''' <summary>
''' fMain's jobs as a user meets them: a manual button, the GPS port, the debug switch, the camera.
''' </summary>
Public Class MainTests
    ''' <summary>Writes one NMEA sentence (body without $ and checksum) as a receiver does.</summary>
    Private Shared Sub Send(ByVal w As Stream, ByVal body As String)
        ' Computes the NMEA checksum, which is the XOR of every character of body, the text
        ' between $ and *. For body "AB" it is 0x41 Xor 0x42 = 0x03, so the line sent is "$AB*03"
        ' followed by CR LF.
        Dim cs As Integer = 0
        For Each c As Char In body
            cs = cs Xor AscW(c)
        Next
        ' X2 gives two upper-case hex digits and keeps the leading zero. ASCII is enough because
        ' every body in this file is plain ASCII.
        Dim b() As Byte = Text.Encoding.ASCII.GetBytes("$" & body & "*" & cs.ToString("X2") & vbCrLf)
        w.Write(b, 0, b.Length)
        w.Flush()
    End Sub

    ''' <summary>
    ''' A new fQUARETRA12 from the QUARETRA 12 button (it copies bUseCamera when created), once its
    ''' Timer2 has run the clean-up that follows Load, as a user waits for the form.
    ''' </summary>
    Private Shared Function OpenNewQ12(ByVal f As LansaZo.fMain) As LansaZo.fQUARETRA12
        ' Setting the My.Forms default instance to Nothing disposes the old form, so the access
        ' after the click yields a new one rather than a form left over from an earlier test.
        LansaZo.My.MyProject.Forms.fQUARETRA12 = Nothing
        f.but12.PerformClick()
        Dim q12 = LansaZo.My.MyProject.Forms.fQUARETRA12
        Ui.Pump(Function() Not q12.Timer2.Enabled)
        Return q12
    End Function

    <Fact>
    Public Sub ManualButtonSetsTheManualAndShowsTheDefaultInstance()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.but12.PerformClick()
                   Dim q12 = LansaZo.My.MyProject.Forms.fQUARETRA12
                   Assert.True(q12.Visible)
                   Assert.Equal("QUARETRA12", f.QUARETRA9or12)
                   Assert.Equal("QUARETRA12", f.labQUARETRAType.Text)
                   q12.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub GpsPortThatCannotBeOpenedGivesAMessageAndNoGps()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.bUseGPS = False
                   ' The device path does not exist, so opening the port must fail, and the
                   ' message is expected to quote the path.
                   f.tGPSPort.Text = "/dev/lansazo-no-such-port"
                   Dim msg = Ui.CloseNextMessageBox()
                   f.butGPS.PerformClick()
                   Assert.Contains("/dev/lansazo-no-such-port could not be opened", msg())
                   Assert.False(f.bUseGPS)
               End Sub)
    End Sub

    ''' <summary>
    ''' Runs body on the UI thread with fMain connected by CONNECT GPS to a socat pseudo-terminal
    ''' that stands for the receiver's serial line, and a writer on its other end. SerialPort can
    ''' open it only with stubs/gps/ptyshim.so preloaded, as tests/run.sh does.
    ''' </summary>
    Private Shared Sub WithGpsPort(ByVal body As Action(Of LansaZo.fMain, Stream, Diagnostics.Process))
        ' If(..., "") turns an unset LD_PRELOAD into an empty string, so the test fails on a
        ' readable assertion instead of passing Nothing to Contains.
        Assert.Contains("ptyshim", If(Environment.GetEnvironmentVariable("LD_PRELOAD"), ""))
        Dim dir As String = Path.Combine(Path.GetTempPath(), "lansazo-gps-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim a As String = Path.Combine(dir, "A"), b As String = Path.Combine(dir, "B")
        ' socat joins two pseudo-terminals and links them at A and B. raw and echo=0 pass bytes
        ' through unchanged and send nothing back to the writer. UseShellExecute False starts
        ' socat directly.
        Dim socat As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("socat", "pty,raw,echo=0,link=" & a & " pty,raw,echo=0,link=" & b) With {.UseShellExecute = False})
        Try
            Dim t0 As Date = Now
            ' Polls every 50 ms for both links and gives up after 5 seconds. The non-short-circuit
            ' And tests both files on each pass. On a timeout the loop simply ends, and opening
            ' the port below then fails.
            Do Until (File.Exists(a) And File.Exists(b)) OrElse (Now - t0).TotalSeconds > 5
                Threading.Thread.Sleep(50)
            Loop
            Ui.Run(Sub()
                       Dim f = Ui.Main()
                       f.tGPSPort.Text = a
                       f.butGPS.PerformClick()
                       Assert.True(f.bUseGPS)
                       Using w As New FileStream(b, FileMode.Open, FileAccess.Write)
                           body(f, w, socat)
                       End Using
                   End Sub)
        Finally
            ' Runs even when body failed. It stops fMain's Timer1 and clears bUseGPS so later
            ' tests start without a live GPS.
            Ui.Run(Sub()
                       Ui.Main().Timer1.Stop()
                       Ui.Main().bUseGPS = False
                   End Sub)
            ' HasExited is checked first because the pulled-cable test has already killed socat.
            ' WaitForExit ensures the links are gone before the folder is deleted recursively.
            If Not socat.HasExited Then socat.Kill()
            socat.WaitForExit()
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub GpsFillsTheSignedPositionAndKeepsItWithoutFix()
        WithGpsPort(Sub(f, w, socat)
                        ' Worked numbers: 2354.0000,S is 23 + 54/60 = 23.9 degrees, made negative
                        ' for south. 02927.0000,E is 29 + 27/60 = 29.45. Fix quality 1 must show
                        ' "Fix" on green, with seven decimals for lat and lon.
                        Send(w, "GPGGA,123519.00,2354.0000,S,02927.0000,E,1,08,0.9,1250.0,M,25.0,M,,")
                        Ui.Pump(Function() f.ltyd.Text = "123519.00")
                        Assert.Equal({"-23.9000000", "29.4500000", "1250.0", "123519.00", "Fix"}, {f.llat.Text, f.llon.Text, f.lelev.Text, f.ltyd.Text, f.lgpsfix.Text})
                        Assert.Equal(Color.Green, f.lgpsfix.BackColor)
                        ' A GN talker with quality 2 must also count. 5130.0000,N is 51.5, and
                        ' 00007.6500,W is -(7.65/60) = -0.1275. The elevation of 35.25 m is shown
                        ' to one decimal as 35.3.
                        Send(w, "GNGGA,123520.00,5130.0000,N,00007.6500,W,2,08,0.9,35.25,M,47.0,M,,")
                        Ui.Pump(Function() f.ltyd.Text = "123520.00")
                        Assert.Equal({"51.5000000", "-0.1275000", "35.3"}, {f.llat.Text, f.llon.Text, f.lelev.Text})
                        ' Quality 0 with empty fields. The wait is on the fix label because the
                        ' time 123521.00 is expected not to appear, and all earlier values, the
                        ' time included, must stay.
                        Send(w, "GPGGA,123521.00,,,,,0,00,99.9,,M,,M,,")
                        Ui.Pump(Function() f.lgpsfix.Text = "No Fix")
                        Assert.Equal(Color.Red, f.lgpsfix.BackColor)
                        Assert.Equal({"51.5000000", "-0.1275000", "35.3", "123520.00"}, {f.llat.Text, f.llon.Text, f.lelev.Text, f.ltyd.Text})
                    End Sub)
    End Sub

    ''' <summary>
    ''' A pulled receiver cable: the socat end goes away while fMain reads the port.
    ''' </summary>
    <Fact>
    Public Sub GpsPortThatGoesAwayLeavesFMainOpenWithNoFix()
        WithGpsPort(Sub(f, w, socat)
                        Send(w, "GPGGA,123518.00,2354.0000,S,02927.0000,E,1,08,0.9,1250.0,M,25.0,M,,")
                        Ui.Pump(Function() f.ltyd.Text = "123518.00")
                        Assert.Equal("Fix", f.lgpsfix.Text)
                        ' Killing socat takes away the other end of the pseudo-terminal under
                        ' fMain's open port. WaitForExit makes sure this has happened before the
                        ' check for No Fix.
                        socat.Kill()
                        socat.WaitForExit()
                        Ui.Pump(Function() f.lgpsfix.Text = "No Fix")
                        Ui.Pump(Function() False, 1000)
                        ' fMain must still be in Application.OpenForms, so the read failure did
                        ' not close it. No Fix on red must still hold after the extra second.
                        Assert.Contains(f, Application.OpenForms.Cast(Of Form)())
                        Assert.Equal("No Fix", f.lgpsfix.Text)
                        Assert.Equal(Color.Red, f.lgpsfix.BackColor)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DebugSwitchRunsASurveyFormsDistanceWithoutGps()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.bUseGPS = False
                   ' Now.Ticks makes the link name unique to this run, and so also the inventory
                   ' file deleted in Finally.
                   Dim link As String = "DBG" & Now.Ticks
                   f.cbDebug.Checked = True
                   Try
                       Dim q12 = OpenNewQ12(f)
                       q12.tLink.Text = link
                       q12.buttonsurveystarted.PerformClick()
                       ' Val reads only the leading number of the label. A positive total distance
                       ' shows that the survey ran on cbDebug without a GPS.
                       Ui.Pump(Function() Val(q12.ltotalafstand.Text) > 0)
                       Assert.True(Val(q12.ltotalafstand.Text) > 0, q12.ltotalafstand.Text)
                   Finally
                       ' cbDebug is cleared in Finally so a failure cannot leave debug on. The
                       ' inventory file, named from link, mode and _INVENTORY, is then removed
                       ' with Kill.
                       f.cbDebug.Checked = False
                       LansaZo.My.MyProject.Forms.fQUARETRA12 = Nothing
                       Kill(f.tDataDirectoryData.Text & "\" & link & "#QUARETRA12#_INVENTORY.txt")
                   End Try
                   Assert.False(f.bbDebug)
               End Sub)
    End Sub

    <Fact>
    Public Sub CameraOnLetsASurveyFormSaveAPhoto()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim link As String = "CAM" & Now.Ticks
                   Dim folder As String = f.tDataDirectoryData.Text & "\Video\Front\" & link
                   f.cbCamera.Checked = True
                   Try
                       Assert.True(f.bUseCamera)
                       ' The condition is that a first camera frame is available. Each frame
                       ' fetched while checking is disposed by Using.
                       Ui.Pump(Function()
                                Using frame = f.VideoSourcePlayer1.GetCurrentVideoFrame()
                                    Return frame IsNot Nothing
                                End Using
                            End Function)
                       Dim q12 = OpenNewQ12(f)
                       q12.tLink.Text = link
                       q12.ButPhoto.PerformClick()
                       Dim photo As String = folder & "\" & link & "_0000.000.jpg"
                       Assert.True(File.Exists(photo), photo)
                       ' The bytes are read into a MemoryStream first so the file is not held
                       ' open. This lets Finally delete the folder, which Image.FromFile would
                       ' keep locked.
                       Using img = Image.FromStream(New MemoryStream(File.ReadAllBytes(photo)))
                           Assert.Equal(ImageFormat.Jpeg.Guid, img.RawFormat.Guid)
                       End Using
                   Finally
                       f.cbCamera.Checked = False
                       LansaZo.My.MyProject.Forms.fQUARETRA12 = Nothing
                       If Directory.Exists(folder) Then Directory.Delete(folder, True)
                   End Try
                   Assert.False(f.bUseCamera)
                   Assert.False(f.VideoSourcePlayer1.IsRunning)
               End Sub)
    End Sub
End Class
