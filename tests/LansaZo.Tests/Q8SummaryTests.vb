Imports System.Reflection

''' <summary>
''' The traffic count fQUARETRA8 and the two summaries, opened from fMain as a user opens them.
''' </summary>
Public Class Q8SummaryTests
    Private Shared Sub Click(ByVal c As Control)
        ' PictureBox offers no PerformClick, so this calls the protected Control.OnClick through
        ' reflection with EventArgs.Empty. That raises the control's Click event the way a mouse
        ' click does.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function OpenCount() As LansaZo.fQUARETRA8
        ' The count form is opened through the main form's button, as a user would open it. The
        ' form's default instance is then returned, so the test works with the same object the
        ' button showed.
        Ui.Main().but8.PerformClick()
        Return LansaZo.My.MyProject.Forms.fQUARETRA8
    End Function

    <Fact>
    Public Sub TrafficCountOpensFromMainCountsAndListsTheTimedRows()
        Ui.Run(Sub()
                   Dim q8 = OpenCount()
                   Assert.True(q8.Visible)
                   q8.rbFL.Checked = True
                   ' The counts are read before clicking so the later assertions only check the
                   ' difference. They hold even if an earlier test left counts on the shared
                   ' default instance.
                   Dim before As Integer = CInt(q8.tLV_FL.Text)
                   Dim busBefore As Integer = CInt(q8.tBus_FL.Text)
                   ' Two LV clicks and one Bus click should raise tLV_FL by 2 and tBus_FL by 1,
                   ' for example from 0 to 2 and from 0 to 1.
                   Click(q8.PicLV)
                   Click(q8.PicLV)
                   Click(q8.PicBus)
                   Assert.Equal(before + 2, CInt(q8.tLV_FL.Text))
                   Assert.Equal(busBefore + 1, CInt(q8.tBus_FL.Text))
                   ' Reset fills ListReport with the timed rows and sets the counts back to "0".
                   ' Both are checked below.
                   q8.butReset.PerformClick()
                   ' Header, separator, then 12 minutes of four 15-second rows and a separator each.
                   Assert.Equal(2 + 12 * 5, q8.ListReport.Items.Count)
                   ' Items 0 and 1 are the header and separator, so the first timed row is at
                   ' index 2. It begins with its two bounding times and a tab.
                   Assert.StartsWith("11:15:00 11:15:15" & Chr(9), CStr(q8.ListReport.Items(2)))
                   Assert.Equal("0", q8.tLV_FL.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' With the window set to start at this minute, the running timer stores nothing while the
    ''' start hour is another hour, and a 15-second row holds the counts made in its own 15 seconds.
    ''' </summary>
    <Fact>
    Public Sub TrafficCountRowHoldsItsOwnFifteenSecondsInTheStartHourOnly()
        Ui.Run(Sub()
                   ' Setting a My.Forms default instance to Nothing disposes it, and the next
                   ' access creates a fresh form. The startHour and startMinute fields written by
                   ' reflection below therefore start from a new form.
                   LansaZo.My.MyProject.Forms.fQUARETRA8 = Nothing
                   Dim q8 = OpenCount()
                   ' startHour and startMinute are private fields, so they are set by reflection
                   ' on this instance. This moves the report window without waiting for a real
                   ' start time.
                   Dim setStart = Sub(h As Integer, m As Integer)
                                      GetType(LansaZo.fQUARETRA8).GetField("startHour", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(q8, h)
                                      GetType(LansaZo.fQUARETRA8).GetField("startMinute", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(q8, m)
                                  End Sub
                   Try
                       q8.rbFL.Checked = True
                       ' Now.Second Mod 15 <= 8 is true only in the first nine seconds of a
                       ' 15-second slot. For example, at second 37 it gives 7. That leaves room
                       ' for the clicks below to fall in the same slot as t0.
                       Ui.Pump(Function() Now.Second Mod 15 <= 8, 8000)
                       Dim t0 As Date = Now
                       ' The slot number runs from 1 to 4 within a minute. For example, second 37
                       ' gives 37 \ 15 + 1 = 3, and that slot's row is at ListReport index 1 + 3 =
                       ' 4.
                       Dim slot As Integer = t0.Second \ 15 + 1
                       ' With the start hour one past the current hour, the click below should
                       ' still read "1" after the pause. This is because the timer stores nothing
                       ' outside the start hour.
                       setStart(t0.Hour + 1, t0.Minute)
                       q8.butReset.PerformClick()
                       Click(q8.PicLV)
                       Ui.Pump(Function() False, 1500)
                       Assert.Equal("1", q8.tLV_FL.Text)
                       ' Moving the start back to the current hour and minute lets the timer
                       ' store. The condition on the next line then watches tLV_FL return to "0".
                       setStart(t0.Hour, t0.Minute)
                       Ui.Pump(Function() q8.tLV_FL.Text = "0", 1500)
                       Click(q8.PicLV)
                       Click(q8.PicLV)
                       ' The condition becomes true once the current second has left t0's slot.
                       ' Only then is that slot's row complete in the list.
                       Ui.Pump(Function() Now.Second \ 15 + 1 <> slot, 16000)
                       Ui.Pump(Function() False, 1500)
                       ' Each row is tab separated. Field 0 holds the times and fields 1 and 2 are
                       ' the values the test expects to read 1 and 2.
                       Dim row() As String = Split(CStr(q8.ListReport.Items(1 + slot)), Chr(9))
                       Assert.Equal({"1", "2"}, {row(1), row(2)})
                   Finally
                       ' The instance whose fields were changed by reflection is disposed here, so
                       ' later tests get an unaltered form.
                       LansaZo.My.MyProject.Forms.fQUARETRA8 = Nothing
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TrafficCountGpsFillsTheGpsBoxOrSaysTheUnitIsNotConnected()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Dim q8 = OpenCount()
                   ' bUseGPS belongs to the shared main form, so its value is kept and restored in
                   ' Finally.
                   Dim keep = m.bUseGPS
                   Try
                       m.bUseGPS = False
                       q8.tTC_GPS.Text = ""
                       ' The message text is taken through msg after the click. It should be the
                       ' not-connected message, and tTC_GPS must stay empty.
                       Dim msg = Ui.CloseNextMessageBox()
                       q8.butTC_GetFromGPS.PerformClick()
                       Assert.Equal("GPS Unit not connected", msg())
                       Assert.Equal("", q8.tTC_GPS.Text)
                       m.bUseGPS = True
                       ' With GPS on, the box is filled from the main form's llat and llon labels.
                       ' The expected text drops the latitude's minus sign: -23.9000000 becomes
                       ' 23.9000000.
                       m.llat.Text = "-23.9000000"
                       m.llon.Text = "29.4500000"
                       q8.butTC_GetFromGPS.PerformClick()
                       Assert.Equal("23.9000000,29.4500000", q8.tTC_GPS.Text)
                   Finally
                       m.bUseGPS = keep
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TrafficCountSaveWritesTheSiteAndTheRows()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Dim q8 = OpenCount()
                   q8.tTC_Road.Text = "R81_Q8TEST"
                   q8.tTC_Village.Text = "Elim"
                   q8.tTC_Operator.Text = "Tester"
                   q8.butReset.PerformClick()
                   ' The expected file name is data directory, road, QUARETRA8 and today's date
                   ' joined by #. The old file is deleted first so the lines read below come only
                   ' from this save.
                   Dim sFile = m.tDataDirectoryData.Text & "\R81_Q8TEST#QUARETRA8#" & Format(Now, "yyyy-MM-dd") & ".txt"
                   If File.Exists(sFile) Then File.Delete(sFile)
                   Dim msg = Ui.CloseNextMessageBox()
                   q8.ButSave.PerformClick()
                   Assert.Contains("R81_Q8TEST#QUARETRA8#", msg())
                   Dim lines = File.ReadAllLines(sFile)
                   Assert.Contains("Village=Elim", lines)
                   Assert.Contains("Operator=Tester", lines)
                   Assert.Contains("Road=R81_Q8TEST", lines)
                   ' Lines holding "=" carry the site fields. Every other line is a report row, so
                   ' their count must equal the number of ListReport items.
                   Assert.Equal(q8.ListReport.Items.Count, lines.Count(Function(l) Not l.Contains("=")))
               End Sub)
    End Sub

    <Fact>
    Public Sub TrafficCountSketchFromClipboardAndClear()
        Ui.Run(Sub()
                   Dim q8 = OpenCount()
                   ' An empty clipboard sends the get-sketch button down its "Clipboard is Empty"
                   ' branch.
                   Clipboard.Clear()
                   Dim msg = Ui.CloseNextMessageBox()
                   q8.butTR_GetSketch_Clip.PerformClick()
                   Assert.Equal("Clipboard is Empty", msg())
                   ' A 4 by 4 bitmap gives the picture box an image, so the clear button has
                   ' something to remove.
                   q8.TR_PicLocation.Image = New Bitmap(4, 4)
                   q8.butClearTRPic.PerformClick()
                   Assert.Null(q8.TR_PicLocation.Image)
                   Dim paint = Ui.CloseNextMessageBox()
                   q8.butPaintTR.PerformClick()
                   ' The Paint button is expected to report that Paint cannot be started, and the
                   ' test checks only the start of that message.
                   Assert.StartsWith("Cannot start Paint.", paint())
               End Sub)
    End Sub

    ''' <summary>
    ''' Rows as the survey forms write them to StartupPath\StatusA.txt (header first).
    ''' </summary>
    Private Shared ReadOnly StatusRows As String() = {
        "DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon",
        "VHEMBE,MAKHADO,Elim,R12_020,QUARETRA9B,0.000,3.500,DONE,2026-12-01,-23.1,30.1,-23.2,30.2",
        "VHEMBE,MAKHADO,Elim,R12_030,QUARETRA9D,0.000,1.000,PART,2026-12-02,-23.1,30.1,-23.2,30.2",
        "VHEMBE,MUSINA,Nancefield,R13_010,QUARETRA9E,0.200,1.400,DONE,2026-12-02,-22.1,30.0,-22.2,30.0"}

    <Fact>
    Public Sub SummaryShowsTheReportByVillageAndByDateAndExportsIt()
        ' StatusA.txt in the startup folder is replaced with the rows above. Any existing content
        ' is kept in saved, to be restored or the file deleted in Finally.
        Dim statusFile = Path.Combine(Application.StartupPath, "StatusA.txt")
        Dim saved As String() = If(File.Exists(statusFile), File.ReadAllLines(statusFile), Nothing)
        File.WriteAllLines(statusFile, StatusRows)
        Try
            Ui.Run(Sub()
                       Ui.Main().butSummary.PerformClick()
                       Dim s = LansaZo.My.MyProject.Forms.fSummary
                       Try
                           ' The four rows include the header, so three data rows are expected in
                           ' the list.
                           Assert.Equal(3, s.ListReport.Items.Count)
                           s.rbVillage.Checked = True
                           s.butShow.PerformClick()
                           Dim rows = s.ListReport.Items.Cast(Of String)().ToList()
                           ' By village, one row covers 3.500 - 0.000 = 3.5 km and 1.000 - 0.000 =
                           ' 1.0 km. The other village covers 1.400 - 0.200 = 1.2 km.
                           Assert.Contains(rows, Function(r) r.StartsWith("Elim") AndAlso r.Contains("3.5") AndAlso r.Contains("1.0"))
                           Assert.Contains(rows, Function(r) r.StartsWith("Nancefield") AndAlso r.Contains("1.2"))
                           s.rbDate.Checked = True
                           s.butShow.PerformClick()
                           rows = s.ListReport.Items.Cast(Of String)().ToList()
                           ' The date shared by two of the rows should show both the 1.0 km and
                           ' the 1.2 km figures.
                           Assert.Contains(rows, Function(r) r.StartsWith("2026-12-02") AndAlso r.Contains("1.0") AndAlso r.Contains("1.2"))
                           Dim outFile = Path.Combine(Application.StartupPath, "summary-export-test.txt")
                           s.SaveFileDialog1.FileName = outFile
                           Dim msg = Ui.CloseNextMessageBox()
                           ' FileDialog.OnFileOk is protected. Invoking it raises FileOk with the
                           ' FileName set above, without showing the dialog. The exported lines
                           ' must then match the list exactly.
                           GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.SaveFileDialog1, {New ComponentModel.CancelEventArgs()})
                           Assert.Contains(outFile, msg())
                           Assert.Equal(rows, File.ReadAllLines(outFile).ToList())
                       Finally
                           ' The summary form is closed even when an assertion fails, so the next
                           ' test opens it anew.
                           s.Close()
                       End Try
                   End Sub)
        Finally
            ' The StatusA.txt that existed before the test is written back, or the test's file is
            ' deleted if there was none.
            If saved Is Nothing Then File.Delete(statusFile) Else File.WriteAllLines(statusFile, saved)
        End Try
    End Sub

    ''' <summary>
    ''' A data tree as the survey forms leave it: DONE files of each manual and one photo.
    ''' </summary>
    Private Shared Function WriteSurveyTree() As String
        ' An old tree is deleted first so file and folder counts come only from what this function
        ' writes.
        Dim root = Path.Combine(Application.StartupPath, "summarytree")
        If Directory.Exists(root) Then Directory.Delete(root, True)
        Dim day = Path.Combine(root, "data", "2026-12-01")
        Directory.CreateDirectory(Path.Combine(day, "Video", "Front", "R12_020"))
        ' This file is a full 9B DONE file with a VCI of 90, running from 0.000 to 2.500 km.
        File.WriteAllLines(Path.Combine(day, "R12#020#QUARETRA9B#_DONE.txt"), {"District=VHEMBE", "Local Municipality=MAKHADO", "Village Name=Elim", "Link Name=R12_020", "Date=2026-12-01", "Start km=0.000", "End km=2.500", "VCI=90"})
        ' This file holds only a few keys: a local municipality, 1.000 to 1.500 km and a VCI of
        ' 40.
        File.WriteAllLines(Path.Combine(day, "R12#030#QUARETRA9E#_DONE.txt"), {"Local Municipality=MUSINA", "Start km=1.000", "End km=1.500", "VCI=40"})
        ' The QUARETRA12 file uses the key names startkm and endkm and the gravel fields instead
        ' of VCI.
        File.WriteAllLines(Path.Combine(day, "R12#040#QUARETRA12#_DONE.txt"), {"Local Municipality=MUTALE", "startkm=0.000", "endkm=2.000", "GRAVEL_QUANTITY=PLENTY", "GRAVEL_QUALITY=VERY_GOOD", "ROAD_PROFILE/SHAPE=VERY_GOOD(4%)", "RIDING QUALITY/SAFETY=VERY_GOOD(>100KMH)", "DRAINAGE_FROM_THE_ROAD=WELL_ABOVE_GROUND"})
        ' The photo is named link_km.jpg under Video\Front\<link>, the layout Build Database
        ' copies from.
        Call New Bitmap(4, 4).Save(Path.Combine(day, "Video", "Front", "R12_020", "R12_020_0000.000.jpg"), Imaging.ImageFormat.Jpeg)
        Return root
    End Function

    <Fact>
    Public Sub SummaryQuaretra9FindsTheSurveyFilesBandsThemByManualAndFilesThePhotos()
        Ui.Run(Sub()
                   Dim root = WriteSurveyTree()
                   Ui.Main().butSummary9.PerformClick()
                   Dim s = LansaZo.My.MyProject.Forms.fSummaryQUARETRA9
                   Try
                       s.tMainPath.Text = root
                       s.butGetTreeStructure.PerformClick()
                       Assert.Contains(Path.Combine(root, "data", "2026-12-01"), s.ListFolders.Items.Cast(Of String)())
                       s.butGo.PerformClick()
                       ' Only the three DONE text files count. The jpg in the Video subfolder does
                       ' not.
                       Assert.Equal(3, s.ListFiles.Items.Count)
                       s.ButSummary.PerformClick()
                       Assert.Equal(2, s.ListQUARETRA9.Items.Count)
                       Assert.Equal(1, s.ListQUARETRA12.Items.Count)
                       Dim rows = s.List1.Items.Cast(Of String)().ToList()
                       ' Per LM: km under NA, QUARETRA9 and QUARETRA12.
                       Assert.Contains("MAKHADO  0.000  2.500  0.000", rows)
                       Assert.Contains("MUSINA  0.000  0.500  0.000", rows)
                       Assert.Contains("MUTALE  0.000  0.000  2.000", rows)
                       ' Build Database files the photos under <RootPath>TS\Data\<year>\Limpopo\<DM>\<LM>\<village>\<link>\Video\Front.
                       s.RootPath = Path.Combine(Application.StartupPath, "tsroot") & Path.DirectorySeparatorChar
                       If Directory.Exists(s.RootPath) Then Directory.Delete(s.RootPath, True)
                       Directory.CreateDirectory(s.RootPath)
                       s.butBuildDatabase.PerformClick()
                       ' The year folder and the DM, LM, village and link folders come from the
                       ' fields of the 9B DONE file.
                       Assert.True(File.Exists(Path.Combine(s.RootPath, "TS", "Data", "2026", "Limpopo", "VHEMBE", "MAKHADO", "Elim", "R12_020", "Video", "Front", "R12_020_0000.000.jpg")))
                       ' A second build finds the TS folder already there and lists "TS Existed"
                       ' under RootPath.
                       s.butBuildDatabase.PerformClick()
                       Assert.Contains(s.RootPath & "TS Existed", s.List1.Items.Cast(Of String)())
                   Finally
                       s.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' A second tree build lists each folder once, and a log without a VCI, read after logs with
    ''' one, is banded as the worst condition, as the first log read would be.
    ''' </summary>
    <Fact>
    Public Sub SummaryQuaretra9CountsEachFileOnceAndBandsALogWithoutVciAsWorst()
        Ui.Run(Sub()
                   Dim root = WriteSurveyTree()
                   ' The extra log sits in a subfolder and has no VCI line. It runs from 0.000 to
                   ' 1.000 km.
                   Dim late = Path.Combine(root, "data", "2026-12-01", "late")
                   Directory.CreateDirectory(late)
                   File.WriteAllLines(Path.Combine(late, "R12#050#QUARETRA9D#_DONE.txt"), {"Local Municipality=THULAMELA", "Start km=0.000", "End km=1.000"})
                   Ui.Main().butSummary9.PerformClick()
                   Dim s = LansaZo.My.MyProject.Forms.fSummaryQUARETRA9
                   Try
                       s.tMainPath.Text = root
                       s.butGetTreeStructure.PerformClick()
                       ' Building the tree twice must not double the folders. If it did, the four
                       ' files would be counted more than four times.
                       s.butGetTreeStructure.PerformClick()
                       s.butGo.PerformClick()
                       Assert.Equal(4, s.ListFiles.Items.Count)
                       s.ButSummary.PerformClick()
                       Dim rows = s.List1.Items.Cast(Of String)().ToList()
                       Assert.Contains("MAKHADO  0.000  2.500  0.000", rows)
                       Dim q9 = rows.IndexOf("QUARETRA9")
                       ' Five rows after the QUARETRA9 heading, the 1.000 km of the VCI-less log
                       ' is expected in the last of the five number columns.
                       Assert.Equal("THULAMELA  0.000  0.000  0.000  0.000  1.000", rows(q9 + 5))
                   Finally
                       s.Close()
                   End Try
               End Sub)
    End Sub
End Class
