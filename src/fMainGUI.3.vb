Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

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

    Private Sub fMainGUI_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
    End Sub
End Class
