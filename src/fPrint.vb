' Draws a two-page road visual assessment form from values held on fQUARETRA12 and saves both
' pages as one picture. On load it shows two front-video frames for the current link, then lets a
' one-shot timer trigger the first drawing once the form is on screen. ButRefresh_Click draws
' directly onto PicPrint for tab 0 or PicPrint2 for tab 1. Each rating row fills the shared
' blockArray with labels and then calls drawBlocks or drawBlocksX. ButPrint_Click draws each tab
' in turn, copies the on-screen pixels into a single bitmap, and writes it as JPEG and BMP files
' in a reports folder.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Public Class fPrint
    ''' <summary>
    ''' Labels for the boxes of the row being drawn, in box order. Every row overwrites slots 0 to
    ''' n-1 just before it calls drawBlocks, and slots above n-1 from earlier rows are ignored.
    ''' </summary>
    Public blockArray(16) As String
    Dim g As Graphics
    Dim g2 As Graphics
    ''' <summary>
    ''' Y coordinate of the bottom of the last rating row on page one, set by the tab 0 drawing.
    ''' ButPrint_Click uses it to size the captured area, so it stays 0 until page one has been
    ''' drawn once.
    ''' </summary>
    Dim ybot As Long

    Private Sub fPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting Top to 0 moves the form to the top of the screen, which leaves room for the tall
        ' drawing area.
        Me.Top = 0
        Me.Refresh()

        Dim slink, svid, sDir1, sDir2, pname1, pname2 As String
        ' The link text is used both as the folder name and as the stem of the file name. For link
        ' "R12" the first image is Video\Front\R12\R12_0000.000.jpg under the data directory.
        slink = fQUARETRA12.tLink.Text
        svid = Trim(slink)
        sDir1 = Trim(slink) & "_0000.000"
        sDir2 = Trim(slink) & "_0000.001"
        ' Paths are written with backslashes and then converted to the platform's directory
        ' separator.
        pname1 = Replace(fMain.tDataDirectoryData.Text & "\Video\Front\" & svid & "\" & sDir1 & ".jpg", "\", IO.Path.DirectorySeparatorChar)
        ' When the file is missing, the label still shows the expected path and the picture box is
        ' cleared, so a bad path is visible to the user.
        If IO.File.Exists(pname1) = True Then
            Label1.Text = pname1
            Pic001.Image = Image.FromFile(pname1)
        Else
            Label1.Text = pname1
            Pic001.Image = Nothing
        End If
        pname2 = Replace(fMain.tDataDirectoryData.Text & "\Video\Front\" & svid & "\" & sDir2 & ".jpg", "\", IO.Path.DirectorySeparatorChar)
        If IO.File.Exists(pname2) = True Then
            Label2.Text = pname2
            Pic002.Image = Image.FromFile(pname2)
        Else
            Label2.Text = pname2
            Pic002.Image = Nothing
        End If

        ' Drawing on a CreateGraphics surface is not kept, and the next repaint erases it. For
        ' that reason the first drawing is left to the timer tick, which runs after the form has
        ' been shown.
        Tab1.SelectTab(0)
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Redraws the form page of whichever tab is selected. Rows sit at y = ptr.Y + v*s with s = 16,
    ''' so v counts rows of 16 pixels. For example, v = 4.5 gives 4 + 72 = 76.
    ''' </summary>
    Private Sub ButRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRefresh.Click
        Dim sText As String
        Dim gstringsize As New SizeF
        Dim v, s As Single
        v = 0.0
        s = 16
        ' Fixed column x positions in pixels, evaluated as x1=10, x2=811, x4=68, x5=137, x6=207,
        ' x7=276, x9=410, x10=500 and x11=630.
        Dim x1 As Long = 3 + 7 '3 starring point
        Dim x2 As Long = 805 + 6
        Dim nlinksection As Integer
        Dim x3 As Long = 26 + 8
        Dim x4 As Long = 60 + 8
        Dim x5 As Long = 89 + 48
        Dim x6 As Long = 170 + 34 + 3
        Dim x7 As Long = 274 + 2
        Dim x8 As Long = 341 + 2
        Dim x9 As Long = 341 + 37 + 32
        Dim x10 As Long = 476 + 12 + 12
        Dim x11 As Long = 630


        ' Resizes the drawing box to 827 by 1149 pixels before drawing on it.
        PicPrint.Left = 5
        PicPrint.Width = 780 + 47
        PicPrint.Top = 5
        PicPrint.Height = 1040 + 50 + 50 + 9
        PicPrint.Refresh()

        Dim pt1 As New Point(2 + 2, 2 + 2)
        Dim pt2 As New Point(798 + 17 + 1, 1100 + 33 + 5)
        ' Horizontal centre of the page (413) and the top margin (4). Titles are centred on ptr.X.
        Dim ptr As New Point(392 + 11 + 10, 2 + 2)

        '*************************for printed sheet
        If Tab1.SelectedIndex = 0 Then
            ' This graphics object draws straight to the screen surface and is disposed at the end
            ' of the block. Nothing persists except the pixels currently shown.
            g = PicPrint.CreateGraphics()
            v = 1.0
            sText = "QUARETRA12: VISUAL ASSESSMENT FORM"
            gstringsize = g.MeasureString(sText, LFont16.Font)
            ' The title is centred by subtracting half of its measured width from 413. Its y
            ' position is 4 + 1*16/2 = 12.
            g.DrawString(sText, LFont16.Font, Brushes.Black, ptr.X - gstringsize.Width / 2, ptr.Y + v * s / 2)

            '**************SECTION GENERAL INFO
            v = 2.0
            sText = "ROAD SEGMENT INFORMATION"
            g.DrawLine(Pens.Black, x1, ptr.Y + v * s - 1, x2, ptr.Y + v * s - 1)
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawLine(Pens.Black, x1, ptr.Y + (v + 1) * s + 3, x2, ptr.Y + (v + 1) * s + 3)
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)

            v = 4.5 'ROAD NO
            sText = "ROAD No"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.troadno.Text, LFont12.Font, Brushes.Black, (x5), ptr.Y + v * s)

            v = 6 'ROAD Name
            sText = "Road Name"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tRoadName.Text, LFont12.Font, Brushes.Black, x5, ptr.Y + v * s)

            v = 7.5 'Village Name
            sText = "Village Name"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tVillageName.Text, LFont12.Font, Brushes.Black, x5, ptr.Y + v * s)

            v = 9 'Comments
            sText = "Comments"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tComments0.Text, LFont12.Font, Brushes.Black, x5, ptr.Y + v * s)

            v = 10.5 'Start km
            sText = "Start km"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tstartkm.Text, LFont12.Font, Brushes.Black, x5, ptr.Y + v * s)

            v = 12 'Start Description
            sText = "Start Description"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tstartdesc.Text, LFont12.Font, Brushes.Black, x5, ptr.Y + v * s)

            ' The right-hand columns reuse the same v values as the left column, so these labels
            ' share rows with Road No, End km and the others.
            v = 4.5 'Section
            sText = "Assessment Section"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x7, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tLink.Text, LFont12.Font, Brushes.Black, x9, ptr.Y + v * s)

            v = 10.5 'End km
            sText = "End km"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x7, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tendkm.Text, LFont12.Font, Brushes.Black, x9, ptr.Y + v * s)

            v = 12 'End Description
            sText = "End Description"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x7, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tenddesc.Text, LFont12.Font, Brushes.Black, x9, ptr.Y + v * s)


            v = 6 'Assessor
            sText = "Assessor"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x10, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tevaluator.Text, LFont12.Font, Brushes.Black, x11, ptr.Y + v * s)

            v = 7.5 'Date
            sText = "Date"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x10, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.ldate.Text, LFont12.Font, Brushes.Black, x11, ptr.Y + v * s)

            v = 9 'Road Type
            sText = "Road Type"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x10, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.ctype1.Text, LFont12.Font, Brushes.Black, x11, ptr.Y + v * s)

            v = 10.5 'Average Road Width
            sText = "Average Road Width"
            g.DrawString(sText, LFont12.Font, Brushes.Black, x10, ptr.Y + v * s)
            g.DrawString(fQUARETRA12.tRoadWidth.Text, LFont12.Font, Brushes.Black, x11, ptr.Y + v * s)

            v = 15 'ASSESSMENT
            sText = "ASSESSMENT"
            g.DrawLine(Pens.Black, x1, ptr.Y + v * s - 1, x2, ptr.Y + v * s - 1)
            g.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            g.DrawLine(Pens.Black, x1, ptr.Y + (v + 1) * s + 3, x2, ptr.Y + (v + 1) * s + 3)

            '**************SECTION LAB
            ' drawBlock code: 1. g---graphic object 2. pen---Pens.Black 3. x---x coordinate 4.y--- y coordinate 5. n --- totoal number of blocks
            '6. nm -- the existng block 7 bw---block width, 8 bh --- block height 
            Dim ns As String

            v = 18 'General Performance
            ns = fQUARETRA12.LabGP.Text 'sentences
            g.DrawString(ns, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            ' "/" marks a rating that was not given. General Performance is a 1 to 5 score, so
            ' after the range check both "/" and any out-of-range value become -2. That value is
            ' passed unchanged, and no box is crossed.
            If Trim(fQUARETRA12.GeneralPerformance1) = "/" Then
                nlinksection = -1
            Else
                ' Val reads the leading number of the string. For example "3" gives 3, which
                ' crosses box 3. Text with no number gives 0, which fails the 1 to 5 check here.
                nlinksection = Val(Trim(fQUARETRA12.GeneralPerformance1))
            End If
            If nlinksection < 1 Or nlinksection > 5 Then
                nlinksection = -2
            End If
            blockArray(0) = "1"
            blockArray(1) = "2"
            blockArray(2) = "3"
            blockArray(3) = "4"
            blockArray(4) = "5"
            drawBlocks(g, Pens.Black, x6, ptr.Y + v * s, 5, nlinksection, 50, s)

            v = 18 'Moisture
            ns = fQUARETRA12.LabM.Text 'sentences
            g.DrawString(ns, LFont12.Font, Brushes.Black, x10, ptr.Y + v * s)
            Dim ns1 As String
            ns1 = fQUARETRA12.Moisture
            ' Unlike General Performance, the remaining ratings are stored as 0-based indices, and
            ' nm + 1 converts them to drawBlocks' 1-based box number. "/" (-1) and out-of-range
            ' values both become -2, and -2 + 1 = -1, so no cross is drawn. An empty value makes
            ' Val return 0, which crosses the first box (WET).
            If Trim(fQUARETRA12.Moisture) = "/" Then
                nlinksection = -1
            Else
                nlinksection = Val(fQUARETRA12.Moisture)
            End If
            If nlinksection < 0 Or nlinksection > 1 Then
                nlinksection = -2
            End If
            blockArray(0) = "WET"
            blockArray(1) = "DRY"
            drawBlocks(g, Pens.Black, x11, ptr.Y + v * s, 2, nlinksection + 1, 50, s)

            v = 21 'Gravel Quantity
            ns = fQUARETRA12.LabGQuan.Text
            g.DrawString(ns, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            If Trim(fQUARETRA12.GravQuantity) = "/" Then
                nlinksection = -1
            Else
                ' For example, GravQuantity "2" gives nm 3, which crosses ISOLATED EXP. That box
                ' spans x6 + 2*100 = 407 to 507.
                nlinksection = Val(fQUARETRA12.GravQuantity)
            End If
            If nlinksection < 0 Or nlinksection > 4 Then
                nlinksection = -2
            End If
            blockArray(0) = "PLENTY"
            blockArray(1) = "SUFFICIENT"
            blockArray(2) = "ISOLATED EXP"
            blockArray(3) = "EXTENSIVE EXP"
            blockArray(4) = "NONE"
            drawBlocks(g, Pens.Black, x6, ptr.Y + v * s, 5, nlinksection + 1, 100, s)

            v = 24 'Gravel Quality
            ns = fQUARETRA12.LabGQual.Text
            g.DrawString(ns, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            If Trim(fQUARETRA12.GravQuality) = "/" Then
                nlinksection = -1
            Else
                nlinksection = Val(fQUARETRA12.GravQuality)
            End If
            If nlinksection < 0 Or nlinksection > 4 Then
                nlinksection = -2
            End If
            blockArray(0) = "VERY_GOOD"
            blockArray(1) = "GOOD"
            blockArray(2) = "AVERAGE"
            blockArray(3) = "POOR"
            blockArray(4) = "VERY_POOR"
            drawBlocks(g, Pens.Black, x6, ptr.Y + v * s, 5, nlinksection + 1, 100, s)

            v = 27 'Influence Factor
            ns = fQUARETRA12.LabGQualIF.Text
            ' This sub-row label is indented to x4 (68), setting it apart from the main rows that
            ' start at x1.
            g.DrawString(ns, LFont12.Font, Brushes.Black, x4, ptr.Y + v * s)
            If Trim(fQUARETRA12.Influencefactors) = "/" Then
                nlinksection = -1
            Else
                nlinksection = Val(fQUARETRA12.Influencefactors)
            End If
            If nlinksection < 0 Or nlinksection > 2 Then
                nlinksection = -2
            End If
            blockArray(0) = "CLAY"
            blockArray(1) = "SAND"
            blockArray(2) = "GRAVEL/STONES"
            drawBlocks(g, Pens.Black, x6, ptr.Y + v * s, 3, nlinksection + 1, 100, s)

            v = 30 'Road Profile

            ns = fQUARETRA12.LabRP.Text
            g.DrawString(ns, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            If Trim(fQUARETRA12.RoadProfile) = "/" Then
                nlinksection = -1
            Else
                nlinksection = Val(fQUARETRA12.RoadProfile)
            End If
            If nlinksection < 0 Or nlinksection > 4 Then
                nlinksection = -2
            End If
            blockArray(0) = "VERY_GOOD(4%)"
            blockArray(1) = "GOOD(2%)"
            blockArray(2) = "FLAT"
            blockArray(3) = "UNEVEN"
            blockArray(4) = "VERY_UNEVEN"
            drawBlocks(g, Pens.Black, x6, ptr.Y + v * s, 5, nlinksection + 1, 100, s)

            v = 33 'Road Drainage
            ns = fQUARETRA12.LabDR.Text
            g.DrawString(ns, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            If Trim(fQUARETRA12.Drainage) = "/" Then
                nlinksection = -1
            Else
                nlinksection = Val(fQUARETRA12.Drainage)
            End If
            If nlinksection < 0 Or nlinksection > 4 Then
                nlinksection = -2
            End If
            blockArray(0) = "WELL ABOVE GROUND"
            blockArray(1) = "SLIGHTLY ABOVE"
            blockArray(2) = "LEVEL WITH GROUND"
            blockArray(3) = "SLIGHTLY BELOW"
            blockArray(4) = "CANAL"
            ' This row uses 118-pixel boxes so the longer drainage labels fit.
            drawBlocks(g, Pens.Black, x6, ptr.Y + v * s, 5, nlinksection + 1, 118, s)
            ' Stores the bottom of the last row for ButPrint_Click: 4 + 34*16 = 548.
            ybot = ptr.Y + (v + 1) * s
            g.Dispose()
        End If  'end if

        '*******************************for additional printing sheet
        If Tab1.SelectedIndex = 1 Then
            ' Page two is drawn onto PicPrint2 with the same column positions and row spacing as
            ' page one.
            g2 = PicPrint2.CreateGraphics()
            v = 1
            sText = fQUARETRA12.LabRQ.Text
            g2.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            If Trim(fQUARETRA12.RidingQuality) = "/" Then
                nlinksection = -1
            Else
                nlinksection = Val(fQUARETRA12.RidingQuality)
            End If
            If nlinksection < 0 Or nlinksection > 4 Then
                nlinksection = -2
            End If
            blockArray(0) = "VERY GOOD(>100KMH)"
            blockArray(1) = "GOOD(100KMH)"
            blockArray(2) = "AVERAGE(80KMH)"
            blockArray(3) = "POOR(60KMH)"
            blockArray(4) = "VERY POOR(40KMH)"
            drawBlocks(g2, Pens.Black, x6, ptr.Y + v * s, 5, nlinksection + 1, 118, s)

            v = 4
            sText = fQUARETRA12.LabRQIF.Text
            g2.DrawString(sText, LFont12.Font, Brushes.Black, x4, ptr.Y + v * s)
            blockArray(0) = "CORRUGATION"
            blockArray(1) = "LOOSE MATERIAL"
            blockArray(2) = "STONINESS"
            blockArray(3) = "POTHOLES"
            blockArray(4) = "RUTS"
            blockArray(5) = "EROSION"
            ' Multi-choice rows first draw six empty boxes (nm = -1), then overlay one cross per
            ' selected flag.
            drawBlocks(g2, Pens.Black, x6, ptr.Y + v * s, 6, -1, 99, s)

            ' sRidingQualityIF holds one character per box. A "1" at position i crosses box i, so
            ' "101000" crosses CORRUGATION and STONINESS. When the string is shorter than i, Mid
            ' returns an empty string and that box stays blank.
            If Mid(fQUARETRA12.sRidingQualityIF, 1, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 1, 99, s)
            End If
            If Mid(fQUARETRA12.sRidingQualityIF, 2, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 2, 99, s)
            End If

            If Mid(fQUARETRA12.sRidingQualityIF, 3, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 3, 99, s)
            End If

            If Mid(fQUARETRA12.sRidingQualityIF, 4, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 4, 99, s)
            End If

            If Mid(fQUARETRA12.sRidingQualityIF, 5, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 5, 99, s)
            End If

            If Mid(fQUARETRA12.sRidingQualityIF, 6, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 6, 99, s)
            End If

            v = 7
            sText = fQUARETRA12.LabMA.Text
            g2.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            blockArray(0) = "LOCAL REPAIRS"
            blockArray(1) = "BLADING"
            blockArray(2) = "HEAVY BLADING"
            blockArray(3) = "REGRAVELLING"
            blockArray(4) = "RESHAPING"
            blockArray(5) = "DRAINS"
            drawBlocks(g2, Pens.Black, x6, ptr.Y + v * s, 6, -1, 99, s)

            ' Flags for the maintenance boxes follow the same one-character-per-box layout as the
            ' riding-quality factors.
            If Mid(fQUARETRA12.sMaintenanceAction, 1, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 1, 99, s)
            End If
            If Mid(fQUARETRA12.sMaintenanceAction, 2, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 2, 99, s)
            End If

            If Mid(fQUARETRA12.sMaintenanceAction, 3, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 3, 99, s)
            End If

            If Mid(fQUARETRA12.sMaintenanceAction, 4, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 4, 99, s)
            End If

            If Mid(fQUARETRA12.sMaintenanceAction, 5, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 5, 99, s)
            End If

            If Mid(fQUARETRA12.sMaintenanceAction, 6, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 6, 99, s)
            End If

            v = 10
            sText = fQUARETRA12.LabIP.Text
            g2.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            blockArray(0) = "POTHOLES"
            blockArray(1) = "SUBGRADE EXP."
            blockArray(2) = "TRANS. EROSION"
            blockArray(3) = "LONG. EROSION"
            blockArray(4) = "ROUGH AREA"
            blockArray(5) = "SLIPPERINESS"
            drawBlocks(g2, Pens.Black, x6, ptr.Y + v * s, 6, -1, 99, s)

            ' Isolated problem flags use the same layout, with positions 1 to 6 matching POTHOLES
            ' through SLIPPERINESS.
            If Mid(fQUARETRA12.sIsolatedProblems, 1, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 1, 99, s)
            End If

            If Mid(fQUARETRA12.sIsolatedProblems, 2, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 2, 99, s)
            End If

            If Mid(fQUARETRA12.sIsolatedProblems, 3, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 3, 99, s)
            End If

            If Mid(fQUARETRA12.sIsolatedProblems, 4, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 4, 99, s)
            End If

            If Mid(fQUARETRA12.sIsolatedProblems, 5, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 5, 99, s)
            End If

            If Mid(fQUARETRA12.sIsolatedProblems, 6, 1) = "1" Then
                drawBlocksX(g2, Pens.Black, x6, ptr.Y + v * s, 6, 6, 99, s)
            End If

            v = 13
            sText = fQUARETRA12.LabComments.Text
            g2.DrawString(sText, LFont12.Font, Brushes.Black, x1, ptr.Y + v * s)
            sText = fQUARETRA12.tcomments.Text
            g2.DrawString(sText, LFont12.Font, Brushes.Black, x6, ptr.Y + v * s)

            v = 15
            ' The index is shown with one decimal, so 3.46 is printed as "3.5".
            sText = "VISUAL CONDITION INDEX (VCI) = " & Format(fQUARETRA12.rVGI, "#0.0")
            g2.DrawString(sText, LFont14.Font, Brushes.Black, x1, ptr.Y + v * s)

            g2.Dispose()
        End If  'end task Selectedindex

    End Sub


    ''' <summary>
    ''' Builds one image holding both pages by capturing screen pixels, so the drawing area has to
    ''' be visible and not covered while this runs. The capture rectangle's height comes from ybot
    ''' as stored before this click redraws the page.
    ''' </summary>
    Private Sub ButPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPrint.Click
        Dim selectRect As Rectangle
        selectRect = PicPrint.Bounds
        ' With ybot = 548 the capture is 574 pixels high. Its width is PicPrint's width, which is
        ' 827 after a refresh.
        selectRect.Height = ybot + 26

        Tab1.SelectTab(0)
        ButRefresh_Click(sender, e)
        ' DoEvents lets the tab switch and the drawing reach the screen before the pixels are
        ' copied.
        Application.DoEvents()

        ' The bitmap holds two captures stacked vertically. For a height of 574 it is 574*2 + 20 =
        ' 1168 pixels tall.
        Dim bm1 As New Bitmap(selectRect.Width, selectRect.Height * 2 + 20, PixelFormat.Format32bppArgb)
        ' This local graphics object targets the bitmap and hides the form's g field inside this
        ' method.
        Dim g = Graphics.FromImage(bm1)
        Dim startPoint As Point
        startPoint = PicPrint.PointToScreen(New Point(0, 0))
        g.CopyFromScreen(startPoint.X, startPoint.Y, 0, 0, selectRect.Size, CopyPixelOperation.SourceCopy)

        ' Page two is drawn twice with repeated DoEvents calls so that it is fully painted before
        ' the second capture.
        Tab1.SelectTab(1)
        ButRefresh_Click(sender, e)
        Application.DoEvents()
        Application.DoEvents()
        Application.DoEvents()
        ButRefresh_Click(sender, e)
        Application.DoEvents()
        Application.DoEvents()
        Application.DoEvents()


        ' The second capture starts 20 pixels above the end of the first. With a height of 574 it
        ' lands at y = 554, and after the height grows to 614 it ends at row 1168, the bottom of
        ' the bitmap.
        Dim destPoint As New Point(0, selectRect.Height - 20)
        selectRect.Height = selectRect.Height + 40
        'without the following command the printing sheet slips left. To fix this can be by a negative y change to desPoint or 
        'positive y change to startPoint
        g.CopyFromScreen(startPoint.X, startPoint.Y + 15, destPoint.X, destPoint.Y, selectRect.Size, CopyPixelOperation.SourceCopy)

        ' SHOW the screen shot on the screen using a picture control
        PictureBox1.Image = bm1

        'SESSION  SAVE AS A JPG PICTURE
        Dim sLabel As String
        Dim slnk As String = fQUARETRA12.tLink.Text
        ' "#" separates the parts of the file name, so underscores in the link are replaced. For
        ' link "A_1", start 2.5 and end 3 the name is "A#1#QUARETRA12#2.500#3.000_PRN".
        slnk = Replace(slnk, "_", "#")
        sLabel = Trim(slnk) & "#QUARETRA12" & "#" & Format(Val(fQUARETRA12.tstartkm.Text), "#0.000") & "#" + Format(Val(fQUARETRA12.tendkm.Text), "#0.000") & "_PRN"
        ' Image.Save does not create the reports folder.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "reports"))
        ' Both files are written to the reports folder under the application's startup path with
        ' the same base name. An existing file of that name is replaced.
        PictureBox1.Image.Save(IO.Path.Combine(Application.StartupPath, "reports", sLabel & ".jpg"), Imaging.ImageFormat.Jpeg)
        PictureBox1.Image.Save(IO.Path.Combine(Application.StartupPath, "reports", sLabel & ".bmp"), Imaging.ImageFormat.Bmp)
        ' Redraws the selected tab, which is page two at this point, after the image has been
        ' saved.
        ButRefresh_Click(sender, e)

        g.Dispose()

    End Sub


    ''' <summary>
    ''' Draws n boxes of width bw and height bh in a row starting at (x, y), labelled from
    ''' blockArray(0) to blockArray(n-1). It then crosses box nm, counted from 1, corner to corner.
    ''' For example, x = 207, bw = 100 and nm = 3 draws the cross from x 407 to 507. Any nm below 0
    ''' leaves every box uncrossed.
    ''' </summary>
    Public Sub drawBlocks(ByVal g As Graphics, ByVal pen As Pen, ByVal x As Long, ByVal y As Long, ByVal n As Long, ByVal nm As Integer, ByVal bw As Integer, ByVal bh As Integer)
        Dim i As Integer
        Dim s As String
        For i = 1 To n
            g.DrawRectangle(pen, x + (i - 1) * bw, y, bw, bh)
            s = blockArray(i - 1)
            ' Labels start 2 pixels inside the left edge of the box and are drawn in LFont10 at
            ' the top of the box.
            g.DrawString(s, LFont10.Font, Brushes.Black, x + (i - 1) * bw + 2, y)
        Next

        If nm >= 0 Then
            ' The two diagonals go from the top-left to the bottom-right corner and from the
            ' top-right to the bottom-left corner of box nm.
            g.DrawLine(pen, x + (nm - 1) * bw, y, x + (nm) * bw, y + bh)
            g.DrawLine(pen, x + (nm) * bw, y, x + (nm - 1) * bw, y + bh)
        End If

    End Sub

    ''' <summary>
    ''' Draws only the cross for box nm, using the same geometry as drawBlocks. This lets a
    ''' multi-choice row receive several crosses over boxes that are already drawn. The argument n
    ''' is not used.
    ''' </summary>
    Public Sub drawBlocksX(ByVal g As Graphics, ByVal pen As Pen, ByVal x As Long, ByVal y As Long, ByVal n As Long, ByVal nm As Integer, ByVal bw As Integer, ByVal bh As Integer)
        If nm >= 0 Then
            g.DrawLine(pen, x + (nm - 1) * bw, y, x + (nm) * bw, y + bh)
            g.DrawLine(pen, x + (nm) * bw, y, x + (nm - 1) * bw, y + bh)
        End If

    End Sub
    ''' <summary>
    ''' Works like drawBlocks, except bw is the width of the whole row and is split evenly among the
    ''' n boxes. For example, bw = 600 and n = 6 gives boxes 100 pixels wide. The box width is a
    ''' Single, so widths that do not divide evenly are kept fractional.
    ''' </summary>
    Public Sub drawBlocks1(ByVal g As Graphics, ByVal pen As Pen, ByVal x As Long, ByVal y As Long, ByVal n As Long, ByVal nm As Integer, ByVal bw As Integer, ByVal bh As Integer)
        Dim i As Integer
        Dim bw1 As Single
        Dim s As String
        bw1 = bw / (n)
        For i = 1 To n
            g.DrawRectangle(pen, x + (i - 1) * bw1, y, bw1, bh)
            s = blockArray(i - 1)
            g.DrawString(s, LFont10.Font, Brushes.Black, x + (i - 1) * bw1 + 2, y)
        Next

        If nm >= 0 Then
            g.DrawLine(pen, x + (nm - 1) * bw1, y, x + (nm) * bw1, y + bh)
            g.DrawLine(pen, x + (nm) * bw1, y, x + (nm - 1) * bw1, y + bh)
        End If

    End Sub

    ''' <summary>
    ''' Draws only the cross for box nm in the evenly split layout of drawBlocks1, with each box bw
    ''' / n wide.
    ''' </summary>
    Public Sub drawBlocks1X(ByVal g As Graphics, ByVal pen As Pen, ByVal x As Long, ByVal y As Long, ByVal n As Long, ByVal nm As Integer, ByVal bw As Integer, ByVal bh As Integer)
        Dim bw1 As Single
        bw1 = bw / (n)

        If nm >= 0 Then
            g.DrawLine(pen, x + (nm - 1) * bw1, y, x + (nm) * bw1, y + bh)
            g.DrawLine(pen, x + (nm) * bw1, y, x + (nm - 1) * bw1, y + bh)
        End If

    End Sub

    Private Sub Tab1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab1.SelectedIndexChanged
        ' A tab change restarts the one-shot timer, so the newly shown page is drawn after it has
        ' become visible.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off first so each enable causes exactly one redraw.
        Timer1.Enabled = False
        ButRefresh_Click(sender, e)
    End Sub

End Class
