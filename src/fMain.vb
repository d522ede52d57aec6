Imports System.IO
Imports System.Drawing.Imaging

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
