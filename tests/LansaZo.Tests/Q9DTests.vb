''' <summary>
''' fQUARETRA9D (block pavements) driven from fMain as a user would. Each test works on its own
''' road's links and puts back the shared status lists and config file afterwards.
''' </summary>
Public Class Q9DTests
    Implements IDisposable

    ''' <summary>
    ''' Shared across every instance in the process and never reset, so two tests constructed in the
    ''' same second still get different road names: the first gets letter "A" (Chr(65)), the second
    ''' "B".
    ''' </summary>
    Private Shared nRoad As Integer = 0
    ''' <summary>
    ''' Prefix of every link name, data file and photo folder a test creates; Restore finds and
    ''' deletes this test's leftovers by matching this prefix.
    ''' </summary>
    Private ReadOnly road As String
    Private ReadOnly startup As String = Application.StartupPath
    ''' <summary>
    ''' Maps each entry of keptFiles to its text before the test, or to Nothing when the file did
    ''' not exist, so Restore can tell whether to rewrite the file or delete it.
    ''' </summary>
    Private ReadOnly kept As New Dictionary(Of String, String)
    ''' <summary>
    ''' Paths relative to Application.StartupPath; these files are shared by all tests, so each test
    ''' snapshots them and puts them back.
    ''' </summary>
    Private ReadOnly keptFiles As String() = {"StatusA.txt", "StatusNewA.txt", Path.Combine("resources", "configtmh12.cfg")}

    ''' <summary>
    ''' Builds the road name and snapshots the shared files on the UI thread before the test body
    ''' runs.
    ''' </summary>
    Public Sub New()
        nRoad += 1
        ' Example: the first instance created at 14:03:07 gets "Q9D140307A", so its links are
        ' "Q9D140307A_001" and so on.
        road = "Q9D" & Format(Now, "HHmmss") & Chr(64 + nRoad)
        Ui.Run(Sub()
                   For Each f As String In keptFiles
                       Dim p As String = Path.Combine(startup, f)
                       ' Nothing stands for "file absent", not for empty text, which
                       ' File.ReadAllText would return as "".
                       kept(f) = If(File.Exists(p), File.ReadAllText(p), Nothing)
                   Next
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' On the UI thread, where the forms' timers write these files too.
        Ui.Run(AddressOf Restore)
    End Sub

    ''' <summary>
    ''' Order matters: forms are disposed and finalized before the files are written back, so
    ''' nothing still open writes over the restored contents afterwards.
    ''' </summary>
    Private Sub Restore()
        ' The forms this test opened go, so the next test starts from fMain's button again.
        For Each fo As Form In {LansaZo.My.MyProject.Forms.m_fQUARETRA9D, LansaZo.My.MyProject.Forms.m_fMainGUI, LansaZo.My.MyProject.Forms.m_fBlock, LansaZo.My.MyProject.Forms.m_fErrorNotComplete}
            ' A form the test never touched has no instance; disposing one that has means the next
            ' access through My.Forms builds a fresh form.
            If fo IsNot Nothing Then fo.Dispose()
        Next
        ' Their fonts and bitmaps are finalized now, while this thread waits, not later while it draws
        ' (libgdiplus is not safe for both at once).
        GC.Collect()
        GC.WaitForPendingFinalizers()
        For Each f As String In keptFiles
            Dim p As String = Path.Combine(startup, f)
            ' The file did not exist before this test, so any copy now present was created during
            ' the test and is removed.
            If kept(f) Is Nothing Then
                If File.Exists(p) Then File.Delete(p)
            Else
                File.WriteAllText(p, kept(f))
            End If
        Next
        ' Today's data folder under the start-up path; data files for this road are found there by
        ' prefix.
        Dim data As String = Path.Combine(startup, "data", Format(Now, "yyyy-MM-dd"))
        ' DataFile turns "_" into "#", so "Q9D140307A_001" is saved as
        ' "Q9D140307A#001#QUARETRA9D#_PART.txt", which the pattern road & "#*" matches.
        For Each p As String In Directory.GetFiles(data, road & "#*")
            File.Delete(p)
        Next
        If Directory.Exists(Path.Combine(data, "Video", "Front")) Then
            ' Photo folders are named after the link with its underscore kept (see the photo
            ' test), hence road & "_*" here rather than "#".
            For Each p As String In Directory.GetDirectories(Path.Combine(data, "Video", "Front"), road & "_*")
                Directory.Delete(p, True)
            Next
        End If
    End Sub

#Region "helpers"
    ''' <summary>
    ''' Goes through the My.Forms default instance, which is created on first use and again after
    ''' Restore disposed it.
    ''' </summary>
    Private Shared ReadOnly Property Q9D As LansaZo.fQUARETRA9D
        Get
            Return LansaZo.My.MyProject.Forms.fQUARETRA9D
        End Get
    End Property

    Private Shared ReadOnly Property Gui As LansaZo.fMainGUI
        Get
            Return LansaZo.My.MyProject.Forms.fMainGUI
        End Get
    End Property

    ''' <summary>
    ''' Keeps the message loop running until done() is true or ms milliseconds have passed; a
    ''' timeout returns quietly, so callers must assert the state themselves.
    ''' </summary>
    Private Shared Sub Pump(ByVal ms As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim sw = Stopwatch.StartNew()
        ' done is checked only after the time test, so a predicate that is never true still ends
        ' after ms milliseconds.
        Do Until sw.ElapsedMilliseconds > ms OrElse (done IsNot Nothing AndAlso done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Ticks Debug on fMain and opens 9D with its button, then waits for its start-up reset.</summary>
    Private Shared Function Open() As LansaZo.fQUARETRA9D
        Dim m = Ui.Main()
        ' Debug is ticked before the form is opened, which later lets the survey accumulate a
        ' distance without a GPS (see the Start Survey test).
        m.cbDebug.Checked = True
        m.but9D.PerformClick()
        ' Waits up to three seconds for the form's klaargeload flag.
        Pump(3000, Function() Q9D.klaargeload)
        Assert.True(Q9D.Visible)
        Return Q9D
    End Function

    ''' <summary>The link name of number n on this test's road, e.g. "Q9D..._002".</summary>
    Private Function L(ByVal n As Integer) As String
        ' Format pads to three digits: n = 2 gives road & "_002", n = 14 gives road & "_014".
        Return road & "_" & Format(n, "000")
    End Function

    ''' <summary>
    ''' GRAPHICAL INTERFACE, then on the map: this road's links 001 (1234 m), 002 (800 m) and 004
    ''' (2500 m) are there, the user picks link n of village and presses LOAD (or CANCEL).
    ''' </summary>
    Private Sub PickLink(ByVal n As Integer, Optional ByVal village As String = "Ga Test", Optional ByVal cancel As Boolean = False)
        ' The map handler is registered before butGUI is clicked and disarmed after, so it acts
        ' only on the fMainGUI instance opened by this click.
        Dim f = Q9D
        Dim g = Gui
        Dim armed As Boolean = True
        Dim opened As Boolean = False
        ' Once armed is False the predicate holds for any form and the handler returns without
        ' doing anything, so a later form is left alone.
        Ui.OnForm(Function(x) x Is g OrElse Not armed,
                  Sub(x)
                      If Not armed Then Return
                      opened = True
                      If cancel Then
                          g.butCancel.PerformClick()
                          Return
                      End If
                      ' Waits until the map's Timer1 is disabled before filling its arrays, so
                      ' these values are written after that timer has stopped.
                      Ui.Pump(Function() Not g.Timer1.Enabled)
                      ' There is no link 003, which is why Next from 002 lands on 004 and Prev
                      ' from 004 lands on 002.
                      Dim nums = {1, 2, 4}
                      Dim lens = {1234, 800, 2500}
                      g.nLinks = 3
                      For k As Integer = 1 To 3
                          g.gps_Link(k) = L(nums(k - 1))
                          ' Start coordinates go under index k and end coordinates under 10 + k;
                          ' for k = 1 the link runs from (-23.91, 29.41) to (-23.92, 29.42).
                          g.gps_Lat(k) = -23.9 - k / 100 : g.gps_Lat(10 + k) = -23.91 - k / 100
                          g.gps_Lon(k) = 29.4 + k / 100 : g.gps_Lon(10 + k) = 29.41 + k / 100
                          ' Columns 0 and 1 hold the same indexes k and 10 + k used for the
                          ' coordinates above, and column 2 holds the length in metres.
                          g.Links(k, 0) = k
                          g.Links(k, 1) = 10 + k
                          g.Links(k, 2) = lens(k - 1)
                          ' nSelectedLink is the position in these arrays, not the link number:
                          ' picking n = 4 sets it to 3.
                          If nums(k - 1) = n Then g.nSelectedLink = k
                      Next
                      g.LSelectedLink.Text = L(n)
                      g.LSelectedPlace.Text = village
                      g.labDistrict.Text = "CAPRICORN"
                      ' The form takes the local municipality from this file name; the link test
                      ' expects "POLOKWANE" in tLM.
                      g.labLM.Text = "D-POLOKWANE_LINKS.shp"
                      g.butDone.PerformClick()
                  End Sub)
        ' The GRAPHICAL INTERFACE button sits on TabPage1, which is selected first as a user
        ' would.
        f.TabControl1.SelectedTab = f.TabPage1
        f.butGUI.PerformClick()
        ' By now the click has returned, so the map has either been handled or never opened.
        armed = False
        Assert.True(opened, "the map did not open")
        Assert.True(f.Enabled, "the form stays disabled after the map")
    End Sub

    ''' <summary>A mouse click on a tile (PictureBox), as the designer's Click handlers receive it.</summary>
    Private Shared Sub ClickTile(ByVal tile As Control, Optional ByVal button As MouseButtons = MouseButtons.Left)
        ' PictureBox has no PerformClick, so the protected Control.OnClick is invoked through
        ' reflection.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' A MouseEventArgs is passed so that handlers reading the mouse button see Left or Right;
        ' 1 click at point (2, 2) with no wheel delta.
        onClick.Invoke(tile, New Object() {New MouseEventArgs(button, 1, 2, 2, 0)})
    End Sub

    Private Shared Function DataFile(ByVal link As String, ByVal suffix As String) As String
        ' Example: link "Q9D140307A_001" with suffix "PART" gives tDataDirectoryData &
        ' "\Q9D140307A#001#QUARETRA9D#_PART.txt".
        Return Ui.Main().tDataDirectoryData.Text & "\" & link.Replace("_", "#") & "#QUARETRA9D#_" & suffix & ".txt"
    End Function

    Private Shared Function StatusLines(ByVal name As String, ByVal link As String) As String()
        Dim p As String = Path.Combine(Application.StartupPath, name)
        If Not File.Exists(p) Then Return {}
        ' The link is the fourth comma field (index 3). Lines with fewer than four fields are
        ' skipped, and a missing file gives an empty array rather than an error.
        Return File.ReadAllLines(p).Where(Function(s) s.Split(","c).Length > 3 AndAlso s.Split(","c)(3) = link).ToArray()
    End Function

    ''' <summary>Start Survey, as the user does before SAVE.</summary>
    Private Shared Sub StartSurvey(ByVal f As LansaZo.fQUARETRA9D)
        f.TabControl1.SelectedTab = f.TabPage1
        f.buttonsurveystarted.PerformClick()
        ' The form's own flag is checked, because the click is refused when no link is selected
        ' (see the Start Survey test).
        Assert.True(f.bsurveystarted)
    End Sub

    ''' <summary>
    ''' SAVE. When the not-complete list opens, its items are handed back and answer is clicked
    ''' (butPart, butConstr or butBack); Nothing if the list did not open.
    ''' </summary>
    Private Shared Function Save(ByVal f As LansaZo.fQUARETRA9D, Optional ByVal answer As Func(Of LansaZo.fErrorNotComplete, Button) = Nothing) As List(Of String)
        Dim dlg = LansaZo.My.MyProject.Forms.fErrorNotComplete
        Dim listed As List(Of String) = Nothing
        Dim armed As Boolean = True
        ' Once SAVE has returned, the next tick drops this handler whether or not the list opened.
        Ui.OnForm(Function(x) x Is dlg OrElse Not armed,
                  Sub(x)
                      If Not armed Then Return
                      ' The items are copied before any button is clicked, since the answer closes
                      ' the list.
                      listed = dlg.ListBox1.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToList()
                      ' With no answer given, BACK TO THE FORM is clicked, which writes nothing.
                      If answer Is Nothing Then dlg.butBack.PerformClick() Else answer(dlg).PerformClick()
                  End Sub)
        f.butSave.PerformClick()
        ' listed stays Nothing when SAVE found nothing missing and the list never opened.
        armed = False
        Return listed
    End Function

    ''' <summary>Every F8-F14 row answered "degree 0" (none), which needs no extent.</summary>
    Private Shared Sub RateAllNone(ByVal f As LansaZo.fQUARETRA9D)
        f.TabControl1.SelectedTab = f.TabPage3
        ' One degree-0 tile for each of the seven rows F8 to F14; bcbsd0 is the F8 row, as the VCI
        ' test shows.
        For Each t In {f.bcbsd0, f.bcld0, f.bf10d0, f.bf11d0, f.bf12d0, f.bf13d0, f.bf14d0}
            ClickTile(t)
        Next
    End Sub
#End Region

    <Fact>
    Public Sub OpensFromMainWithConfigAndFullVCI()
        Ui.Run(Sub()
                   Dim f = Open()
                   Assert.Equal("QUARETRA9D", Ui.Main().labQUARETRAType.Text)
                   Assert.Equal("Not Selected", f.tLink.Text)
                   Assert.Equal("100.0", f.LVCI.Text)
                   Assert.Equal(Format(Now, "yyyy-MM-dd"), f.lDate.Text)
                   Assert.True(f.cInventory.Items.Count > 0)
                   ' The default radio choices a fresh form is expected to start with.
                   Assert.True(f.rbTR1.Checked And f.rbBS1.Checked And f.rbSH0.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingALinkOnTheMapFillsTheLinkAndCancelKeepsIt()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(2)
                   Assert.Equal(L(2), f.tLink.Text)
                   Assert.Equal("Ga Test", f.tVillageName.Text)
                   Assert.Equal("CAPRICORN", f.tDistrict.Text)
                   Assert.Equal("POLOKWANE", f.tLM.Text)
                   ' Kilometres with three decimals from the map length: 800 m gives "0.800".
                   Assert.Equal("0.000", f.tStartkm.Text)
                   Assert.Equal("0.800", f.tEndkm.Text)
                   Assert.True(f.ButNextLink.Enabled And f.ButPrevLink.Enabled)

                   ' CANCEL on the map keeps the form as it was; LOAD afterwards works again.
                   PickLink(4, cancel:=True)
                   Assert.Equal(L(2), f.tLink.Text)
                   PickLink(1)
                   Assert.Equal(L(1), f.tLink.Text)
                   ' 1234 m gives an end km of "1.234".
                   Assert.Equal("1.234", f.tEndkm.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextAndPrevStepToTheNeighbouringLinksOfTheRoad()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(2)
                   f.ButNextLink.PerformClick()
                   Assert.Equal(L(4), f.tLink.Text)        ' 003 is not on the map
                   Assert.Equal("2.500", f.tEndkm.Text)
                   Assert.Equal(L(4), Gui.LSelectedLink.Text)
                   f.ButPrevLink.PerformClick()
                   ' Two steps back: 004, then 002, then 001.
                   f.ButPrevLink.PerformClick()
                   Assert.Equal(L(1), f.tLink.Text)
                   Assert.Equal("1.234", f.tEndkm.Text)
                   ' Set up before the click, since the message box would otherwise block; the
                   ' returned function later gives the box's text.
                   Dim msg = Ui.CloseNextMessageBox()
                   f.ButPrevLink.PerformClick()
                   Assert.Equal("No more links for this road", msg())
                   Assert.Equal(L(1), f.tLink.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartSurveyCountsDebugDistanceIntoTheInventoryLog()
        Ui.Run(Sub()
                   Dim f = Open()
                   ' The reset clears the link, so Start Survey must be refused with a message.
                   f.butreset.PerformClick()
                   Dim msg = Ui.CloseNextMessageBox()
                   f.buttonsurveystarted.PerformClick()
                   Assert.Equal("Reselect A Link", msg())
                   Assert.False(f.bsurveystarted)

                   PickLink(1)
                   StartSurvey(f)
                   Assert.False(f.butExit.Enabled)
                   Assert.False(f.ButNextLink.Visible)
                   ' Gives the debug distance 1.5 seconds to grow past 0.01 before it is read.
                   Pump(1500)
                   ' Val takes the leading number of the label text; the text itself is the
                   ' failure message.
                   Assert.True(Val(f.ltotalafstand.Text) > 0.01, f.ltotalafstand.Text)
                   Dim lines = File.ReadAllLines(DataFile(L(1), "INVENTORY"))
                   ' The first line of the INVENTORY log is written by Start Survey.
                   Assert.StartsWith("Survey Started,", lines(0))
                   Assert.Contains(lines, Function(s) s.StartsWith("Distance,"))

                   ' "Get from GPS" takes the distance driven as the end km.
                   f.Button4.PerformClick()
                   Assert.Equal(f.ltotalafstand.Text, f.tEndkm.Text)
                   ' The reset ends the survey so that the form is left idle for disposal.
                   f.butreset.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInventoryItemAppendsItToTheLinksLog()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(1)
                   StartSurvey(f)
                   f.TabControl1.SelectedTab = f.TabPage6
                   ' Index 1 picks the second inventory item; its text is compared with the log
                   ' line.
                   f.cInventory.SelectedIndex = 1
                   Dim item As String = f.cInventory.Text
                   f.loginvitem.PerformClick()
                   Dim last = File.ReadAllLines(DataFile(L(1), "INVENTORY")).Last()
                   Assert.StartsWith(item & ",", last)
                   ' The log line must have exactly six comma-separated fields.
                   Assert.Equal(6, last.Split(","c).Length)
                   Assert.StartsWith(item & ",", CStr(f.lloginv.Items(f.lloginv.Items.Count - 1)))
                   f.butreset.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingTilesChangesTheVCI()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(1)
                   f.TabControl1.SelectedTab = f.TabPage3
                   ' Up to three clicks count on one degree tile; more stay at three.
                   For i As Integer = 1 To 4
                       ClickTile(f.bcbsd2)
                   Next
                   ' dbutton is indexed by row (8 to 14) and then by degree.
                   Assert.Equal(3, f.dbutton(8, 2))
                   ClickTile(f.bcbse3)
                   ' After one extent tile, the row label shows the chosen degree, 2, as "2.0".
                   Assert.Equal("2.0", f.LF8d.Text)
                   Assert.Equal(3, f.dbuttonExtent(8))
                   Dim one As Double = f.rVCI
                   Assert.True(one < 100, CStr(one))
                   ClickTile(f.bf13d4)
                   ClickTile(f.bf13e5)
                   ' A worse F13 rating must lower the VCI below the value with F8 alone.
                   Assert.True(f.rVCI < one)
                   ' The label shows rVCI to one decimal with the "#0.0" format.
                   Assert.Equal(Format(f.rVCI, "#0.0"), f.LVCI.Text)

                   ' A right click takes the count back down; degree 0 clears the row's extent.
                   ClickTile(f.bf13d4, MouseButtons.Right)
                   ' One right click undoes one left click: 1 goes to 0.
                   Assert.Equal(0, f.dbutton(13, 4))
                   ClickTile(f.bcbsd0)
                   Assert.Equal(0, f.dbuttonExtent(8))
                   ' With F13 at zero and F8 cleared, the VCI is back to 100.
                   Assert.Equal("100.0", f.LVCI.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsPartThroughTheNotCompleteList()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(1)
                   StartSurvey(f)
                   f.tEndDesc.Text = "Bridge"

                   ' BACK TO THE FORM writes nothing.
                   Dim listed = Save(f)
                   ' The missing fields are listed as section -> field (-> value) paths.
                   Assert.Contains("Road Segment Information -> Start Description", listed)
                   Assert.Contains("Engineering Assessment -> Spalled/Cracked/Broken Blocks Degree -> Not Selected", listed)
                   Assert.False(File.Exists(DataFile(L(1), "PART")))
                   Assert.Equal(L(1), f.tLink.Text)

                   ' PART saves the incomplete link.
                   listed = Save(f, Function(d) d.butPart)
                   Assert.NotNull(listed)
                   Assert.True(File.Exists(DataFile(L(1), "PART")))
                   ' The status line has these fields: district, LM, village, link, type, start
                   ' km, end km, state and today's date; it is the only line for this link.
                   Assert.Equal({"CAPRICORN,POLOKWANE,Ga Test," & L(1) & ",QUARETRA9D,0.000,1.234,PART," & Format(Now, "yyyy-MM-dd")}, StatusLines("StatusA.txt", L(1)))
                   Assert.Contains("Survey Ended,", File.ReadAllText(DataFile(L(1), "INVENTORY")))

                   ' The save moves on to the next link, which starts where this one ended.
                   Assert.Equal(L(2), f.tLink.Text)
                   Assert.Equal("1.234", f.tStartkm.Text)
                   Assert.Equal("Bridge", f.tStartDesc.Text)
                   Assert.False(f.bsurveystarted)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsDoneWhenComplete()
        Ui.Run(Sub()
                   ' The road type (hidden on the form) comes only from the config file.
                   File.WriteAllLines(Path.Combine(Application.StartupPath, "resources", "configtmh12.cfg"),
                                      {"Evaluator=None", "Road Width=7.4", "Road Type=Block", "Shoulder Width=", "DM=CAPRICORN", "LM=ALL", "LMs=None", "LINK=Not Selected"})
                   Dim f = Open()
                   PickLink(2)
                   StartSurvey(f)
                   f.tStartDesc.Text = "T: T-Junction "
                   f.tEndDesc.Text = "School"
                   f.tAssessor.Text = "Tester"
                   RateAllNone(f)
                   Dim listed = Save(f)
                   ' Nothing means the not-complete list never opened, because every required
                   ' field was filled.
                   Assert.Null(listed)
                   Dim text = File.ReadAllText(DataFile(L(2), "DONE"))
                   Assert.Contains("End Description=School", text)
                   Assert.Contains("Assessor=Tester", text)
                   Assert.Equal({"CAPRICORN,POLOKWANE,Ga Test," & L(2) & ",QUARETRA9D,0.000,0.800,DONE," & Format(Now, "yyyy-MM-dd")}, StatusLines("StatusA.txt", L(2)))
                   ' The next link after 002 is 004.
                   Assert.Equal(L(4), f.tLink.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopeningASavedLinkBringsItsAnswersBack()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(1)
                   StartSurvey(f)
                   f.tRoadNo.Text = "R12"
                   f.tRoadName.Text = "Main Street"
                   f.tBT.Text = "80"
                   f.tEndDesc.Text = "Bridge"
                   f.rbTR3.Checked = True
                   f.rbLP3.Checked = True
                   f.rbSH4.Checked = True
                   f.cbRQ2.Checked = True
                   f.cbRQ4.Checked = True
                   f.cbOP1.Checked = True
                   f.tAttentionOther.Text = "Loose blocks"
                   f.TabControl1.SelectedTab = f.TabPage3
                   ClickTile(f.bf13d2)
                   ClickTile(f.bf13e4)
                   Dim vci As String = f.LVCI.Text
                   ' PART keeps the answers in the link's PART file for reloading.
                   Save(f, Function(d) d.butPart)
                   Assert.Equal(L(2), f.tLink.Text)
                   ' The new link starts with the text fields and radio buttons cleared.
                   Assert.Equal("", f.tRoadName.Text)
                   Assert.False(f.rbTR3.Checked)

                   ' Going back to 001 must reload everything from the PART file just written.
                   f.ButPrevLink.PerformClick()
                   Assert.Equal(L(1), f.tLink.Text)
                   Assert.Equal("R12", f.tRoadNo.Text)
                   Assert.Equal("Main Street", f.tRoadName.Text)
                   Assert.Equal("80", f.tBT.Text)
                   Assert.Equal("Bridge", f.tEndDesc.Text)
                   Assert.Equal("Loose blocks", f.tAttentionOther.Text)
                   Assert.True(f.rbTR3.Checked And f.rbLP3.Checked And f.rbSH4.Checked)
                   Assert.True(f.cbRQ2.Checked And f.cbRQ4.Checked And f.cbOP1.Checked)
                   Assert.False(f.cbRQ1.Checked Or f.cbRQ3.Checked)
                   ' One click on the degree-2 tile counts 1; the extent comes back as 4.
                   Assert.Equal(1, f.dbutton(13, 2))
                   Assert.Equal(4, f.dbuttonExtent(13))
                   Assert.Equal("2.0", f.LF13d.Text)
                   ' The reloaded ratings must give the same VCI as before the save.
                   Assert.Equal(vci, f.LVCI.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoSavesUnderTheLinksFolderWhenTheCameraIsOn()
        Ui.Run(Sub()
                   ' Camera ticked on fMain before the form is made, which copies the setting.
                   Dim m = Ui.Main()
                   m.cbCamera.Checked = True
                   ' Waits until the video player delivers a frame, so the camera is actually
                   ' running when the form opens.
                   Ui.Pump(Function() m.VideoSourcePlayer1.GetCurrentVideoFrame() IsNot Nothing)
                   Try
                       Dim f = Open()
                       Assert.True(f.ButPhoto.Visible)
                       Dim msg = Ui.CloseNextMessageBox()
                       f.ButPhoto.PerformClick()
                       ' With no link chosen, the photo is refused with this message.
                       Assert.Equal("Please select a Link", msg())

                       PickLink(1)
                       f.ButPhoto.PerformClick()
                       ' The photo folder keeps the link name with its underscore, the form that
                       ' Restore deletes by road & "_*".
                       Dim folder As String = m.tDataDirectoryData.Text & "\Video\Front\" & L(1)
                       Assert.True(Directory.Exists(folder))
                       Assert.True(File.Exists(folder & "\" & L(1) & "_0000.000.jpg"))
                       Assert.StartsWith("Captured Image to : ", f.tStatus.Text)
                   Finally
                       ' The camera is unticked even when an assertion fails, so later tests open
                       ' without it.
                       m.cbCamera.Checked = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPutsTheFormBackToItsStart()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(1)
                   f.tRoadName.Text = "Main Street"
                   f.rbTR3.Checked = True
                   f.cbSH1.Checked = True
                   f.TabControl1.SelectedTab = f.TabPage3
                   ClickTile(f.bcbsd2)
                   ClickTile(f.bcbse3)
                   ' The reset must clear the link, text, radio buttons, check boxes and ratings,
                   ' and go back to the first tab.
                   f.butreset.PerformClick()
                   Assert.Equal("Not Selected", f.tLink.Text)
                   Assert.Equal("", f.tRoadName.Text)
                   Assert.True(f.rbTR1.Checked)
                   Assert.False(f.cbSH1.Checked)
                   Assert.Equal(0, f.dbutton(8, 2))
                   Assert.Equal("100.0", f.LVCI.Text)
                   Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitWritesTheConfigAndCloses()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.tAssessor.Text = "Exit Tester"
                   ' Exit must write the config and hide the form.
                   f.butExit.PerformClick()
                   Assert.False(f.Visible)
                   Dim cfg = File.ReadAllLines(Path.Combine(Application.StartupPath, "resources", "configtmh12.cfg"))
                   Assert.Contains("Evaluator=Exit Tester", cfg)
                   ' The config must still have eight lines, as in the file written by the config
                   ' test.
                   Assert.Equal(8, cfg.Length)
               End Sub)
    End Sub

#Region "slips"
    <Fact>
    Public Sub SavedRowsF8ToF14CarryTheBlockPavementNames()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(1)
                   StartSurvey(f)
                   f.TabControl1.SelectedTab = f.TabPage3
                   ClickTile(f.bf13d3)
                   ClickTile(f.bf13e2)
                   ClickTile(f.bf12d1)
                   ClickTile(f.bf12e5)
                   Save(f, Function(d) d.butPart)
                   Dim lines = File.ReadAllLines(DataFile(L(1), "PART"))
                   ' Row 13 is saved as Pothole/Patching/Reinstatements and row 12 as Rutting.
                   Assert.Contains("Pothole/Patching/Reinstatements (Degree)=3", lines)
                   Assert.Contains("Pothole/Patching/Reinstatements (Extent)=2", lines)
                   Assert.Contains("Rutting (Degree)=1", lines)
                   Assert.Contains("Rutting (Extent)=5", lines)
                   ' Every row from F8 to F14 writes both a Degree and an Extent line named after
                   ' its label.
                   For Each label In {f.LabelF8, f.LabelF9, f.LabelF10, f.LabelF11, f.LabelF12, f.LabelF13, f.LabelF14}
                       Assert.Contains(lines, Function(s) s.StartsWith(label.Text & " (Degree)="))
                       Assert.Contains(lines, Function(s) s.StartsWith(label.Text & " (Extent)="))
                   Next

                   ' Read back under the same names: the named extent wins over the grid row.
                   File.WriteAllLines(DataFile(L(1), "PART"), lines.Select(Function(s) If(s.StartsWith("Pothole/Patching/Reinstatements (Extent)="), "Pothole/Patching/Reinstatements (Extent)=4", s)))
                   f.ButPrevLink.PerformClick()
                   Assert.Equal(L(1), f.tLink.Text)
                   Assert.Equal(4, f.dbuttonExtent(13))
                   ' The F12 extent is read back unchanged as 5.
                   Assert.Equal(5, f.dbuttonExtent(12))
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusNewALineKeepsTheLinksCoordinates()
        Ui.Run(Sub()
                   Dim f = Open()
                   File.WriteAllLines(Path.Combine(Application.StartupPath, "StatusNewA.txt"),
                                      {"CAPRICORN,POLOKWANE,Mankweng," & L(1) & ",QUARETRA9D,0,1.2,TODO,2026-01-01,-23.9000000,29.4000000,-23.9100000,29.4100000"})
                   PickLink(1, "Mankweng")
                   StartSurvey(f)
                   Save(f, Function(d) d.butPart)
                   ' The saved line becomes NEW-PART with the map's km and today's date, and keeps
                   ' the four coordinates as they were.
                   Assert.Equal({"CAPRICORN,POLOKWANE,Mankweng," & L(1) & ",QUARETRA9D,0.000,1.234,NEW-PART," & Format(Now, "yyyy-MM-dd") & ",-23.9000000,29.4000000,-23.9100000,29.4100000"},
                                StatusLines("StatusNewA.txt", L(1)))
                   ' A link listed in StatusNewA.txt gets no line in StatusA.txt.
                   Assert.Empty(StatusLines("StatusA.txt", L(1)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingAgainInAVillageWithASpaceReplacesItsStatusLine()
        Ui.Run(Sub()
                   Dim f = Open()
                   PickLink(2, "Ga Test")
                   StartSurvey(f)
                   Save(f, Function(d) d.butPart)
                   PickLink(2, "Ga Test")
                   StartSurvey(f)
                   Save(f, Function(d) d.butConstr)
                   ' After PART and then CONSTR on the same link in "Ga Test", exactly one status
                   ' line remains, and it holds CONSTR.
                   Dim lines = StatusLines("StatusA.txt", L(2))
                   Assert.Equal(1, lines.Length)
                   Assert.Contains(",CONSTR,", lines(0))
               End Sub)
    End Sub
#End Region
End Class
