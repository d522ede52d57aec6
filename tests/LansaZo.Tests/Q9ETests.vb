Imports System.Diagnostics
Imports System.Windows.Forms

''' <summary>
''' fQUARETRA9E (visual assessment of unpaved roads), opened from fMain as a user does. Every test
''' uses road names of its own run, and Dispose removes what they wrote.
''' </summary>
Public Class Q9ETests
    Implements IDisposable

    ''' <summary>
    ''' RunId is "E" plus the time of day down to milliseconds, so at 14:03:07.123 it is
    ''' "E140307123" and a road becomes "E140307123MAP". It is Shared, so every test in this class
    ''' run uses the same prefix. CleanUp depends on it to find this run's files, folders and status
    ''' rows.
    ''' </summary>
    Private Shared ReadOnly RunId As String = "E" & Now.ToString("HHmmssfff")
    ''' <summary>
    ''' The village name has a space in it, which the status-row test depends on. PickLink writes it
    ''' onto the map and the link tests read it back from tVillageName.
    ''' </summary>
    Private Const Village As String = "Ga Molepo"

    ''' <summary>
    ''' Returns the form's default instance. Open9E reads it again after the button click instead of
    ''' keeping the closed one, so tests hold whichever instance the click showed.
    ''' </summary>
    Private Shared Function Q() As LansaZo.fQUARETRA9E
        Return LansaZo.My.MyProject.Forms.fQUARETRA9E
    End Function

    ''' <summary>
    ''' Backslashes in fMain's data-directory text are swapped for the platform separator so
    ''' Path.Combine builds valid paths. On Windows "C:\data" stays unchanged.
    ''' </summary>
    Private Shared Function DataDir() As String
        Return LansaZo.My.MyProject.Forms.fMain.tDataDirectoryData.Text.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' StatusA.txt and StatusNewA.txt live beside the application, not in the data directory.
    ''' </summary>
    Private Shared Function Startup(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    ''' <summary>
    ''' Keeps window messages flowing for about ms milliseconds so form timers and queued handlers
    ''' run on this thread. The 10 ms sleep stops a busy spin. The wait can overrun by one loop.
    ''' </summary>
    Private Shared Sub Pump(ByVal ms As Integer)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' A fresh window: any open one is closed, Debug is ticked on fMain (1.1 m a tick), then its
    ''' QUARETRA 9E button, and the wait for the form's first reset.
    ''' </summary>
    Private Shared Function Open9E(Optional ByVal camera As Boolean = False) As LansaZo.fQUARETRA9E
        Dim m = Ui.Main()
        ' Closing first means leftovers from the previous test (link, ratings, a running survey)
        ' cannot leak into this one.
        Q().Close()
        m.cbDebug.Checked = True
        m.cbCamera.Checked = camera
        ' The form is reached only through fMain's button, so Debug and Camera are set before the
        ' click.
        m.but9E.PerformClick()
        Dim f = Q()
        Dim sw = Stopwatch.StartNew()
        ' klaargeload marks the end of the form's first reset. After 5 s the form is returned
        ' anyway and the test's own asserts fail instead.
        While Not f.klaargeload AndAlso sw.ElapsedMilliseconds < 5000
            Pump(20)
        End While
        Return f
    End Function

    ''' <summary>Puts links road_NNN (length 1000*NNN + 250 m) of this run on the map.</summary>
    Private Shared Function SetMap(ByVal road As String, ByVal ParamArray nums() As Integer) As String
        ' Writes straight into fMainGUI's 1-based link arrays rather than loading a real map.
        ' Column 0 points a row at itself, and column 2 holds the length in metres. For nums 1, 2
        ' the links are road_001 of 1250 m and road_002 of 2250 m, which is why the map test
        ' expects end km "2.250".
        Dim g = LansaZo.My.MyProject.Forms.fMainGUI
        road = RunId & road
        ' Rows past nLinks left by earlier tests stay in the arrays but lie outside the count.
        g.nLinks = nums.Length
        For i As Integer = 1 To nums.Length
            g.gps_Link(i) = road & "_" & Format(nums(i - 1), "000")
            g.Links(i, 0) = i
            g.Links(i, 2) = 1000 * nums(i - 1) + 250
        Next
        Return road
    End Function

    ''' <summary>Answers the map dialog as a user who picks the link does, then presses Done.</summary>
    Private Shared Sub PickLink(ByVal f As LansaZo.fQUARETRA9E, ByVal link As String)
        ' The handler for the map window is handed over before butGUI is clicked, and the click is
        ' the last step.
        Dim g = LansaZo.My.MyProject.Forms.fMainGUI
        Ui.OnForm(Function(x) x Is g,
                  Sub(x)
                      ' The map's own setup (Timer1) runs first, as it does before a user can click.
                      Dim sw = Stopwatch.StartNew()
                      ' Waits up to 3 s for Timer1 to switch off, so the test's selection is not
                      ' overwritten by the map's setup.
                      While g.Timer1.Enabled AndAlso sw.ElapsedMilliseconds < 3000
                          Pump(20)
                      End While
                      ' Row i matches when the name its column 0 points to equals link. If no row
                      ' matches, nSelectedLink keeps its old value. If several match, the last one
                      ' wins.
                      For i As Integer = 1 To g.nLinks
                          If g.gps_Link(g.Links(i, 0)) = link Then g.nSelectedLink = i
                      Next
                      ' Fills the same labels a user's pick would, and the form copies them into
                      ' tLink, tVillageName, tDistrict and tLM.
                      g.LSelectedLink.Text = link
                      g.LSelectedPlace.Text = Village
                      g.labDistrict.Text = "CAPRICORN"
                      g.labLM.Text = "POLOKWANE"
                      g.butDone.PerformClick()
                  End Sub)
        f.butGUI.PerformClick()
    End Sub

    ''' <summary>
    ''' Builds a one-click event at (1,1) with the chosen button. Any name holding "D" or "d" goes
    ''' to the degree handler and all others to the extent handler. So butF8D2 and bf10d2 count as
    ''' degree, while butF8E3 and bf10e3 count as extent.
    ''' </summary>
    Private Shared Sub Click(ByVal f As LansaZo.fQUARETRA9E, ByVal tile As Control, Optional ByVal b As MouseButtons = MouseButtons.Left)
        Dim e As New MouseEventArgs(b, 1, 1, 1, 0)
        If tile.Name.Contains("D") OrElse tile.Name.Contains("d") Then f.DegreeButtonHandler(tile, e) Else f.ExtentButtonHandler(tile, e)
    End Sub

    ''' <summary>Degree 2 and extent 3 for each of the eight unpaved distresses (rows 8 to 15).</summary>
    Private Shared Sub RateAll(ByVal f As LansaZo.fQUARETRA9E)
        ' Rows 8 and 9 are named butF.., rows 10 to 15 bf... Each pair is clicked degree first,
        ' then extent.
        For Each pair In {({f.butF8D2, f.butF8E3}), ({f.butF9D2, f.butF9E3}), ({f.bf10d2, f.bf10e3}), ({f.bf11d2, f.bf11e3}),
                          ({f.bf12d2, f.bf12e3}), ({f.bf13d2, f.bf13e3}), ({f.bf14d2, f.bf14e3}), ({f.bf15d2, f.bf15e3})}
            Click(f, pair(0))
            Click(f, pair(1))
        Next
    End Sub

    ''' <summary>
    ''' Underscores in the link become "#". Road "E140307123INV_001" reads
    ''' "E140307123INV#001#QUARETRA9E#_INVENTORY.txt" from the data directory.
    ''' </summary>
    Private Shared Function Inventory(ByVal link As String) As String()
        Return File.ReadAllLines(Path.Combine(DataDir(), link.Replace("_", "#") & "#QUARETRA9E#_INVENTORY.txt"))
    End Function

    ''' <summary>
    ''' Same naming as Inventory, with the status (PART or DONE) in place of INVENTORY.
    ''' </summary>
    Private Shared Function Saved(ByVal link As String, ByVal status As String) As String
        Return Path.Combine(DataDir(), link.Replace("_", "#") & "#QUARETRA9E#_" & status & ".txt")
    End Function

    ''' <summary>
    ''' A missing file gives no rows. Matching ",link," with both commas means road_001 does not
    ''' also match a row for road_0010.
    ''' </summary>
    Private Shared Function StatusRows(ByVal link As String) As String()
        If Not File.Exists(Startup("StatusA.txt")) Then Return {}
        Return File.ReadAllLines(Startup("StatusA.txt")).Where(Function(l) l.Contains("," & link & ",")).ToArray()
    End Function

    ''' <summary>Everything a DONE save asks for, then SAVE (it moves on to the next link).</summary>
    Private Shared Sub SaveDone(ByVal f As LansaZo.fQUARETRA9E)
        ' Start and end descriptions and the assessor are filled, and all eight distresses are
        ' rated, so the incomplete list the save checks stays empty. "River" later becomes the
        ' next link's start description.
        f.tStartDesc.Text = "Gate"
        f.tEndDesc.Text = "River"
        f.tAssessor.Text = "Tester"
        RateAll(f)
        f.buttonsurveystarted.PerformClick()
        ' Lets the survey start be processed before SAVE closes it.
        Pump(300)
        f.butSave.PerformClick()
    End Sub

    <Fact>
    Public Sub OpensFromMainReadyForALink()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Assert.True(f.Visible)
                   ' Opening through but9E sets fMain's QUARETRA9or12 to this form's name.
                   Assert.Equal("QUARETRA9E", Ui.Main().QUARETRA9or12)
                   Assert.Equal("Not Selected", f.tLink.Text)
                   Assert.Equal("100.0", f.LVCI.Text)
                   Assert.True(f.rbRC1.Checked AndAlso f.rbOPC1.Checked)
                   Assert.Equal("Bridge", f.cInventory.Text)
                   ' The message getter is taken before the click that raises "Reselect A Link"
                   ' and read only after it.
                   Dim msg = Ui.CloseNextMessageBox()
                   f.buttonsurveystarted.PerformClick()
                   Assert.Equal("Reselect A Link", msg())
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingALinkOnTheMapFillsTheLink()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   ' Links 1 and 2 give lengths 1250 and 2250 m. Picking _002 as the first link
                   ' starts at 0.000 and ends at 2.250 km.
                   Dim road = SetMap("MAP", 1, 2)
                   PickLink(f, road & "_002")
                   Assert.Equal(road & "_002", f.tLink.Text)
                   Assert.Equal(Village, f.tVillageName.Text)
                   Assert.Equal("CAPRICORN", f.tDistrict.Text)
                   Assert.Equal("POLOKWANE", f.tLM.Text)
                   Assert.Equal("0.000", f.tStartkm.Text)
                   Assert.Equal("2.250", f.tEndkm.Text)
               End Sub)
    End Sub

    ''' <summary>Also fails if NEXT/PREV keep the previous link's answers (no clean first).</summary>
    <Fact>
    Public Sub NextAndPrevLinkStepAndStartWithCleanAnswers()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim g = LansaZo.My.MyProject.Forms.fMainGUI
                   ' Link 3 is left out, so NEXT from _002 lands on _004. That shows stepping
                   ' follows list order, not the number.
                   Dim road = SetMap("NXT", 1, 2, 4)
                   PickLink(f, road & "_001")
                   ' These answers and the degree click on row 10 are set on _001 so the asserts
                   ' after NEXT can show they were cleared.
                   f.rbRC3.Checked = True
                   f.cbRQ2.Checked = True
                   f.tRoadName.Text = "Old road"
                   Click(f, f.bf10d1)
                   f.ButNextLink.PerformClick()
                   Assert.Equal(road & "_002", f.tLink.Text)
                   Assert.Equal("2.250", f.tEndkm.Text)
                   ' NEXT also moves the map's selected-link label, not only the form.
                   Assert.Equal(road & "_002", g.LSelectedLink.Text)
                   Assert.True(f.rbRC1.Checked)
                   Assert.False(f.cbRQ2.Checked)
                   Assert.Equal("", f.tRoadName.Text)
                   Assert.Equal(0, f.dbutton(10, 1))
                   f.ButNextLink.PerformClick()
                   Assert.Equal(road & "_004", f.tLink.Text)
                   f.rbTR4.Checked = True
                   ' rbTR4 is set on _004, and after PREV it must be back at rbTR1.
                   f.ButPrevLink.PerformClick()
                   Assert.Equal(road & "_002", f.tLink.Text)
                   Assert.True(f.rbTR1.Checked)
                   ' This PREV reaches _001 without a message. The next one has nothing before it,
                   ' raises the message and stays on _001.
                   f.ButPrevLink.PerformClick()
                   Dim msg = Ui.CloseNextMessageBox()
                   f.ButPrevLink.PerformClick()
                   Assert.Equal("No more links for this road", msg())
                   Assert.Equal(road & "_001", f.tLink.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartSurveyLogsStartAndDebugDistanceToTheInventoryFile()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("SRV", 1)
                   PickLink(f, road & "_001")
                   f.buttonsurveystarted.PerformClick()
                   ' While a survey runs, EXIT and Start Survey are disabled.
                   Assert.False(f.butExit.Enabled)
                   Assert.False(f.buttonsurveystarted.Enabled)
                   ' Debug mode moves the distance on each tick, so 600 ms gives the timer time to
                   ' log a Distance line and a total above zero. The first line records the start
                   ' at ",0.000".
                   Pump(600)
                   Dim lines = Inventory(road & "_001")
                   Assert.StartsWith("Survey Started,", lines(0))
                   Assert.EndsWith(",0.000", lines(0))
                   Assert.Contains(lines, Function(l) l.StartsWith("Distance,"))
                   Assert.True(Val(f.ltotalafstand.Text) > 0)
                   ' Button4 copies the running total into the end km.
                   f.Button4.PerformClick()
                   Assert.Equal(f.ltotalafstand.Text, f.tEndkm.Text)
                   ' Reset stops the survey so it cannot keep logging during the next test.
                   f.butreset.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInventoryItemAppendsTheItem()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("INV", 1)
                   PickLink(f, road & "_001")
                   ' Logging an inventory item stays disabled until the survey starts.
                   Assert.False(f.loginvitem.Enabled)
                   f.buttonsurveystarted.PerformClick()
                   Pump(200)
                   ' The inventory tab is selected before logging, as a user would have it open.
                   f.TabControl1.SelectedTab = f.TabPage6
                   f.cInventory.Text = "Culvert"
                   f.loginvitem.PerformClick()
                   ' The item is appended to the end of the inventory file and shown as the last
                   ' list entry.
                   Assert.StartsWith("Culvert,", Inventory(road & "_001").Last())
                   Assert.StartsWith("Culvert,", CStr(f.lloginv.Items(f.lloginv.Items.Count - 1)))
                   f.butreset.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingTheEightDistressesChangesTheVCI()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   ' A right-click on a button that is not set leaves row 10's degree at 0 and the
                   ' VCI at 100.0.
                   Click(f, f.bf10d1, MouseButtons.Right)
                   Assert.Equal(0, f.dbutton(10, 1))
                   Assert.Equal("100.0", f.LVCI.Text)
                   RateAll(f)
                   For Each lab In {f.LF8d, f.LF9d, f.LF10d, f.LF11d, f.LF12d, f.LF13d, f.LF14d, f.LF15d}
                       Assert.Equal("2.0", lab.Text)
                   Next
                   ' With degree 2 and extent 3 on row 10, the combined row-10 label is expected
                   ' to read 6.0.
                   Assert.Equal("6.0", f.LF10de.Text)
                   Assert.True(Val(f.LVCI.Text) < 100)
                   Assert.True(f.checkbuttonstatus(f.bf15e3.Image))
                   ' RateAll pressed degree 2 on row 10 once, and these two more presses bring
                   ' dbutton(10,2) to 3.
                   Click(f, f.bf10d2)
                   Click(f, f.bf10d2)
                   Assert.Equal(3, f.dbutton(10, 2))
                   f.butreset.PerformClick()
                   Assert.Equal("100.0", f.LVCI.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub IncompleteSaveGoesThroughTheListAndSavesAsPart()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("PRT", 1, 2)
                   PickLink(f, road & "_001")
                   f.buttonsurveystarted.PerformClick()
                   Pump(200)
                   Dim listed As New List(Of String)
                   Dim dlg = LansaZo.My.MyProject.Forms.fErrorNotComplete
                   ' The handler is given before SAVE, copies the listed missing items and answers
                   ' with Part.
                   Ui.OnForm(Function(x) x Is dlg,
                             Sub(x)
                                 listed.AddRange(dlg.ListBox1.Items.Cast(Of String)())
                                 dlg.butPart.PerformClick()
                             End Sub)
                   f.butSave.PerformClick()
                   Assert.Contains("Road Segment Information -> Start Description", listed)
                   Assert.Contains("Surface Distress/Engineering Assessment -> Potholes Degree -> Not Selected", listed)
                   ' A PART save still writes the full file: 187 lines, including the link name.
                   Dim lines = File.ReadAllLines(Saved(road & "_001", "PART"))
                   Assert.Equal(187, lines.Length)
                   Assert.Contains("Link Name=" & road & "_001", lines)
                   ' The status row ends with PART and today's date, the inventory log gets
                   ' "Survey Ended", the form moves to _002, and Start Survey is enabled again.
                   Assert.EndsWith(",PART," & Format(Now, "yyyy-MM-dd"), StatusRows(road & "_001").Single())
                   Assert.StartsWith("Survey Ended,", Inventory(road & "_001").Last())
                   Assert.Equal(road & "_002", f.tLink.Text)
                   Assert.True(f.buttonsurveystarted.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompleteSaveIsDoneAndTheNextLinkStartsWhereItEnded()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("DON", 1, 2)
                   PickLink(f, road & "_001")
                   SaveDone(f)
                   ' An empty incomplete list is what makes the save DONE rather than PART.
                   Assert.Equal(0, LansaZo.My.MyProject.Forms.fErrorNotComplete.ListBox1.Items.Count)
                   Assert.True(File.Exists(Saved(road & "_001", "DONE")))
                   Assert.EndsWith(",DONE," & Format(Now, "yyyy-MM-dd"), StatusRows(road & "_001").Single())
                   Assert.Equal(road & "_002", f.tLink.Text)
                   ' _001 is 1250 m long, so the next link starts at 1.250 km. The last end
                   ' description, "River", becomes its start description.
                   Assert.Equal("1.250", f.tStartkm.Text)
                   Assert.Equal("River", f.tStartDesc.Text)
                   ' Lets what the save queued run before the test returns.
                   Pump(100)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopeningASavedLinkShowsItsAnswers()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("RLD", 1, 2)
                   PickLink(f, road & "_001")
                   f.tRoadNo.Text = "D123"
                   f.tRoadName.Text = "Main Road"
                   f.rbRC3.Checked = True
                   f.rbRT2.Checked = True
                   f.rbMS4.Checked = True
                   f.cbRQ2.Checked = True
                   f.cbRQ6.Checked = True
                   f.rbOPC4.Checked = True
                   ' A two-line remark checks that line breaks survive the save and reload.
                   f.tAttentionOther.Text = "Line one" & vbCrLf & "Line two"
                   SaveDone(f)
                   ' The last line of the DONE file holds the VCI. It is compared later with rVCI
                   ' formatted as "#0", where 87.6 gives "VCI=88".
                   Dim vci = File.ReadAllLines(Saved(road & "_001", "DONE")).Last()
                   ' Reset clears the form, so everything asserted next must come from picking
                   ' _001 again.
                   f.butreset.PerformClick()
                   PickLink(f, road & "_001")
                   Assert.Equal("D123", f.tRoadNo.Text)
                   Assert.Equal(Color.Black, f.tRoadNo.ForeColor)
                   Assert.Equal("Main Road", f.tRoadName.Text)
                   Assert.Equal("Gate", f.tStartDesc.Text)
                   Assert.Equal("River", f.tEndDesc.Text)
                   Assert.True(f.rbRC3.Checked AndAlso f.rbRT2.Checked AndAlso f.rbMS4.Checked AndAlso f.rbOPC4.Checked)
                   Assert.True(f.cbRQ2.Checked AndAlso f.cbRQ6.Checked)
                   Assert.False(f.cbRQ1.Checked)
                   Assert.Equal("Line one" & vbCrLf & "Line two", f.tAttentionOther.Text)
                   ' RateAll put degree 2 and extent 3 on row 12, and the reload restores both
                   ' values and both buttons' set image.
                   Assert.Equal(1, f.dbutton(12, 2))
                   Assert.Equal(3, f.dbuttonExtent(12))
                   Assert.True(f.checkbuttonstatus(f.bf12d2.Image) AndAlso f.checkbuttonstatus(f.bf12e3.Image))
                   Assert.Equal(vci, "VCI=" & Format(f.rVCI, "#0"))
                   Assert.Equal(Format(Now, "yyyy-MM-dd"), f.lDate.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoWithTheCameraOnGoesToTheLinksFolder()
        Ui.Run(Sub()
                   Dim f = Open9E(camera:=True)
                   Dim player = Ui.Main().VideoSourcePlayer1
                   Dim sw = Stopwatch.StartNew()
                   ' Waits up to 5 s for the camera's first frame before taking photos.
                   While player.GetCurrentVideoFrame() Is Nothing AndAlso sw.ElapsedMilliseconds < 5000
                       Pump(20)
                   End While
                   Dim msg = Ui.CloseNextMessageBox()
                   ' Without a link, the photo button only warns.
                   f.ButPhoto.PerformClick()
                   Assert.Equal("Please select a Link", msg())
                   Dim road = SetMap("PHO", 1)
                   PickLink(f, road & "_001")
                   ' Two photos number 000 and 001 in the link's own folder under Video\Front. The
                   ' status shows the last one.
                   f.ButPhoto.PerformClick()
                   f.ButPhoto.PerformClick()
                   Dim folder = Path.Combine(DataDir(), "Video", "Front", road & "_001")
                   Assert.Equal("Captured Image to : " & Path.Combine(folder, road & "_001_0000.001.jpg"), f.tStatus.Text)
                   For Each name In {"_001_0000.000.jpg", "_001_0000.001.jpg"}
                       ' Reading the bytes into a MemoryStream keeps the image from holding the
                       ' file open, so CleanUp can delete the folder. Each image's format must be
                       ' JPEG.
                       Using img = Image.FromStream(New MemoryStream(File.ReadAllBytes(Path.Combine(folder, road & name))))
                           Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, img.RawFormat.Guid)
                       End Using
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheLinkTheAnswersAndTheSurvey()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("RST", 1)
                   PickLink(f, road & "_001")
                   ' A radio, a checkbox, a distress button and a running survey are all set so
                   ' that the reset can be shown to clear each of them.
                   f.rbGR3.Checked = True
                   f.cbOP2.Checked = True
                   Click(f, f.bf11d1)
                   f.buttonsurveystarted.PerformClick()
                   f.butreset.PerformClick()
                   Assert.Equal("Not Selected", f.tLink.Text)
                   Assert.True(f.rbGR1.Checked)
                   Assert.False(f.cbOP2.Checked)
                   Assert.False(f.checkbuttonstatus(f.bf11d1.Image))
                   Assert.False(f.bsurveystarted)
                   Assert.True(f.buttonsurveystarted.Enabled AndAlso f.butExit.Enabled)
                   Assert.Equal("Survey not Started", f.ltotalafstand.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitWritesTheConfigAndCloses()
        ' The config file is copied before the test and written back in Finally, even if an assert
        ' fails.
        Dim cfg = Path.Combine(Application.StartupPath, "resources", "configtmh12.cfg")
        Dim before = File.ReadAllText(cfg)
        Try
            Ui.Run(Sub()
                       Dim f = Open9E()
                       f.tAssessor.Text = "Exit Tester"
                       f.tRoadWidth.Text = "5.5"
                       f.butExit.PerformClick()
                       Assert.True(f.IsDisposed)
                   End Sub)
            Dim lines = File.ReadAllLines(cfg)
            Assert.Contains("Evaluator=Exit Tester", lines)
            Assert.Contains("Road Width=5.5", lines)
            ' No link was picked, so the config records "Not Selected".
            Assert.Contains("LINK=Not Selected", lines)
        Finally
            File.WriteAllText(cfg, before)
        End Try
    End Sub

    ''' <summary>Fails if the GPS-jump abort leaves Start Survey and EXIT disabled.</summary>
    <Fact>
    Public Sub GpsJumpAbortLetsTheSurveyStartAgain()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("GPS", 1)
                   PickLink(f, road & "_001")
                   f.buttonsurveystarted.PerformClick()
                   Dim msg = Ui.CloseNextMessageBox()
                   ' nlarge is set while the survey runs. Within the 500 ms pump the form is
                   ' expected to warn that the GPS distance jumped and to end the survey.
                   f.nlarge = 201
                   Pump(500)
                   Assert.StartsWith("The GPS distance jumped", msg())
                   Assert.False(f.bsurveystarted)
                   Assert.True(f.buttonsurveystarted.Enabled)
                   Assert.True(f.butExit.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Fails if a re-save puts type/from/to/status where the map reads the link's position, or if
    ''' a village with a space is not matched and gets a second status row.
    ''' </summary>
    <Fact>
    Public Sub ResavingKeepsOneStatusRowAndTheNewLinksPosition()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("STA", 1, 2, 3, 4)
                   ' A StatusNewA row for _003 is seeded with NEW status and four coordinates. The
                   ' save must then change only its status and keep the coordinates at the end.
                   File.AppendAllLines(Startup("StatusNewA.txt"), {"CAPRICORN,POLOKWANE," & Village & "," & road & "_003,QUARETRA9E,0.000,0.100, NEW,2024-01-01,-23.1000000,29.2000000,-23.3000000,29.4000000"})
                   ' _001 is saved twice to check that a re-save does not add a second status row,
                   ' and _003 once to check the new-links list.
                   For Each link In {road & "_001", road & "_001", road & "_003"}
                       PickLink(f, link)
                       ' The handler is given again on each pass, so each save answers Part.
                       Ui.OnForm(Function(x) x Is LansaZo.My.MyProject.Forms.fErrorNotComplete, Sub(x) CType(x, LansaZo.fErrorNotComplete).butPart.PerformClick())
                       f.buttonsurveystarted.PerformClick()
                       f.butSave.PerformClick()
                       Pump(100)
                   Next
                   Assert.Single(StatusRows(road & "_001"))
                   Dim row = File.ReadAllLines(Startup("StatusNewA.txt")).Single(Function(l) l.Contains("," & road & "_003,"))
                   Assert.Contains(",NEW-PART,", row)
                   Assert.EndsWith(",-23.1000000,29.2000000,-23.3000000,29.4000000", row)
               End Sub)
    End Sub

    ''' <summary>Fails if a blank or short line in StatusA.txt or StatusNewA.txt stops the save or loses the other rows.</summary>
    <Fact>
    Public Sub BlankLineInTheStatusListDoesNotStopTheSave()
        Ui.Run(Sub()
                   Dim f = Open9E()
                   Dim road = SetMap("BLK", 1, 2)
                   ' A valid row for _009, a blank line and a short line are seeded. Every seeded
                   ' line contains "," followed by RunId, so CleanUp removes them.
                   File.AppendAllLines(Startup("StatusA.txt"), {"CAPRICORN,POLOKWANE," & Village & "," & road & "_009,QUARETRA9E,0.000,0.100,DONE,2024-01-01", "", "x," & road})
                   File.AppendAllLines(Startup("StatusNewA.txt"), {"x," & road})
                   PickLink(f, road & "_001")
                   SaveDone(f)
                   Assert.Contains("x," & road, File.ReadAllLines(Startup("StatusNewA.txt")))
                   Assert.EndsWith(",DONE," & Format(Now, "yyyy-MM-dd"), StatusRows(road & "_001").Single())
                   ' The other rows must survive the rewrite, with the _009 row still present
                   ' exactly once.
                   Assert.Single(StatusRows(road & "_009"))
                   Assert.Equal(road & "_002", f.tLink.Text)
               End Sub)
    End Sub

    ''' <summary>Removes this run's saved files, photos and status rows.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs once per test, since xUnit creates a new instance of the class for each one.
        Ui.Run(AddressOf CleanUp)
    End Sub

    Private Shared Sub CleanUp()
        ' Debug and Camera are unticked so later tests start with fMain as a user would find it.
        Ui.Main().cbDebug.Checked = False
        Ui.Main().cbCamera.Checked = False
        Dim d = DataDir()
        If Directory.Exists(d) Then
            ' Removes every saved and inventory file whose name begins with this run's prefix.
            For Each fn In Directory.GetFiles(d, RunId & "*")
                File.Delete(fn)
            Next
            If Directory.Exists(Path.Combine(d, "Video", "Front")) Then
                ' Removes photo folders named after this run's links, together with their
                ' contents.
                For Each dn In Directory.GetDirectories(Path.Combine(d, "Video", "Front"), RunId & "*")
                    Directory.Delete(dn, True)
                Next
            End If
        End If
        For Each sf In {"StatusA.txt", "StatusNewA.txt"}
            If File.Exists(Startup(sf)) Then
                ' Keeps only lines without "," followed by RunId. A file left with no lines is
                ' deleted instead of being written back empty.
                Dim kept = File.ReadAllLines(Startup(sf)).Where(Function(l) Not l.Contains("," & RunId)).ToArray()
                If kept.Length = 0 Then File.Delete(Startup(sf)) Else File.WriteAllLines(Startup(sf), kept)
            End If
        Next
    End Sub
End Class
