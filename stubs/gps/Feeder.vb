' Stand-in for a GPS receiver: writes the NMEA $GPGGA sentences a receiver sends, for a straight
' track it computes from a start point, a speed and a heading, to a serial line (the far end of a
' socat pseudo-terminal pair; fMain opens the near end).
' Usage: mono GpsFeeder.exe PORT LAT LON SPEED HEADING [ELEVATION] [HZ]
'   LAT/LON signed decimal degrees (south, west negative), SPEED m/s, HEADING degrees from north,
'   ELEVATION metres (default 1250), HZ sentences a second (default 1).
Imports System.Globalization
Imports System.IO

Module Feeder
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Function Main(ByVal args() As String) As Integer
        If args.Length < 5 Then
            Console.Error.WriteLine("usage: GpsFeeder PORT LAT LON SPEED HEADING [ELEVATION] [HZ]")
            Return 2
        End If
        Dim lat As Double = Double.Parse(args(1), Inv)
        Dim lon As Double = Double.Parse(args(2), Inv)
        Dim speed As Double = Double.Parse(args(3), Inv)
        Dim heading As Double = Double.Parse(args(4), Inv) * Math.PI / 180
        Dim elev As Double = If(args.Length > 5, Double.Parse(args(5), Inv), 1250)
        Dim hz As Double = If(args.Length > 6, Double.Parse(args(6), Inv), 1)
        Const R As Double = 6378137
        Using port As New FileStream(args(0), FileMode.Open, FileAccess.Write)
            Do
                Dim sLine As String = GGA(Date.UtcNow, lat, lon, elev) & vbCrLf
                Dim b() As Byte = Text.Encoding.ASCII.GetBytes(sLine)
                port.Write(b, 0, b.Length)
                port.Flush()
                Console.Write(sLine)
                ' One step along the heading on a sphere.
                Dim d As Double = speed / hz
                lat += d * Math.Cos(heading) / R * 180 / Math.PI
                lon += d * Math.Sin(heading) / (R * Math.Cos(lat * Math.PI / 180)) * 180 / Math.PI
                Threading.Thread.Sleep(CInt(1000 / hz))
            Loop
        End Using
    End Function

    ''' <summary>
    ''' A fixed (quality 1, 8 satellites) GGA sentence with its checksum, e.g. for 12:35:19 UTC at
    ''' -23.9, 29.45, 1250 m: "$GPGGA,123519.00,2354.0000,S,02927.0000,E,1,08,0.9,1250.0,M,0.0,M,,*75".
    ''' </summary>
    Function GGA(ByVal t As Date, ByVal lat As Double, ByVal lon As Double, ByVal elev As Double) As String
        Dim s As String = "GPGGA," & t.ToString("HHmmss.ff", Inv) & "," &
            DegMin(Math.Abs(lat), 2) & "," & If(lat < 0, "S", "N") & "," &
            DegMin(Math.Abs(lon), 3) & "," & If(lon < 0, "W", "E") & "," &
            "1,08,0.9," & elev.ToString("0.0", Inv) & ",M,0.0,M,,"
        Dim cs As Integer = 0
        For Each c As Char In s
            cs = cs Xor AscW(c)
        Next
        Return "$" & s & "*" & cs.ToString("X2")
    End Function

    ''' <summary>Degrees as NMEA ddmm.mmmm (or dddmm.mmmm): 23.9 with 2 digits gives "2354.0000".</summary>
    Function DegMin(ByVal a As Double, ByVal nDeg As Integer) As String
        Dim d As Integer = CInt(Math.Floor(a))
        Dim m As Double = Math.Round((a - d) * 60, 4)
        If m >= 60 Then
            d += 1
            m -= 60
        End If
        Return d.ToString(New String("0"c, nDeg), Inv) & m.ToString("00.0000", Inv)
    End Function
End Module
