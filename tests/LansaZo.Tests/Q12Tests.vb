Imports System.IO
Imports System.Threading

''' <summary>
''' fQUARETRA12 (gravel roads) and fPrint, driven from fMain's "QUARETRA 12" button as a user
''' would. Each test uses its own road (Q12x_NNN) in the village "Q12 Village" and removes that
''' road's files and status lines first.
''' </summary>
Public Class Q12Tests
    ''' <summary>
    ''' PickLink writes this into the map's place label and the expected status lines put it between
    ''' the LM and the link, so the space inside it is part of each status line the tests compare.
    ''' </summary>
    Private Const Village As String = "Q12 Village"

    ''' <summary>
    ''' The form is read through My.Forms on each access, so after Open sets the default instance to
    ''' Nothing and fMain's button builds a new one, this returns the new form rather than a
    ''' disposed one.
    ''' </summary>
    Private Shared ReadOnly Property Q12 As LansaZo.fQUARETRA12
        Get
            Return LansaZo.My.MyProject.Forms.fQUARETRA12
        End Get
    End Property

    ''' <summary>The data folder fMain names, as a path of this platform.</summary>
    Private Shared Function DataDir() As String
        ' fMain keeps the folder with backslash separators; swapping each for the platform
        ' separator lets the same text work with Path and Directory calls on a system whose
        ' separator is '/'.
        Return Ui.Main().tDataDirectoryData.Text.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>Lets timers and paints run for up to ms, or until done() holds.</summary>
    Private Shared Sub Pump(ByVal ms As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim t0 As Integer = Environment.TickCount
        While Environment.TickCount - t0 < ms
            ' DoEvents handles pending messages, so form timers tick and paints run while the test
            ' thread waits here.
            Application.DoEvents()
            ' done is checked after the messages are handled, so a condition set by a tick returns
            ' at once; with done left Nothing the wait lasts the full ms.
            If done IsNot Nothing AndAlso done() Then Return
            ' Sleeping between passes keeps the loop from spinning, so a condition is noticed
            ' within about 10 ms of becoming true.
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Removes what an earlier run left for this road: data files, photos, status lines.</summary>
    Private Shared Sub Forget(ByVal road As String)
        ' Data files are named road#link#..., e.g. Q12W#010#QUARETRA12#_PART.txt, so the pattern
        ' road#* removes the files of each link on the road.
        For Each f In Directory.GetFiles(DataDir(), road & "#*")
            File.Delete(f)
        Next
        ' Photos sit in one folder per link under Video/Front, named road_link such as Q12C_010,
        ' so road_* matches them and Delete with True removes the files inside as well.
        Dim photos As String = Path.Combine(DataDir(), "Video", "Front")
        If Directory.Exists(photos) Then
            For Each d In Directory.GetDirectories(photos, road & "_*")
                Directory.Delete(d, True)
            Next
        End If
        ' StatusA.txt lives beside the program, not in the data folder, and other tests and roads
        ' share it, so it is rewritten without this road's lines instead of being deleted.
        Dim status As String = Path.Combine(Application.StartupPath, "StatusA.txt")
        If File.Exists(status) Then
            ' A status line holds the link as one comma-separated column, e.g.
            ' ",Q12W_010,QUARETRA12,"; matching ",road_" drops any link of this road and keeps
            ' other roads' lines and blank lines.
            File.WriteAllLines(status, File.ReadAllLines(status).Where(Function(l) Not l.Contains("," & road & "_")).ToArray())
        End If
    End Sub

    ''' <summary>
    ''' Opens fQUARETRA12 afresh from fMain's button, with debug distance and GPS set first as the
    ''' user would, and waits for its first reset.
    ''' </summary>
    Private Shared Function Open(ByVal road As String, Optional ByVal debug As Boolean = False, Optional ByVal gps As Boolean = False) As LansaZo.fQUARETRA12
        Dim m = Ui.Main()
        ' Cleanup comes before the form opens, so files left by an earlier run cannot be read back
        ' as this run's answers or status.
        Forget(road)
        ' Debug and GPS are set before the click so that the new form sees them while it opens.
        m.cbDebug.Checked = debug
        m.bUseGPS = gps
        ' Setting the default instance to Nothing disposes the previous form, so the button shows
        ' a new one whose Load runs again instead of keeping an earlier test's answers.
        LansaZo.My.MyProject.Forms.fQUARETRA12 = Nothing
        m.but12.PerformClick()
        Dim q = Q12
        ' The wait ends once Timer2 is no longer enabled, or after 3 s; the form is returned
        ' either way, so a slow reset surfaces as failed asserts rather than a hang.
        Pump(3000, Function() Not q.Timer2.Enabled)
        Return q
    End Function

    ''' <summary>Closes the form and the map (whose link table PickLink filled), and switches debug and GPS off again.</summary>
    Private Shared Sub Done()
        ' Setting a default instance to Nothing disposes that form, and the next access through
        ' My.Forms builds a new one for the next test.
        LansaZo.My.MyProject.Forms.fQUARETRA12 = Nothing
        LansaZo.My.MyProject.Forms.fMainGUI = Nothing
        ' fMain stays open across tests, so its debug box and GPS flag are put back here or the
        ' next Open would start with them on.
        Ui.Main().cbDebug.Checked = False
        Ui.Main().bUseGPS = False
    End Sub

    ''' <summary>
    ''' GRAPHICAL INTERFACE: the map dialog answers as a user picking link on a road of three links
    ''' (road_010, road_020, road_030) in VHEMBE / MAKHADO, then LOAD.
    ''' </summary>
    Private Shared Sub PickLink(ByVal q As LansaZo.fQUARETRA12, ByVal link As String)
        ' The road is the text before the first underscore, e.g. Q12G_020 gives Q12G; the three
        ' links built below reuse it.
        Dim road As String = link.Split("_"c)(0)
        Ui.OnForm(Function(f) TypeOf f Is LansaZo.fMainGUI,
                  Sub(f)
                      Dim g = CType(f, LansaZo.fMainGUI)
                      ' Waits up to 3 s for the map's Timer1 to stop before its link fields are
                      ' written.
                      Pump(3000, Function() Not g.Timer1.Enabled)
                      g.nLinks = 3
                      For i As Integer = 1 To 3
                          ' Link i has two points, 2i-1 and 2i, both named road_0i0; for i = 2
                          ' that makes points 3 and 4 named Q12G_020.
                          g.gps_Link(2 * i - 1) = road & "_0" & i & "0" : g.gps_Link(2 * i) = g.gps_Link(2 * i - 1)
                          ' Latitudes step down 0.01 per point, so link i ends where link i+1
                          ' starts: link 1 runs -23.01 to -23.02, link 2 -23.02 to -23.03, link 3
                          ' -23.03 to -23.04; longitudes rise the same way from 30.01.
                          g.gps_Lat(2 * i - 1) = -23 - i / 100 : g.gps_Lat(2 * i) = -23 - (i + 1) / 100
                          g.gps_Lon(2 * i - 1) = 30 + i / 100 : g.gps_Lon(2 * i) = 30 + (i + 1) / 100
                          ' Links(i, 0) and Links(i, 1) index the start and end points; Links(i,
                          ' 2) = 1000 + 234i gives 1234, 1468 and 1702, which the form shows as
                          ' End km 1.234, 1.468 and 1.702.
                          g.Links(i, 0) = 2 * i - 1 : g.Links(i, 1) = 2 * i : g.Links(i, 2) = 1000 + 234 * i
                          ' Point 2i carries link i's name, so a picked name sets nSelectedLink to
                          ' its 1-based index, e.g. Q12G_020 gives 2; a name outside the three
                          ' leaves the index as it was.
                          If g.gps_Link(2 * i) = link Then g.nSelectedLink = i
                      Next
                      ' Link, place, district and LM labels are what the form takes back on LOAD:
                      ' tLink, tVillageName, tDistrict and tLM show them afterwards.
                      g.LSelectedLink.Text = link
                      g.LSelectedPlace.Text = Village
                      g.labDistrict.Text = "VHEMBE"
                      g.labLM.Text = "MAKHADO"
                      g.butDone.PerformClick()
                  End Sub)
        ' The handler is set up first and the button clicked after it, so the handler is in place
        ' when the map form opens.
        q.butGUI.PerformClick()
    End Sub

    ''' <summary>Answers every field and rating on both tabs, as the "how to try it" steps do.</summary>
    Private Shared Sub Answer(ByVal q As LansaZo.fQUARETRA12, ByVal endkm As String)
        ' These values pass SAVE's checks, as the complete-save test shows; single tests then
        ' blank one of them to get one listed item.
        q.tevaluator.Text = "Tester"
        q.tRoadWidth.Text = "6.5"
        q.tstartdesc.Text = "Bridge"
        q.tenddesc.Text = "School"
        ' The type is set by text here; SaveWithoutTypeListsIt clears it with SelectedIndex = -1
        ' to get Type Missing.
        q.ctype1.Text = "Gravel"
        q.tendkm.Text = endkm
        ' The rating buttons sit on two tab pages; each page is selected before its buttons are
        ' clicked, and the first page is left selected at the end.
        q.TabControl1.SelectTab(0)
        ' GQn1, GQl2, RP1 and DR2 here with RQ1 below give the VGI of 65.0 seen in the ratings
        ' test; the saved file records GQn1 as GRAVEL_QUANTITY=SUFFICIENT and RQ1 as GOOD(100KMH).
        For Each b In {q.ButGP3, q.ButM1, q.ButGQn1, q.ButGQl2, q.ButRP1, q.ButDR2}
            b.PerformClick()
        Next
        q.TabControl1.SelectTab(1)
        q.ButRQ1.PerformClick()
        q.tcomments.Text = "Fine"
        q.TabControl1.SelectTab(0)
    End Sub

    ''' <summary>
    ''' Clicks SAVE. If the incomplete list opens, takes its lines and answers PART (or BACK).
    ''' Returns the lines listed: none when the answers were complete.
    ''' </summary>
    Private Shared Function Save(ByVal q As LansaZo.fQUARETRA12, Optional ByVal part As Boolean = True) As List(Of String)
        ' The timer's handler fills this list on the UI thread while SAVE's click is still
        ' running; it is read only after that click returns.
        Dim listed As New List(Of String)
        ' A Windows Forms timer ticks through the message loop on the UI thread, so it can reach
        ' the incomplete-list dialog while the SAVE click has not yet returned.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                ' OpenForms is copied with ToList first, because clicking PART or
                                ' BACK closes the dialog and would change the collection during
                                ' enumeration.
                                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                    Dim d = TryCast(f, LansaZo.fErrorNotComplete)
                                    ' Only a visible fErrorNotComplete counts, so a hidden
                                    ' instance left from an earlier save is not answered again.
                                    If d IsNot Nothing AndAlso d.Visible Then
                                        ' Stopping before answering keeps a later tick from
                                        ' reading or clicking the same dialog twice.
                                        tm.Stop()
                                        listed.AddRange(d.ListBox1.Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                                        ' PART goes on to save the answers as _PART; after BACK
                                        ' the test using it finds no _DONE file.
                                        If part Then d.butPart.PerformClick() Else d.butBack.PerformClick()
                                    End If
                                Next
                            End Sub
        tm.Start()
        q.ButSave.PerformClick()
        ' With complete answers the dialog never shows, the handler never adds a line, and an
        ' empty list is returned.
        tm.Stop()
        tm.Dispose()
        Return listed
    End Function

    Private Shared Function Lines(ByVal name As String) As String()
        ' Reads a data-folder file by name, e.g. Q12W#010#QUARETRA12#_PART.txt; a missing file
        ' throws and so fails the test.
        Return File.ReadAllLines(Path.Combine(DataDir(), name))
    End Function

    Private Shared Function StatusLines(ByVal link As String) As String()
        Dim status = Path.Combine(Application.StartupPath, "StatusA.txt")
        If Not File.Exists(status) Then Return {}
        ' The link is matched between commas, so Q12W_010 finds its own line but not one for
        ' Q12W_0100; with no status file an empty array comes back, which Assert.Empty accepts.
        Return File.ReadAllLines(status).Where(Function(l) l.Contains("," & link & ",")).ToArray()
    End Function

    Private Shared Function Today() As String
        ' Status lines end with the save date as yyyy-MM-dd, so expected lines are built with
        ' today's date in the same form.
        Return Format(Now, "yyyy-MM-dd")
    End Function

    ''' <summary>Starts the survey and lets the distance run to at least km.</summary>
    Private Shared Sub Survey(ByVal q As LansaZo.fQUARETRA12, ByVal km As Double)
        ' Once started, the button's caption reads End Survey, as the inventory test asserts.
        q.buttonsurveystarted.PerformClick()
        ' The label reads Survey Not Started before a survey; the pattern *#.### waits for a
        ' number with three decimals such as 0.012, and Val then compares it with km, so km = 0
        ' ends the wait at the first number; after 5 s the test goes on regardless.
        Pump(5000, Function() q.ltotalafstand.Text Like "*#.###" AndAlso Val(q.ltotalafstand.Text) >= km)
    End Sub

    ''' <summary>
    ''' Clicks PRINT; on the print form waits for page 1, clicks its PRINT, keeps the page image and
    ''' the first photo's label and picture, and closes it.
    ''' </summary>
    Private Shared Function Print(ByVal q As LansaZo.fQUARETRA12, Optional ByRef photoLabel As String = Nothing, Optional ByRef photo As Image = Nothing) As Bitmap
        ' A lambda cannot capture ByRef parameters, so the handler fills these locals and they are
        ' copied into photoLabel and photo after the click.
        Dim page As Bitmap = Nothing
        Dim label As String = Nothing
        Dim pic As Image = Nothing
        Ui.OnForm(Function(f) TypeOf f Is LansaZo.fPrint,
                  Sub(f)
                      Dim p = CType(f, LansaZo.fPrint)
                      label = p.Label1.Text
                      ' The photo is copied into a new Bitmap so the picture kept does not depend
                      ' on the form's image after p.Close.
                      If p.Pic001.Image IsNot Nothing Then pic = New Bitmap(p.Pic001.Image)
                      ' Lets fPrint's timers and paints run for 600 ms before its PRINT is
                      ' clicked.
                      Pump(600)
                      p.ButPrint.PerformClick()
                      ' PictureBox1 holds the page once PRINT has run; it is copied for the same
                      ' reason as the photo, and RidingInk reads pixels from this copy.
                      page = New Bitmap(p.PictureBox1.Image)
                      p.Close()
                  End Sub)
        ' Clicked after the handler is set up, as in PickLink.
        q.ButPrint.PerformClick()
        photoLabel = label
        photo = pic
        Return page
    End Function

    ''' <summary>
    ''' Dark pixels inside box n (1-based; boxes 118 wide from x = 207) of the riding-quality row,
    ''' the first row of page 2 in the printed image.
    ''' </summary>
    Private Shared Function RidingInk(ByVal page As Bitmap, ByVal n As Integer) As Integer
        ' Page 2 is pasted at y = (height - 20) / 2 - 20, grabbed 15 pixels below the page top; the
        ' row is drawn at y = 20 on its page, 16 high.
        Dim y0 As Integer = (page.Height - 20) \ 2 - 20 + 20 - 15
        Dim ink As Integer = 0
        ' Box n spans x = 207 + 118(n-1) to 207 + 118n; two pixels are left off each side to skip
        ' its border, so n = 3 scans x = 445 to 559.
        For x As Integer = 207 + (n - 1) * 118 + 2 To 207 + n * 118 - 2
            ' Rows y0+2 to y0+14 stay inside the 16-high row and likewise skip its top and bottom
            ' lines.
            For y As Integer = y0 + 2 To y0 + 14
                Dim c = page.GetPixel(x, y)
                ' A pixel is ink when R+G+B is under 300, that is dark grey or black; CInt makes
                ' the sum Integer so three Byte values near 255 do not overflow Byte arithmetic.
                If CInt(c.R) + c.G + c.B < 300 Then ink += 1
            Next
        Next
        Return ink
    End Function

    <Fact>
    Public Sub OpensFromMainWithPrintButton()
        Ui.Run(Sub()
                   ' No link is picked in this test, so the road only scopes the cleanup and tLink
                   ' keeps its default.
                   Dim q = Open("Q12O")
                   Assert.True(q.Visible)
                   ' fMain records the open form kind in QUARETRA9or12; after the 12 button it
                   ' holds QUARETRA12.
                   Assert.Equal("QUARETRA12", Ui.Main().QUARETRA9or12)
                   Assert.Equal("Not Selected", q.tLink.Text)
                   Assert.True(q.cInventory.Items.Count > 0)
                   Assert.True(q.ButPrint.Visible)
                   Done()
               End Sub)
    End Sub

    <Fact>
    Public Sub MapPicksLinkThenNextAndPrevStepAlongTheRoad()
        Ui.Run(Sub()
                   Dim q = Open("Q12G")
                   PickLink(q, "Q12G_020")
                   Assert.Equal("Q12G_020", q.tLink.Text)
                   Assert.Equal(Village, q.tVillageName.Text)
                   Assert.Equal("VHEMBE", q.tDistrict.Text)
                   Assert.Equal("MAKHADO", q.tLM.Text)
                   ' 1.468 is Links(2, 2) = 1468 from PickLink, shown as km.
                   Assert.Equal("1.468", q.tendkm.Text)
                   ' NEXT follows the link order built by PickLink to Q12G_030, whose 1702 is
                   ' shown as 1.702.
                   q.ButNextLink.PerformClick()
                   Assert.Equal("Q12G_030", q.tLink.Text)
                   Assert.Equal("1.702", q.tendkm.Text)
                   q.ButPrevLink.PerformClick()
                   ' Two PREV clicks step from 030 to 020 to 010.
                   q.ButPrevLink.PerformClick()
                   Assert.Equal("Q12G_010", q.tLink.Text)
                   Dim msg = Ui.CloseNextMessageBox()
                   ' A third PREV from the first link shows a message and leaves tLink on
                   ' Q12G_010.
                   q.ButPrevLink.PerformClick()
                   Assert.Equal("No more links for this road", msg())
                   Assert.Equal("Q12G_010", q.tLink.Text)
                   Done()
               End Sub)
    End Sub

    ''' <summary>Survey Started and the 10 m Distance lines go to the link's one QUARETRA12 INVENTORY file.</summary>
    <Fact>
    Public Sub StartSurveyWithDebugDistanceLogsToOneInventoryFile()
        Ui.Run(Sub()
                   ' With debug on the distance advances without a GPS, so Survey can wait for
                   ' 0.012 km.
                   Dim q = Open("Q12S", debug:=True)
                   PickLink(q, "Q12S_010")
                   Survey(q, 0.012)
                   Assert.Equal("End Survey", q.buttonsurveystarted.Text)
                   ' Names are compared whole, so any second file for link 010 fails the assert;
                   ' they are listed before Done disposes the form.
                   Dim files = Directory.GetFiles(DataDir(), "Q12S#010#*").Select(Function(f) Path.GetFileName(f)).ToArray()
                   Done()
                   Assert.Equal({"Q12S#010#QUARETRA12#_INVENTORY.txt"}, files)
                   Dim log = Lines(files(0))
                   Assert.StartsWith("Survey Started,", log(0))
                   ' Column 5 (0-based) of a Distance line holds the km; at least one line must
                   ' reach 0.01.
                   Assert.Contains(log, Function(l) l.StartsWith("Distance,") AndAlso Val(l.Split(","c)(5)) >= 0.01)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInventoryItemAppendsItWithTheDistance()
        Ui.Run(Sub()
                   Dim q = Open("Q12I", debug:=True)
                   PickLink(q, "Q12I_010")
                   ' 0.005 km is enough for the label to show a number, which the logged line must
                   ' then end with.
                   Survey(q, 0.005)
                   q.TabControl1.SelectTab(q.Inventory)
                   ' The last inventory item is chosen so its name can be read before logging.
                   q.cInventory.SelectedIndex = q.cInventory.Items.Count - 1
                   Dim item As String = q.cInventory.Text
                   Dim km As String = q.ltotalafstand.Text
                   q.loginvitem.PerformClick()
                   Dim shown As String = q.lloginv.Items(q.lloginv.Items.Count - 1).ToString()
                   Dim log = Lines("Q12I#010#QUARETRA12#_INVENTORY.txt")
                   Done()
                   ' An inventory line has six comma-separated fields, starts with the item and
                   ' ends with the km text that was shown.
                   Assert.Contains(log, Function(l) l.StartsWith(item & ",") AndAlso l.EndsWith("," & km) AndAlso l.Split(","c).Length = 6)
                   Assert.StartsWith(item & ",", shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingsLightTheirButtonsAndSetTheVgi()
        Ui.Run(Sub()
                   Dim q = Open("Q12K")
                   q.TabControl1.SelectTab(0)
                   q.ButGQn1.PerformClick()
                   q.ButGQl2.PerformClick()
                   q.ButRP1.PerformClick()
                   q.ButDR2.PerformClick()
                   q.TabControl1.SelectTab(1)
                   q.ButRQ1.PerformClick()
                   ' These five ratings give a VGI of 65.0 on a yellow wvgi, and the chosen button
                   ' takes ButGreen's colour.
                   Assert.Equal("65.0", q.LVGI.Text)
                   Assert.Equal(Color.Yellow, q.wvgi.BackColor)
                   Assert.Equal(q.ButGreen.BackColor, q.ButRQ1.BackColor)
                   ' Choosing RQ4 instead drops the VGI to 50.0 and returns RQ1 to grey, so one
                   ' button per rating row is lit.
                   q.ButRQ4.PerformClick()
                   Assert.Equal("50.0", q.LVGI.Text)
                   Assert.Equal(q.ButGray.BackColor, q.ButRQ1.BackColor)
                   q.ButRQ0.PerformClick()
                   q.TabControl1.SelectTab(0)
                   For Each b In {q.ButGQn0, q.ButGQl0, q.ButRP0, q.ButDR0}
                       b.PerformClick()
                   Next
                   ' With these five ratings at 0 the VGI is 100.0 and wvgi turns light green.
                   Assert.Equal("100.0", q.LVGI.Text)
                   Assert.Equal(Color.LightGreen, q.wvgi.BackColor)
                   Done()
               End Sub)
    End Sub

    ''' <summary>
    ''' Without a GPS the typed End km is what is saved (before the mend it became the distance
    ''' label, "Survey Not Started").
    ''' </summary>
    <Fact>
    Public Sub SaveWithoutRoadWidthListsItThenSavesPart()
        Ui.Run(Sub()
                   Dim q = Open("Q12W")
                   PickLink(q, "Q12W_010")
                   Answer(q, "1.500")
                   ' Blanking the width after Answer leaves Road Width Invalid as the one listed
                   ' item.
                   q.tRoadWidth.Text = ""
                   ' PART is answered, so the link is saved as _PART and the form stays on it
                   ' instead of moving on.
                   Dim listed = Save(q)
                   Assert.Equal({"Road Width Invalid"}, listed)
                   Assert.Equal("Q12W_010", q.tLink.Text)
                   Dim saved = Lines("Q12W#010#QUARETRA12#_PART.txt")
                   Done()
                   ' The blank width is stored as 0.0.
                   Assert.Contains("Av Road Width=0.0", saved)
                   Assert.Contains("endkm=1.500", saved)
                   Assert.Contains("GRAVEL_QUANTITY=SUFFICIENT", saved)
                   Assert.Contains("RIDING QUALITY/SAFETY=GOOD(100KMH)", saved)
                   ' Status columns are DM, LM, village, link, form, start km, end km, state and
                   ' date; start km is 0.000 for this first link and end km is the typed 1.500.
                   Assert.Equal({"VHEMBE,MAKHADO," & Village & ",Q12W_010,QUARETRA12,0.000,1.500,PART," & Today()}, StatusLines("Q12W_010"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithoutTypeListsIt()
        Ui.Run(Sub()
                   Dim q = Open("Q12Y")
                   PickLink(q, "Q12Y_010")
                   Answer(q, "1.500")
                   ' SelectedIndex = -1 clears the type so Type Missing is the one listed item;
                   ' BACK is answered.
                   q.ctype1.SelectedIndex = -1
                   Dim listed = Save(q, part:=False)
                   Done()
                   Assert.Equal({"Type Missing"}, listed)
                   Assert.False(File.Exists(Path.Combine(DataDir(), "Q12Y#010#QUARETRA12#_DONE.txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub CompleteSaveIsDoneAndMovesToTheNextLink()
        Ui.Run(Sub()
                   Dim q = Open("Q12D")
                   PickLink(q, "Q12D_010")
                   Answer(q, "1.300")
                   ' An empty list means no dialog appeared, so the link is saved as _DONE and the
                   ' form moves on to 020.
                   Assert.Empty(Save(q))
                   Assert.True(File.Exists(Path.Combine(DataDir(), "Q12D#010#QUARETRA12#_DONE.txt")))
                   Assert.Equal({"VHEMBE,MAKHADO," & Village & ",Q12D_010,QUARETRA12,0.000,1.300,DONE," & Today()}, StatusLines("Q12D_010"))
                   Assert.Equal("Q12D_020", q.tLink.Text)
                   Done()
               End Sub)
    End Sub

    ''' <summary>A blank line in StatusA.txt neither stops the save and NEXT nor is lost.</summary>
    <Fact>
    Public Sub BlankStatusLineDoesNotStopTheSaveOrNext()
        Ui.Run(Sub()
                   Dim status = Path.Combine(Application.StartupPath, "StatusA.txt")
                   ' The shared status file is kept here and put back in Finally, because this
                   ' test adds a blank line to it.
                   Dim before As String() = If(File.Exists(status), File.ReadAllLines(status), Nothing)
                   Try
                       Dim q = Open("Q12B")
                       File.AppendAllLines(status, {""})
                       PickLink(q, "Q12B_010")
                       Answer(q, "1.300")
                       Assert.Empty(Save(q))
                       Assert.Equal({"VHEMBE,MAKHADO," & Village & ",Q12B_010,QUARETRA12,0.000,1.300,DONE," & Today()}, StatusLines("Q12B_010"))
                       Assert.Equal("Q12B_020", q.tLink.Text)
                       ' The blank line must still be in the file after SAVE rewrites the status
                       ' lines.
                       Assert.Contains("", File.ReadAllLines(status))
                       Done()
                   Finally
                       ' With no file before the test the created one is deleted; otherwise the
                       ' kept lines are written back, which also drops this test's status line.
                       If before Is Nothing Then File.Delete(status) Else File.WriteAllLines(status, before)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopenedLinkShowsItsAnswersAndThePreviousLinksEndAsStart()
        Ui.Run(Sub()
                   Dim q = Open("Q12R")
                   PickLink(q, "Q12R_010")
                   Answer(q, "1.300")
                   ' River becomes 010's end description, which the next link later shows as its
                   ' start.
                   q.tenddesc.Text = "River"
                   Assert.Empty(Save(q))
                   Assert.Equal("Q12R_020", q.tLink.Text)
                   Answer(q, "2.700")
                   ' GQn3 replaces the GQn1 that Answer chose for 020, so the reopened link must
                   ' show 3.
                   q.ButGQn3.PerformClick()
                   q.tcomments.Text = "Second link"
                   Assert.Empty(Save(q))
                   Assert.Equal("Q12R_030", q.tLink.Text)

                   ' Picking 020 again on the map loads its saved answers back into the form.
                   PickLink(q, "Q12R_020")
                   Assert.Equal("Q12R_020", q.tLink.Text)
                   Assert.Equal("Tester", q.tevaluator.Text)
                   Assert.Equal("2.700", q.tendkm.Text)
                   Assert.Equal("3", q.GravQuantity)
                   Assert.Equal(q.ButGreen.BackColor, q.ButGQn3.BackColor)
                   Assert.Equal("1", q.RidingQuality)
                   Assert.Equal("Second link", q.tcomments.Text)
                   ' 020's start km 1.300 and start description River come from 010's saved end.
                   Assert.Equal("1.300", q.tstartkm.Text)
                   Assert.Equal("River", q.tstartdesc.Text)
                   Done()
               End Sub)
    End Sub

    ''' <summary>
    ''' Needs fMain's camera stand-in: with the camera ticked on fMain, PHOTO saves a frame under the
    ''' data folder.
    ''' </summary>
    <Fact>
    Public Sub PhotoWithCameraOnSavesAFrameUnderTheDataFolder()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   ' The camera box is ticked before Open so PHOTO is visible on the new form;
                   ' Finally unticks it so later tests open without it.
                   m.cbCamera.Checked = True
                   Try
                       Dim q = Open("Q12C")
                       Assert.True(q.ButPhoto.Visible)
                       PickLink(q, "Q12C_010")
                       ' Waits up to 3 s for the video player to run and give a frame for PHOTO to
                       ' save.
                       Pump(3000, Function() m.VideoSourcePlayer1.IsRunning AndAlso m.VideoSourcePlayer1.GetCurrentVideoFrame() IsNot Nothing)
                       q.ButPhoto.PerformClick()
                       ' Photos are named link_distance.jpg in the link's folder; with no survey
                       ' run the distance part is 0000.000.
                       Dim jpg = Path.Combine(DataDir(), "Video", "Front", "Q12C_010", "Q12C_010_0000.000.jpg")
                       Assert.True(File.Exists(jpg), jpg)
                       Using img = Image.FromFile(jpg)
                           Assert.True(img.Width > 0)
                       End Using
                   Finally
                       Done()
                       m.cbCamera.Checked = False
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' PHOTO where a photo is already taken (here at 32768 km, which the label shows) names the
    ''' new one 0.001 further on and keeps its bmp and png beside it. If the name never moves, the
    ''' taken file is removed after 5 s so that the test ends.
    ''' </summary>
    <Fact>
    Public Sub PhotoWhereOneIsTakenIsNamedFurtherOnWithItsBmpAndPng()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   m.cbCamera.Checked = True
                   Try
                       Dim q = Open("Q12P")
                       PickLink(q, "Q12P_010")
                       Pump(3000, Function() m.VideoSourcePlayer1.IsRunning AndAlso m.VideoSourcePlayer1.GetCurrentVideoFrame() IsNot Nothing)
                       Dim dir = Path.Combine(DataDir(), "Video", "Front", "Q12P_010")
                       Directory.CreateDirectory(dir)
                       ' An empty file with the name of a photo at 32768.000 km makes that name
                       ' taken.
                       Dim taken = Path.Combine(dir, "Q12P_010_32768.000.jpg")
                       File.WriteAllText(taken, "")
                       ' The label is set to the same distance so PHOTO first tries the taken
                       ' name.
                       q.ltotalafstand.Text = "32768.000"
                       ' The threading timer deletes the taken file after 5 s on a pool thread;
                       ' Using disposes it when PHOTO returns, which cancels the deletion if PHOTO
                       ' was quicker.
                       Using New System.Threading.Timer(Sub(o) File.Delete(taken), Nothing, 5000, Timeout.Infinite)
                           q.ButPhoto.PerformClick()
                       End Using
                       For Each ext In {".jpg", ".bmp", ".png"}
                           ' The new photo must exist at 32768.001, one metre further on, as .jpg,
                           ' .bmp and .png.
                           Assert.True(File.Exists(Path.Combine(dir, "Q12P_010_32768.001" & ext)), ext)
                       Next
                   Finally
                       Done()
                       m.cbCamera.Checked = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheLinkAndTheAnswers()
        Ui.Run(Sub()
                   Dim q = Open("Q12X")
                   PickLink(q, "Q12X_010")
                   Answer(q, "1.300")
                   ' RESET returns the form to its opening state; GravQuantity and RidingQuality
                   ' hold "/" when unset.
                   q.ButReset.PerformClick()
                   Assert.Equal("Not Selected", q.tLink.Text)
                   Assert.Equal("", q.tendkm.Text)
                   Assert.Equal("", q.tenddesc.Text)
                   Assert.Equal("/", q.GravQuantity)
                   Assert.Equal("/", q.RidingQuality)
                   Assert.Equal(q.ButGray.BackColor, q.ButGQn1.BackColor)
                   Assert.Equal("Survey Not Started", q.ltotalafstand.Text)
                   Done()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitWritesTheConfigAndCloses()
        Ui.Run(Sub()
                   ' configfile is a shared field of fQUARETRA12; its text is kept and written
                   ' back in Finally because EXIT rewrites it.
                   Dim cfg As String = LansaZo.fQUARETRA12.configfile
                   Dim before = File.ReadAllText(cfg)
                   Try
                       Dim q = Open("Q12E")
                       PickLink(q, "Q12E_010")
                       q.tRoadWidth.Text = "5.5"
                       q.ctype1.Text = "Gravel"
                       ' EXIT writes the current width, type, district, LM and link as key=value
                       ' lines before hiding the form.
                       q.butClose.PerformClick()
                       Assert.False(q.Visible)
                       Dim written = File.ReadAllLines(cfg)
                       Assert.Contains("Road Width=5.5", written)
                       Assert.Contains("Road Type=Gravel", written)
                       Assert.Contains("DM=VHEMBE", written)
                       Assert.Contains("LM=MAKHADO", written)
                       Assert.Contains("LINK=Q12E_010", written)
                   Finally
                       File.WriteAllText(cfg, before)
                       Done()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' fPrint shows the photo TakePhoto writes for this link (under fMain's data folder) and saves
    ''' the page image under reports.
    ''' </summary>
    <Fact>
    Public Sub PrintShowsThisLinksPhotoAndSavesThePageUnderReports()
        Ui.Run(Sub()
                   Dim q = Open("Q12F")
                   PickLink(q, "Q12F_010")
                   Answer(q, "1.300")
                   Dim dir = Path.Combine(DataDir(), "Video", "Front", "Q12F_010")
                   Directory.CreateDirectory(dir)
                   ' A 40×30 red JPEG named as the link's photo at 0000.000 gives fPrint a known
                   ' picture whose width can be checked.
                   Using bmp As New Bitmap(40, 30)
                       Using g = Graphics.FromImage(bmp)
                           g.Clear(Color.Red)
                       End Using
                       bmp.Save(Path.Combine(dir, "Q12F_010_0000.000.jpg"), Imaging.ImageFormat.Jpeg)
                   End Using
                   Dim reports = Path.Combine(Application.StartupPath, "reports")
                   ' Old reports for this road are removed so the existence checks below see only
                   ' this run's files.
                   For Each f In If(Directory.Exists(reports), Directory.GetFiles(reports, "Q12F#*"), {})
                       File.Delete(f)
                   Next
                   Dim label As String = Nothing
                   Dim photo As Image = Nothing
                   Dim page = Print(q, label, photo)
                   Done()
                   Assert.NotNull(photo)
                   Assert.Equal(40, photo.Width)
                   Assert.EndsWith("Q12F_010_0000.000.jpg", label)
                   Assert.NotNull(page)
                   ' Report names are road#link#QUARETRA12#start#end_PRN, here 0.000 to 1.300,
                   ' saved as both jpg and bmp.
                   Assert.True(File.Exists(Path.Combine(reports, "Q12F#010#QUARETRA12#0.000#1.300_PRN.jpg")))
                   Assert.True(File.Exists(Path.Combine(reports, "Q12F#010#QUARETRA12#0.000#1.300_PRN.bmp")))
               End Sub)
    End Sub

    ''' <summary>
    ''' The print crosses the chosen riding-quality box, and none while it is unset (before the mend
    ''' an unset rating crossed VERY GOOD).
    ''' </summary>
    <Fact>
    Public Sub PrintCrossesTheChosenRidingQualityAndNoneWhenUnset()
        Ui.Run(Sub()
                   Dim q = Open("Q12U")
                   PickLink(q, "Q12U_010")
                   q.TabControl1.SelectTab(1)
                   ' RQ2 is the third box of the riding-quality row, so RidingInk is read with n =
                   ' 3.
                   q.ButRQ2.PerformClick()
                   Dim chosen = Print(q)
                   ' RidingQuality is set to "/", the value RESET leaves, so the second print has
                   ' the rating unset.
                   q.RidingQuality = "/"
                   Dim unset = Print(q)
                   Done()
                   ' The chosen print must have over 100 more dark pixels in box 3 than the unset
                   ' one; box 1 must match in both prints, so nothing is crossed there while
                   ' unset.
                   Assert.True(RidingInk(chosen, 3) > RidingInk(unset, 3) + 100, "AVERAGE crossed when chosen")
                   Assert.Equal(RidingInk(chosen, 1), RidingInk(unset, 1))
               End Sub)
    End Sub

    ''' <summary>
    ''' With a GPS (fMain.bUseGPS, taken at Load) SAVE ends the survey in the inventory file and takes
    ''' the End km from the distance.
    ''' </summary>
    <Fact>
    Public Sub SaveWithGpsEndsTheSurveyAndTakesEndKmFromTheDistance()
        Ui.Run(Sub()
                   Dim q = Open("Q12T", gps:=True)
                   PickLink(q, "Q12T_010")
                   Survey(q, 0)
                   ' 9.999 is typed, but the saved endkm is 0.000, which shows End km comes from
                   ' the distance label instead.
                   Answer(q, "9.999")
                   Assert.Empty(Save(q))
                   Dim saved = Lines("Q12T#010#QUARETRA12#_DONE.txt")
                   Dim log = Lines("Q12T#010#QUARETRA12#_INVENTORY.txt")
                   Done()
                   Assert.Contains("endkm=0.000", saved)
                   ' SAVE appends Survey Ended as the last line of the inventory file.
                   Assert.StartsWith("Survey Ended,", log.Last())
               End Sub)
    End Sub

    ''' <summary>The status line of a link in a village with spaces is replaced, not added again.</summary>
    <Fact>
    Public Sub SavingALinkTwiceKeepsOneStatusLine()
        Ui.Run(Sub()
                   Dim q = Open("Q12V")
                   PickLink(q, "Q12V_010")
                   Answer(q, "1.300")
                   q.tRoadWidth.Text = ""
                   ' Both saves are PART because the width is blank; the second changes End km to
                   ' 1.400.
                   Save(q)
                   q.tendkm.Text = "1.400"
                   Save(q)
                   Done()
                   ' One status line with 1.400 shows the second save replaced the first.
                   Assert.Equal({"VHEMBE,MAKHADO," & Village & ",Q12V_010,QUARETRA12,0.000,1.400,PART," & Today()}, StatusLines("Q12V_010"))
               End Sub)
    End Sub

    ''' <summary>
    ''' A link added on the map (StatusNewA.txt) keeps its start and end coordinates, the columns the
    ''' map reads, when it is saved.
    ''' </summary>
    <Fact>
    Public Sub SavingANewLinkKeepsItsCoordinates()
        Ui.Run(Sub()
                   Dim statusNew = Path.Combine(Application.StartupPath, "StatusNewA.txt")
                   ' The shared StatusNewA.txt is kept here and put back in Finally because this
                   ' test overwrites it.
                   Dim before As String() = If(File.Exists(statusNew), File.ReadAllLines(statusNew), Nothing)
                   Try
                       Dim q = Open("Q12N")
                       ' A header and one link in state NEW, with start and end coordinates in the
                       ' last four columns.
                       File.WriteAllLines(statusNew, {"DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon",
                                                      "VHEMBE,MAKHADO," & Village & ",Q12N_010,NEW,0,1.234,NEW,2024-01-01,-23.1,29.9,-23.2,30.1"})
                       PickLink(q, "Q12N_010")
                       Answer(q, "1.500")
                       q.tRoadWidth.Text = ""
                       Save(q)
                       Done()
                       ' After saving, the row takes this form's name, the km, NEW-PART and
                       ' today's date, and keeps the four coordinates; StatusA.txt gets no line
                       ' for the link.
                       Assert.Equal({"DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon",
                                     "VHEMBE,MAKHADO," & Village & ",Q12N_010,QUARETRA12,0.000,1.500,NEW-PART," & Today() & ",-23.1,29.9,-23.2,30.1"},
                                    File.ReadAllLines(statusNew))
                       Assert.Empty(StatusLines("Q12N_010"))
                   Finally
                       ' With no file before the test the created one is deleted; otherwise the
                       ' kept lines are written back.
                       If before Is Nothing Then File.Delete(statusNew) Else File.WriteAllLines(statusNew, before)
                   End Try
               End Sub)
    End Sub
End Class
