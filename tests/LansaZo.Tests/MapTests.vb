Imports System.Globalization
Imports System.Reflection
Imports LansaZo

''' <summary>
''' The map form (fMainGUI) on the made-up data of MapData, driven through its buttons, lists and
''' picture as a user would. Each test starts with a new map and leaves fMain, the status files and
''' the shared config file as it found them.
''' </summary>
Public Class MapTests
    Implements IDisposable

    ''' <summary>
    ''' Maps each guarded file's full path to its bytes, or to Nothing when the file did not exist.
    ''' For a Nothing entry, Dispose deletes whatever the test created there.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Byte())

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test takes its own snapshot and starts
    ''' with no status files at all.
    ''' </summary>
    Public Sub New()
        For Each f As String In {"StatusA.txt", "StatusNewA.txt", Path.Combine("resources", "configtmh12.cfg")}
            Dim p As String = Path.Combine(Application.StartupPath, f)
            saved(p) = If(File.Exists(p), File.ReadAllBytes(p), Nothing)
            If f.StartsWith("Status") Then File.Delete(p)
        Next
        ' Clearing the default fMainGUI disposes any map left from an earlier test, so Map()
        ' builds a new one.
        Ui.Run(Sub() LansaZo.My.MyProject.Forms.fMainGUI = Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   ' Puts fMain's district, DM and LM back to "ALL" and turns GPS off. Tests
                   ' change these through Prepare and the Center GPS theory.
                   LansaZo.My.MyProject.Forms.fMainGUI = Nothing
                   Dim f = Ui.Main()
                   f.LabelAreaText = "ALL" : f.LabelDM.Text = "ALL" : f.LabelLM.Text = "ALL"
                   f.bUseGPS = False
               End Sub)
        ' Writes each file's bytes back, or deletes the file if it was absent before the test.
        For Each kv In saved
            If kv.Value Is Nothing Then File.Delete(kv.Key) Else File.WriteAllBytes(kv.Key, kv.Value)
        Next
    End Sub

#Region "helpers"
    ''' <summary>
    ''' Returns the My.Forms default instance. The first access after it was set to Nothing creates
    ''' a new form.
    ''' </summary>
    Private Shared Function Map() As fMainGUI
        Return LansaZo.My.MyProject.Forms.fMainGUI
    End Function

    ''' <summary>
    ''' Polls cond every 10 ms and runs Application.DoEvents so timers and queued messages on this
    ''' thread get processed. It stops when cond holds or ms elapses. The closing Assert calls cond
    ''' once more, so a condition that turns true at the last moment still passes.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000)
        Dim sw = Stopwatch.StartNew()
        While Not cond() AndAlso sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(cond(), "timed out waiting")
    End Sub

    ''' <summary>fMain set to the manual and (unless noData) to MapData's district.</summary>
    Private Shared Function Prepare(ByVal mode As String, Optional ByVal noData As Boolean = False) As MapSet
        Dim f = Ui.Main()
        ' Sets both fMain's mode field and its label, as the manual buttons do.
        f.QUARETRA9or12 = mode
        f.labQUARETRAType.Text = mode
        ' With noData no files are written and fMain keeps its current district and LM, which are
        ' "ALL" after Dispose. The map therefore looks for files MapData never wrote.
        If noData Then Return Nothing
        Dim m = MapData.Write()
        MapData.UseOn(f, m)
        ' QUARETRA19 and QUARETRA9D also get MapData's district, LM and DISTRICT-LM-Village entry
        ' on their own forms. The other modes rely on fMain's labels alone.
        If mode = "QUARETRA19" Then
            Dim f19 = LansaZo.My.MyProject.Forms.fQUARETRA19
            f19.SelectedDM = m.District : f19.SelectedLM = m.LM : f19.SelectedLMs = m.Entry
        ElseIf mode = "QUARETRA9D" Then
            Dim f9d = LansaZo.My.MyProject.Forms.fQUARETRA9D
            f9d.tDistrict.Text = m.District : f9d.tLM.Text = m.LM : f9d.tLMs.Text = m.Entry
        End If
        Return m
    End Function

    ''' <summary>Shows the map as a survey form does and waits for its first setup tick.</summary>
    Private Shared Function Open(ByVal mode As String, Optional ByVal noData As Boolean = False) As fMainGUI
        Prepare(mode, noData)
        Dim g = Map()
        ' The map is opened with Show, not ShowDialog, so the test keeps control and drives the
        ' map afterwards.
        g.Show()
        WaitFor(Function() Not g.Timer1.Enabled)
        Return g
    End Function

    ''' <summary>Opens the map and presses READ.</summary>
    Private Shared Function OpenAndRead(ByVal mode As String) As fMainGUI
        Dim g = Open(mode)
        ' READ loads the layers and draws them. Zoom, pan and link buttons are expected to stay
        ' disabled until it has run.
        g.butRedraw.PerformClick()
        Return g
    End Function

    ''' <summary>Raises the picture's mouse event (Down, Move or Up) at x, y.</summary>
    Private Shared Sub Mouse(ByVal c As Control, ByVal what As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal b As MouseButtons = MouseButtons.Left)
        ' OnMouseDown, OnMouseMove and OnMouseUp are protected members of Control, so they are
        ' called through reflection to raise the picture's handlers as a real pointer would. what
        ' must be Down, Move or Up; any other value makes GetMethod return Nothing and Invoke
        ' throw.
        Dim mi = GetType(Control).GetMethod("OnMouse" & what, BindingFlags.NonPublic Or BindingFlags.Instance)
        mi.Invoke(c, New Object() {New MouseEventArgs(b, 1, x, y, 0)})
    End Sub

    ''' <summary>Points at x, y and clicks there.</summary>
    Private Shared Sub Click(ByVal g As fMainGUI, ByVal p As Point, Optional ByVal b As MouseButtons = MouseButtons.Left)
        ' Moving first puts the read-out at the point before the press. Only Down and Up follow;
        ' no Click event is raised.
        Mouse(g.PicGPS, "Move", p.X, p.Y)
        Mouse(g.PicGPS, "Down", p.X, p.Y, b)
        Mouse(g.PicGPS, "Up", p.X, p.Y, b)
    End Sub

    ''' <summary>The lat, lon the map's read-out shows with the pointer at x, y.</summary>
    Private Shared Function LatLonAt(ByVal g As fMainGUI, ByVal x As Integer, ByVal y As Integer) As Double()
        Mouse(g.PicGPS, "Move", x, y)
        ' Parses the read-out as "lat,lon" with the invariant culture, so it must use a dot for
        ' decimals and a single comma between the two values.
        Return g.labLatLon.Text.Split(","c).Select(Function(s) Double.Parse(s, CultureInfo.InvariantCulture)).ToArray()
    End Function

    ''' <summary>The picture pixel of lat, lon in the current view, taken from the read-out.</summary>
    Private Shared Function PixelOf(ByVal g As fMainGUI, ByVal lat As Double, ByVal lon As Double) As Point
        Dim w = g.PicGPS.Width, h = g.PicGPS.Height
        ' a is the bottom-left corner (0, h) and b the top-right corner (w, 0). Both are read from
        ' the map's own read-out, so the conversion follows whatever view the map shows.
        Dim a = LatLonAt(g, 0, h), b = LatLonAt(g, w, 0)
        ' Linear interpolation, with y flipped because pixel rows grow southward. Example: a view
        ' from 27.6 to 27.8 E and 23.7 to 23.5 S on 800 by 600 pixels puts lon 27.65 at x =
        ' 0.05/0.2*800 = 200 and lat -23.65 at y = 600 - 0.05/0.2*600 = 450.
        Return New Point(CInt((lon - a(1)) / (b(1) - a(1)) * w), CInt(h - (lat - a(0)) / (b(0) - a(0)) * h))
    End Function

    ''' <summary>Degrees of longitude across the picture.</summary>
    Private Shared Function Width(ByVal g As fMainGUI) As Double
        Return LatLonAt(g, g.PicGPS.Width, 0)(1) - LatLonAt(g, 0, 0)(1)
    End Function

    ''' <summary>Colour drawn a quarter of the way along the link's first segment.</summary>
    Private Shared Function LinkColour(ByVal g As fMainGUI, ByVal l As MapLink) As Color
        ' A quarter of the way along the first segment keeps clear of the vertices, such as the
        ' point 27.66, -23.58 where LH1_010 and LH1_020 meet. For LH2_010 this gives lat -23.66 +
        ' 0.01/4 = -23.6575 and lon 27.70 + 0.02/4 = 27.705.
        Dim p = PixelOf(g, l.Lat(0) + (l.Lat(1) - l.Lat(0)) / 4, l.Lon(0) + (l.Lon(1) - l.Lon(0)) / 4)
        Return CType(g.PicGPS.Image, Bitmap).GetPixel(p.X, p.Y)
    End Function

    Private Shared Sub SameColour(ByVal expected As Color, ByVal actual As Color)
        ' ARGB values are compared because Color equality also checks whether a colour is named. A
        ' GetPixel result therefore never equals Color.Blue, even on a blue pixel.
        Assert.Equal(expected.ToArgb(), actual.ToArgb())
    End Sub

    Friend Shared Sub PickFromList(ByVal g As fMainGUI, ByVal name As String)
        ' SELECT LINK is pressed first. Setting SelectedIndex then raises SelectedIndexChanged,
        ' and the tests expect this to select the link and hide the list.
        g.butSelectLink.PerformClick()
        ' Items begin with the link name and a tab, so matching name & vbTab stops LH1_010 from
        ' matching a longer name such as LH1_0100. An unknown name gives index -1, which clears
        ' the selection.
        g.ListLinks.SelectedIndex = g.ListLinks.Items.Cast(Of Object).ToList().FindIndex(Function(i) CStr(i).StartsWith(name & vbTab))
    End Sub

    Private Shared Function StatusLines(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(Application.StartupPath, name))
    End Function
#End Region

    <Fact>
    Public Sub OpensWithTheSurveyFormsDistrictAndLM()
        Ui.Run(Sub()
                   Dim g = Open("QUARETRA12")
                   Assert.Equal("WATERBERG", g.labDistrict.Text)
                   Assert.Equal("LEPHALALE", g.labLM.Text)
                   Assert.Equal("WATERBERG-LEPHALALE-Seleka", g.labLMs.Text)
                   Assert.True(g.butRedraw.Enabled)
                   Assert.False(g.butZoomIn.Enabled)
                   Assert.Equal("No Link Selected", g.LSelectedLink.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetupShowsTheLayerFilesAndCloseSetsDistrictAndLM()
        Ui.Run(Sub()
                   Dim m = Prepare("QUARETRA12")
                   ' Three entries: two in LEPHALALE and one in MOGALAKWENA.
                   File.WriteAllLines(Path.Combine(m.Folder, "WATERBERG-Villages.txt"), {m.Entry, "WATERBERG-LEPHALALE-Shongoane", "WATERBERG-MOGALAKWENA-Bakenberg"})
                   Dim g = Map()
                   g.Show()
                   WaitFor(Function() Not g.Timer1.Enabled)
                   g.butSetup.PerformClick()
                   Assert.True(g.boxSetup.Visible)
                   Assert.False(g.butRedraw.Enabled)
                   Assert.Equal({"WATERBERG"}, g.cmboDistrict.Items.Cast(Of String).ToArray())
                   ' The MOGALAKWENA entry is expected to be left out, since fMain's LM is
                   ' LEPHALALE.
                   Assert.Equal({m.Entry, "WATERBERG-LEPHALALE-Shongoane"}, g.cmboLM.Items.Cast(Of String).ToArray())
                   ' Layer labels read DISTRICT-LAYER without an extension, and all four layer
                   ' boxes start ticked.
                   Assert.Equal("WATERBERG-LM", g.labshpLMBorders.Text)
                   Assert.True(g.cshpLMBorders.Checked And g.cshpNRoads.Checked And g.cshpRALRoads.Checked And g.cshpPlaces.Checked)
                   ' Picking the Shongoane entry switches the links label to that entry's -LINKS
                   ' name at once, before the box is closed.
                   g.cmboLM.SelectedIndex = 1
                   Assert.Equal("WATERBERG-LEPHALALE-Shongoane-LINKS", g.labshpLinks.Text)
                   g.butCloseSetupBox.PerformClick()
                   Assert.False(g.boxSetup.Visible)
                   Assert.True(g.butRedraw.Enabled)
                   Assert.Equal("WATERBERG-LEPHALALE-Shongoane", g.labLMs.Text)
                   Assert.Equal("LEPHALALE", g.labLM.Text)
               End Sub)
    End Sub

    ''' <summary>Slip: the first setup tick put the LM box back to the district's first LM.</summary>
    <Fact>
    Public Sub OpensWithTheSurveyFormsLMWhenItIsNotTheFirst()
        Ui.Run(Sub()
                   ' QUARETRA9D mode, so Prepare also fills fQUARETRA9D's district, LM and entry
                   ' boxes.
                   Dim m = Prepare("QUARETRA9D")
                   ' MapData's entry is placed second, after another LEPHALALE entry. A map that
                   ' fell back to the first entry would show Shongoane instead.
                   File.WriteAllLines(Path.Combine(m.Folder, "WATERBERG-Villages.txt"), {"WATERBERG-LEPHALALE-Shongoane", m.Entry})
                   Dim g = Map()
                   g.Show()
                   WaitFor(Function() Not g.Timer1.Enabled)
                   g.butSetup.PerformClick()
                   Assert.Equal(m.Entry & "-LINKS", g.labshpLinks.Text)
                   g.butCloseSetupBox.PerformClick()
                   Assert.Equal(m.Entry, g.labLMs.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadDrawsLinksRoadsBordersAndPlaces()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   ' Calling Write again rewrites the same files and returns the MapSet whose link
                   ' coordinates the checks below need.
                   Dim m = MapData.Write()
                   Assert.Equal(3, g.ListLinks.Items.Count)
                   ' The number after the colon is the link's 1-based place in the links file;
                   ' LH1_020 is second.
                   Assert.Contains("LH1_020" & vbTab & vbTab & " :2", g.ListLinks.Items.Cast(Of String))
                   Assert.StartsWith("LEPHALALE" & vbTab, CStr(g.ListLM.Items(0)))
                   Assert.Contains(g.ListNRoads.Items.Cast(Of Object), Function(i) CStr(i).StartsWith("N11" & vbTab))
                   Assert.Contains(g.ListRAL.Items.Cast(Of Object), Function(i) CStr(i).StartsWith("D3500" & vbTab))
                   Assert.StartsWith("Seleka" & vbTab, CStr(g.ListPlaces.Items(0)))
                   Assert.True(g.butZoomIn.Enabled And g.butPan.Enabled And g.butSelectLink.Enabled And g.butNewLink.Enabled)
                   SameColour(Color.Blue, LinkColour(g, m.Link("LH2_010")))
                   ' N11 runs due north along 27.635 from -23.66 to -23.62. A pixel 10 rows below
                   ' the middle vertex is slightly south of it and stays on the road as long as 10
                   ' pixels span less than 0.02 degrees.
                   Dim p = PixelOf(g, m.NRoadMid(0), m.NRoadMid(1))
                   SameColour(Color.Blue, CType(g.PicGPS.Image, Bitmap).GetPixel(p.X, p.Y + 10))
               End Sub)
    End Sub

    ''' <summary>Slip: the .shp readers of places and RAL roads left vertex slot 1 empty, and the map drew from it.</summary>
    <Fact>
    Public Sub ReadFillsPlacesAndRalRoadsFromSlotOne()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   ' Slot 1 of each places array holds the first record: its name and the ring's
                   ' first vertex, the south-west corner at -23.605, 27.665.
                   Assert.Equal(New Object() {"Seleka", -23.605, 27.665}, {g.Places_Name(1), g.Places_Lat(1), g.Places_Lon(1)})
                   ' The RAL arrays are private to the form.
                   Dim ral = Function(n As String) CType(GetType(fMainGUI).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(g), Array).GetValue(1)
                   ' Expects the RAL line's first vertex, 27.73 E, -23.6.
                   Assert.Equal(New Object() {"D3500", -23.6, 27.73}, {ral("RAL_Name"), ral("RAL_Lat"), ral("RAL_Lon")})
               End Sub)
    End Sub

    ''' <summary>Slip: a later part of a multi-part record got an end index of its start plus the record's absolute end.</summary>
    <Fact>
    Public Sub ReadKeepsEachPartOfAMultiPartRecordToItsOwnVertices()
        Ui.Run(Sub()
                   Dim g = Open("QUARETRA12")
                   Dim m = MapData.Write()
                   Dim gf As New NetTopologySuite.Geometries.GeometryFactory()
                   ' Each line has three vertices at one latitude. The multi-line and the
                   ' multi-polygon each make one record of two parts: 3 vertices per line part and
                   ' 5 per closed ring.
                   Dim line = Function(lat As Double) gf.CreateLineString({New NetTopologySuite.Geometries.Coordinate(27.63, lat), New NetTopologySuite.Geometries.Coordinate(27.64, lat), New NetTopologySuite.Geometries.Coordinate(27.65, lat)})
                   Dim lines = gf.CreateMultiLineString({line(-23.66), line(-23.62)})
                   Dim rings = gf.CreateMultiPolygon({MapData.Ring(-23.69, 27.59, -23.6, 27.68), MapData.Ring(-23.6, 27.68, -23.51, 27.77)})
                   MapData.WriteShp(Path.Combine(m.Folder, m.District & "-LM.shp"), "S12_NAME", m.LM, rings)
                   MapData.WriteShp(Path.Combine(m.Folder, m.District & "-NROADS.shp"), "ROAD_LINK1", "N11", lines)
                   MapData.WriteShp(Path.Combine(m.Folder, m.District & "-RALROADS.shp"), "ROAD_LINK1", "D3500", lines)
                   MapData.WriteShp(Path.Combine(m.Folder, m.District & "-PLACES.shp"), "TOWN_NAME", m.Village, rings)
                   g.butRedraw.PerformClick()
                   ' The second part of each record starts after the first and holds as many vertices.
                   For Each t In {"LM", "NRoads", "RAL", "Places"}
                       ' Each field is a Long(,) table of parts. Row i holds part i's first vertex
                       ' index in column 0 and its last in column 1. Public and NonPublic are both
                       ' given, so the field is found whatever its access.
                       Dim a = CType(GetType(fMainGUI).GetField(t, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(g), Long(,))
                       ' Worked example: if part 1 of a line record is vertices 1 to 3, part 2
                       ' must be 4 to 6, so a(2,0) = 3 + 1 and 6 - 4 = 3 - 1. For the rings it is
                       ' 1 to 5, then 6 to 10.
                       Assert.Equal(a(1, 1) + 1, a(2, 0))
                       Assert.Equal(a(1, 1) - a(1, 0), a(2, 1) - a(2, 0))
                   Next
               End Sub)
    End Sub

    ''' <summary>Slip: READ was disabled only for the links, so a click while the layers loaded read again over them.</summary>
    <Fact>
    Public Sub ReadIsDisabledWhileTheLayersLoad()
        Ui.Run(Sub()
                   Dim g = Open("QUARETRA12")
                   Dim enabled As New List(Of Boolean)
                   ' Records butRedraw.Enabled each time g.L1's text changes during READ.
                   AddHandler g.L1.TextChanged, Sub() enabled.Add(g.butRedraw.Enabled)
                   g.butRedraw.PerformClick()
                   ' NotEmpty stops the check from passing when no change was seen at all. READ
                   ' must be enabled again once it has finished.
                   Assert.NotEmpty(enabled)
                   Assert.DoesNotContain(True, enabled)
                   Assert.True(g.butRedraw.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZoomInAndOutAroundTheClickWithTheirCursors()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim w0 = Width(g)
                   g.butZoomIn.PerformClick()
                   ' ZOOM IN switches the cursor to the form's zoom-in cursor, and the mode stays
                   ' on after a click.
                   Assert.Same(g.zoominCursor, g.Cursor)
                   ' The longitude under 600, 300 is read before the click because it should
                   ' become the middle of the view.
                   Dim c = LatLonAt(g, 600, 300)
                   Click(g, New Point(600, 300))
                   ' One click must halve the width (checked to 4 decimals) and centre the clicked
                   ' longitude (checked to 3).
                   Assert.Equal(w0 / 2, Width(g), 4)
                   Dim mid = LatLonAt(g, g.PicGPS.Width \ 2, g.PicGPS.Height \ 2)
                   Assert.Equal(c(1), mid(1), 3)
                   Assert.Same(g.zoominCursor, g.Cursor)
                   g.butZoomOut.PerformClick()
                   Assert.Same(g.zoomoutCursor, g.Cursor)
                   ' A zoom-out click, wherever it lands, must double the width back to w0.
                   Click(g, New Point(100, 100))
                   Assert.Equal(w0, Width(g), 4)
               End Sub)
    End Sub

    <Fact>
    Public Sub PanMovesTheViewByTheDrag()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim before = LatLonAt(g, 400, 400)
                   g.butPan.PerformClick()
                   ' Down at 400, 400, then Move and Up at 500, 450. The ground point first under
                   ' the pointer must end under 500, 450, to 5 decimals.
                   Mouse(g.PicGPS, "Down", 400, 400)
                   Mouse(g.PicGPS, "Move", 500, 450)
                   Mouse(g.PicGPS, "Up", 500, 450)
                   Dim after = LatLonAt(g, 500, 450)
                   Assert.Equal(before(0), after(0), 5)
                   Assert.Equal(before(1), after(1), 5)
                   ' One drag only: the next drag does not pan.
                   Mouse(g.PicGPS, "Down", 400, 400)
                   Mouse(g.PicGPS, "Up", 600, 400)
                   Assert.Equal(before(1), LatLonAt(g, 500, 450)(1), 5)
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviousAndInitialScaleStepBack()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim w0 = Width(g)
                   g.butZoomIn.PerformClick()
                   Click(g, New Point(400, 400))
                   Click(g, New Point(400, 400))
                   Assert.Equal(w0 / 4, Width(g), 4)
                   ' PREVIOUS SCALE undoes one step, back to w0/2, and leaves zoom mode, so the
                   ' cursor is the default again.
                   g.butPreviousScale.PerformClick()
                   Assert.Equal(w0 / 2, Width(g), 4)
                   Assert.Same(Cursors.Default, g.Cursor)
                   g.butZoomIn.PerformClick()
                   Click(g, New Point(400, 400))
                   ' INITIAL SCALE must return the full width w0 even after the further zoom.
                   g.butInitialScale.PerformClick()
                   Assert.Equal(w0, Width(g), 4)
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectLinkByClickDrawsItRedAndFitZoomsToIt()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim l = MapData.Write().Link("LH2_010")
                   ' SELECT LINK shows the link list as well as preparing a pick by clicking the
                   ' picture.
                   g.butSelectLink.PerformClick()
                   Assert.True(g.ListLinks.Visible)
                   ' The click lands on LH2_010's middle vertex at 27.72 E, -23.65, a point on the
                   ' link itself.
                   Click(g, PixelOf(g, l.Lat(1), l.Lon(1)))
                   Assert.Equal("LH2_010", g.LSelectedLink.Text)
                   Assert.Equal("Seleka", g.LSelectedPlace.Text)
                   ' nSelectedLink counts from 1 in file order, and LH2_010 is the third link
                   ' MapData writes.
                   Assert.Equal(3, g.nSelectedLink)
                   Assert.False(g.ListLinks.Visible)
                   ' The selected link is expected in red, and FIT becomes available.
                   SameColour(Color.Red, LinkColour(g, l))
                   Assert.True(g.butFit.Enabled)
                   g.butFit.PerformClick()
                   ' The view is a square around the link, twice its larger span (0.04 of longitude) wide.
                   Assert.Equal(0.08, Width(g), 3)
                   ' The centre is the middle of LH2_010's box: lat (-23.66 + -23.64)/2 = -23.65
                   ' and lon (27.70 + 27.74)/2 = 27.72.
                   Dim mid = LatLonAt(g, g.PicGPS.Width \ 2, g.PicGPS.Height \ 2)
                   Assert.Equal(-23.65, mid(0), 3)
                   Assert.Equal(27.72, mid(1), 3)
               End Sub)
    End Sub

    ''' <summary>Slip: a click in link pick mode with no links read indexed link -1 and threw.</summary>
    <Fact>
    Public Sub SelectLinkClickWithNoLinksKeepsNoLinkSelected()
        Ui.Run(Sub()
                   Dim g = Open("QUARETRA12")
                   ' Overwrites the links cache with a count of 0 and no records, so READ finds no
                   ' links.
                   MapData.WriteLinksBin(MapData.Write().LinksBin, New List(Of MapLink))
                   g.butRedraw.PerformClick()
                   g.butSelectLink.PerformClick()
                   ' A click in pick mode with no links must leave nothing selected and still hide
                   ' the list.
                   Click(g, New Point(400, 400))
                   Assert.Equal("No Link Selected", g.LSelectedLink.Text)
                   Assert.False(g.ListLinks.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectLinkFromTheListFitsTheView()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   PickFromList(g, "LH1_020")
                   Assert.Equal("LH1_020", g.LSelectedLink.Text)
                   Assert.Equal("Seleka", g.LSelectedPlace.Text)
                   Assert.False(g.ListLinks.Visible)
                   ' LH1_020 spans -23.58 to -23.55 and 27.66 to 27.70, so the view centre is
                   ' expected at -23.565, 27.68.
                   Dim mid = LatLonAt(g, g.PicGPS.Width \ 2, g.PicGPS.Height \ 2)
                   Assert.Equal(-23.565, mid(0), 3)
                   Assert.Equal(27.68, mid(1), 3)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadHandsTheLinkBackToTheBlockPavingForm()
        Ui.Run(Sub()
                   ' TMHBP mode, which this test drives through fBlock.
                   Prepare("TMHBP")
                   Dim main = Ui.Main()
                   main.butBlock.PerformClick()
                   Dim fb = LansaZo.My.MyProject.Forms.fBlock
                   ' fBlock's Timer2 stopping is taken as the form being ready, just as for
                   ' fQUARETRA12 elsewhere.
                   WaitFor(Function() Not fb.Timer2.Enabled)
                   Dim shown = False
                   ' The handler is registered before butGUI is clicked. shown records that it
                   ' ran, and the test checks it after the click returns.
                   Ui.OnForm(Function(x) TypeOf x Is fMainGUI,
                             Sub(x)
                                 shown = True
                                 Dim g = CType(x, fMainGUI)
                                 WaitFor(Function() Not g.Timer1.Enabled)
                                 g.butRedraw.PerformClick()
                                 PickFromList(g, "LH1_020")
                                 g.butDone.PerformClick()
                             End Sub)
                   fb.butGUI.PerformClick()
                   Assert.True(shown)
                   ' After LOAD the map is hidden, and fBlock's controls are expected to be
                   ' selectable again.
                   Assert.False(Map().Visible)
                   ' The form can be used again (Mono left it disabled after the modal map was hidden).
                   Assert.True(fb.butGUI.CanSelect)
                   Assert.Equal("LH1_020", fb.tLink.Text)
                   Assert.Equal("Seleka", fb.tVillageName.Text)
                   Assert.Equal("WATERBERG", fb.tDistrict.Text)
                   Assert.Equal("LEPHALALE", fb.tLM.Text)
                   ' tEndkm is the length in km to three decimals: 1250 m / 1000 = 1.250.
                   Assert.Equal("1.250", fb.tEndkm.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadWithNoLinkSelectedAsksForOne()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim msg = Ui.CloseNextMessageBox()
                   ' LOAD with no link picked must give its message and keep the map open.
                   g.butDone.PerformClick()
                   Assert.StartsWith("First select a Link to Load", msg())
                   Assert.True(g.Visible)
               End Sub)
    End Sub

    ''' <summary>Slip: CANCEL set no flag for TMHBP and QUARETRA12, so those forms loaded the link anyway.</summary>
    <Theory>
    <InlineData("TMHBP")>
    <InlineData("QUARETRA12")>
    Public Sub CancelLeavesTheFormAsItWas(ByVal mode As String)
        Ui.Run(Sub()
                   Prepare(mode)
                   Dim main = Ui.Main()
                   Dim form As Form, link As Control, gui As Button
                   ' Either form is opened from fMain and waited on through its Timer2. Its link
                   ' box and GUI button are then held in common variables for the rest of the
                   ' test.
                   If mode = "TMHBP" Then
                       main.butBlock.PerformClick()
                       Dim fb = LansaZo.My.MyProject.Forms.fBlock
                       WaitFor(Function() Not fb.Timer2.Enabled)
                       form = fb : link = fb.tLink : gui = fb.butGUI
                   Else
                       main.but12.PerformClick()
                       Dim f12 = LansaZo.My.MyProject.Forms.fQUARETRA12
                       WaitFor(Function() Not f12.Timer2.Enabled)
                       form = f12 : link = f12.tLink : gui = f12.butGUI
                   End If
                   ' A marker link that CANCEL must leave in place, even after LH1_020 has been
                   ' picked on the map.
                   link.Text = "KEEP_010"
                   Dim shown = False
                   Ui.OnForm(Function(x) TypeOf x Is fMainGUI,
                             Sub(x)
                                 shown = True
                                 Dim g = CType(x, fMainGUI)
                                 WaitFor(Function() Not g.Timer1.Enabled)
                                 g.butRedraw.PerformClick()
                                 PickFromList(g, "LH1_020")
                                 g.butCancel.PerformClick()
                             End Sub)
                   gui.PerformClick()
                   Assert.True(shown)
                   Assert.False(Map().Visible)
                   Assert.True(gui.CanSelect)
                   Assert.Equal("KEEP_010", link.Text)
               End Sub)
    End Sub

    ''' <summary>Slip: LOAD in QUARETRA9D mode cleared fBlock's flag instead of fQUARETRA9D's.</summary>
    <Fact>
    Public Sub LoadIn9DModeClearsThe9DFormsCancelFlag()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA9D")
                   Dim f9d = LansaZo.My.MyProject.Forms.fQUARETRA9D
                   ' bCancel is set first so the test can see LOAD clear it.
                   f9d.bCancel = True
                   PickFromList(g, "LH1_010")
                   g.butDone.PerformClick()
                   Assert.False(f9d.bCancel)
                   Assert.True(f9d.Visible)
                   Assert.False(g.Visible)
                   f9d.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub AddNewLinkWritesStatusNewAAndDrawsIt()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   ' NEW LINK sets the point cursor. The first click sets the start and asks for
                   ' the end.
                   g.butNewLink.PerformClick()
                   Assert.Same(g.PointCursor, g.Cursor)
                   Click(g, PixelOf(g, -23.62, 27.63))
                   Assert.Equal("Click New LINK END", g.lStatus.Text)
                   ' The second click, at the end point, opens the add-link box showing the map's
                   ' district and LM.
                   Click(g, PixelOf(g, -23.63, 27.65))
                   Assert.True(g.wAddLink.Visible)
                   Assert.Equal("WATERBERG", g.tCurrentDistrict.Text)
                   Assert.Equal("LEPHALALE", g.tCurrentLM.Text)
                   g.tAddVillage.Text = "Seleka"
                   g.tAddLink_Road.Text = "lh9"
                   ' Road "lh9" and link "030" are expected to join as LH9_030, in upper case.
                   g.tAddLink_Link.Text = "030"
                   g.butAddLink.PerformClick()
                   Assert.False(g.wAddLink.Visible)
                   Dim lines = StatusLines("StatusNewA.txt")
                   Assert.Equal("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon", lines(0))
                   Dim s = lines(1).Split(","c)
                   ' The range is 0.000 to 0.100 and the status is " NEW" with its leading space.
                   ' The row carries QUARETRA9E even though the map was opened in QUARETRA12 mode.
                   Assert.Equal({"WATERBERG", "LEPHALALE", "Seleka", "LH9_030", "QUARETRA9E", "0.000", "0.100", " NEW"}, s.Take(8).ToArray())
                   Assert.Equal(Format(Now, "yyyy-MM-dd"), s(8))
                   ' Columns 9 and 12 are sLat and eLon, taken from the first and second click
                   ' points.
                   Assert.Equal(-23.62, Double.Parse(s(9), CultureInfo.InvariantCulture), 3)
                   Assert.Equal(27.65, Double.Parse(s(12), CultureInfo.InvariantCulture), 3)
                   g.butRedraw.PerformClick()
                   ' After READ the new link is listed fourth, after MapData's three.
                   Assert.Contains("LH9_030" & vbTab & vbTab & " :4", g.ListLinks.Items.Cast(Of String))
                   ' The midpoint of the new link, ((-23.62 + -23.63)/2, (27.63 + 27.65)/2) =
                   ' (-23.625, 27.64), must be drawn brown.
                   Dim p = PixelOf(g, -23.625, 27.64)
                   SameColour(Color.Brown, CType(g.PicGPS.Image, Bitmap).GetPixel(p.X, p.Y))
               End Sub)
    End Sub

    <Theory>
    <InlineData(True, "NA")>
    <InlineData(False, "CONSTR")>
    Public Sub MarkLinkWritesStatusA(ByVal na As Boolean, ByVal status As String)
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim msg = Ui.CloseNextMessageBox()
                   ' Pressing MARK before any link is picked must only give the message.
                   g.butMarkNA.PerformClick()
                   Assert.Equal("PLEASE SELECT A LINK FIRST!", msg())
                   PickFromList(g, "LH1_010")
                   g.butMarkNA.PerformClick()
                   Assert.True(g.wMarkNA.Visible)
                   ' The box splits the link name at the underscore: road LH1, link 010.
                   Assert.Equal("LH1", g.tNARoad.Text)
                   Assert.Equal("010", g.tNALink.Text)
                   ' The theory's na picks the NA or the construction button, which gives status
                   ' NA or CONSTR.
                   If na Then g.rbNA.Checked = True Else g.rbConstruction.Checked = True
                   g.butMarkNAOK.PerformClick()
                   Assert.False(g.wMarkNA.Visible)
                   Dim lines = StatusLines("StatusA.txt")
                   ' The file holds the header and one row. The row ends in a comma, with no
                   ' coordinates after it.
                   Assert.Equal(2, lines.Length)
                   Assert.Equal("WATERBERG,LEPHALALE,Seleka,LH1_010,QUARETRA9E,0.000,0.100," & status & "," & Format(Now, "yyyy-MM-dd") & ",", lines(1))
                   Assert.Contains("LH1_010," & status, g.ListStatus.Items.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub LinksShowTheirStatusColours()
        Ui.Run(Sub()
                   Dim m = Prepare("QUARETRA12")
                   ' Rows for DONE, NA and CONSTR. The last is for LH2_010 under MOGALAKWENA, not
                   ' the map's LEPHALALE.
                   File.WriteAllLines(Path.Combine(Application.StartupPath, "StatusA.txt"), {
                       "DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon",
                       "WATERBERG,LEPHALALE,Seleka,LH1_010,QUARETRA12,0.000,0.100,DONE,2024-01-01,",
                       "WATERBERG,LEPHALALE,Seleka,LH1_020,QUARETRA12,0.000,0.100,NA,2024-01-01,",
                       "WATERBERG,MOGALAKWENA,Bakenberg,LH2_010,QUARETRA12,0.000,0.100,CONSTR,2024-01-01,"})
                   ' A new link with status NEW-CONSTR and its own end points, from -23.62, 27.63
                   ' to -23.63, 27.65.
                   File.WriteAllLines(Path.Combine(Application.StartupPath, "StatusNewA.txt"), {
                       "DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon",
                       "WATERBERG,LEPHALALE,Seleka,NEW_010,QUARETRA9E,0.000,0.100,NEW-CONSTR,2024-01-01,-23.62,27.63,-23.63,27.65"})
                   Dim g = Map()
                   g.Show()
                   WaitFor(Function() Not g.Timer1.Enabled)
                   g.butRedraw.PerformClick()
                   ' DONE is expected in green and NA in gold.
                   SameColour(Color.Green, LinkColour(g, m.Link("LH1_010")))
                   SameColour(Color.Gold, LinkColour(g, m.Link("LH1_020")))
                   ' Rows of another LM do not apply.
                   SameColour(Color.Blue, LinkColour(g, m.Link("LH2_010")))
                   ' The new link's midpoint at -23.625, 27.64 must be black for NEW-CONSTR.
                   Dim p = PixelOf(g, -23.625, 27.64)
                   SameColour(Color.Black, CType(g.PicGPS.Image, Bitmap).GetPixel(p.X, p.Y))
               End Sub)
    End Sub

    ''' <summary>Slip: Timer2 had no branch for TMHBP and QUARETRA12, so Center GPS went to 0,0.</summary>
    <Theory>
    <InlineData("TMHBP")>
    <InlineData("QUARETRA12")>
    <InlineData("QUARETRA19")>
    Public Sub CenterGpsFollowsTheFixOfFMain(ByVal mode As String)
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   ' No port is opened. bUseGPS and the lat and lon labels are set directly, and
                   ' the map is expected to take them as the fix.
                   main.bUseGPS = True
                   main.llat.Text = "-23.6100000"
                   main.llon.Text = "27.6900000"
                   Dim g = OpenAndRead(mode)
                   ' Setting Timer2 to 20 ms lets the map pick up fMain's fix quickly.
                   g.Timer2.Interval = 20
                   WaitFor(Function() g.labGPSLat.Text = "-23.6100000")
                   Assert.Equal("27.6900000", g.labGPSLon.Text)
                   g.butCentreGPS.PerformClick()
                   ' CENTRE GPS must put the fix in the middle of the view, with the GPS marker's
                   ' Left within 2 pixels of the picture's centre column.
                   Dim mid = LatLonAt(g, g.PicGPS.Width \ 2, g.PicGPS.Height \ 2)
                   Assert.Equal(-23.61, mid(0), 3)
                   Assert.Equal(27.69, mid(1), 3)
                   Assert.InRange(g.labGPSPos.Left, g.PicGPS.Width \ 2 - 2, g.PicGPS.Width \ 2 + 2)
               End Sub)
    End Sub

    <Fact>
    Public Sub CenterGpsWithoutGpsSaysNotConnected()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim msg = Ui.CloseNextMessageBox()
                   g.butCentreGPS.PerformClick()
                   Assert.Equal("GPS not connected", msg())
               End Sub)
    End Sub

    <Fact>
    Public Sub RightClickFillsTheStructureGpsBoxesOfQuaretra19()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   ' The lat and lon under 300, 200 are read before the click, because the right
                   ' click must not change the view.
                   Dim at = LatLonAt(g, 300, 200)
                   Click(g, New Point(300, 200), MouseButtons.Right)
                   Dim f19 = LansaZo.My.MyProject.Forms.fQUARETRA19
                   ' Degrees and minutes are whole parts and seconds are the remainder. For lon
                   ' 27.65, minutes = Int(0.65*60) = 39 and seconds = (39.0 - 39)*60 = 0. Latitude
                   ' uses its absolute value. The fixed 23 and 27 hold because MapData's area lies
                   ' at 23 S, 27 E.
                   Dim lat = Math.Abs(at(0)), lon = at(1)
                   Assert.Equal("23", f19.tB_GI_GPS_LAT_DD.Text)
                   Assert.Equal(CStr(Int((lat - 23) * 60)), f19.tMC_GI_GPS_Lat_MM.Text)
                   Assert.Equal("27", f19.tLC_GI_GPS_LON_DD.Text)
                   Assert.Equal(CStr(Int((lon - 27) * 60)), f19.tB_GI_GPS_LON_MM.Text)
                   Dim ss = (((lon - 27) * 60) - Int((lon - 27) * 60)) * 60
                   ' Seconds are compared to 0 decimal places, so both values are rounded to whole
                   ' seconds.
                   Assert.Equal(ss, Double.Parse(f19.tMC_GI_GPS_Lon_SS.Text, CultureInfo.InvariantCulture), 0)
                   ' A right click does not select, zoom or pan.
                   Assert.Equal("No Link Selected", g.LSelectedLink.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LayerLabelAndGridBoxesRedraw()
        Ui.Run(Sub()
                   Dim g = OpenAndRead("QUARETRA12")
                   Dim m = MapData.Write()
                   ' A point 0.01 north of the middle vertex is still on N11, which runs along
                   ' 27.635 from -23.66 to -23.62.
                   Dim road = PixelOf(g, m.NRoadMid(0) + 0.01, m.NRoadMid(1))
                   SameColour(Color.Blue, CType(g.PicGPS.Image, Bitmap).GetPixel(road.X, road.Y))
                   g.cNRoads.Checked = False
                   ' Unticking the national roads must redraw without the road, so the pixel is no
                   ' longer blue.
                   Assert.NotEqual(Color.Blue.ToArgb(), CType(g.PicGPS.Image, Bitmap).GetPixel(road.X, road.Y).ToArgb())
                   ' Toggling each of the other layer, label and grid boxes must produce a new
                   ' Image object, meaning the picture was redrawn.
                   For Each c As CheckBox In {g.cBorders, g.cRALRoads, g.cPlaces, g.cBordersL, g.cNRoadsL, g.cRALRoadsL, g.cPlacesL, g.cShowGrid}
                       Dim before = g.PicGPS.Image
                       c.Checked = Not c.Checked
                       Assert.NotSame(before, g.PicGPS.Image)
                   Next
                   ' The grid is off now: no light blue line is left.
                   Dim img = CType(g.PicGPS.Image, Bitmap)
                   ' The grid started ticked, so the loop turned it off. No pixel in the row one
                   ' third of the way down may be light blue.
                   Dim blue = Enumerable.Range(0, img.Width).Count(Function(x) img.GetPixel(x, img.Height \ 3).ToArgb() = Color.LightBlue.ToArgb())
                   Assert.Equal(0, blue)
                   g.cShowGrid.Checked = True
                   img = CType(g.PicGPS.Image, Bitmap)
                   ' With the grid on again, a column just right of the centre must cross at least
                   ' one light blue line.
                   blue = Enumerable.Range(0, img.Height).Count(Function(y) img.GetPixel(img.Width \ 2 + 3, y).ToArgb() = Color.LightBlue.ToArgb())
                   Assert.True(blue > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingLinksFileGivesItsMessage()
        Ui.Run(Sub()
                   ' No data is written and fMain is at ALL, so the links file the map expects is
                   ' not there.
                   Dim g = Open("QUARETRA12", noData:=True)
                   Dim msg = Ui.CloseNextMessageBox()
                   g.butRedraw.PerformClick()
                   Assert.StartsWith("The specified shapefile: ", msg())
                   Assert.EndsWith("-LINKS.shp.bin is Missing!", msg())
                   Assert.False(g.butZoomIn.Enabled)
                   Assert.True(g.Visible)
               End Sub)
    End Sub

    ''' <summary>Slip: the readers took berr ByVal, so READ drew an empty map after a read error and threw.</summary>
    <Fact>
    Public Sub ReadErrorStopsTheDraw()
        Ui.Run(Sub()
                   Dim g = Open("QUARETRA12")
                   Dim m = MapData.Write()
                   ' A links shapefile that has a STREET_LIN field but no LENGTH field.
                   Dim shp = Path.Combine(m.Folder, m.Entry & "-LINKS.shp")
                   Try
                       ' The ring's exterior is written as a line geometry; the CType only widens
                       ' it to Geometry for WriteShp.
                       MapData.WriteShp(shp, "STREET_LIN", "LH1_010", CType(MapData.Ring(-23.6, 27.6, -23.5, 27.7).ExteriorRing, NetTopologySuite.Geometries.Geometry))
                       ' Unticking cUseBin makes READ take this .shp instead of the .bin cache.
                       g.cUseBin.Checked = False
                       Dim msg = Ui.CloseNextMessageBox()
                       g.butRedraw.PerformClick()
                       Assert.EndsWith("does not contain LENGTH field!", msg())
                       Assert.False(g.butZoomIn.Enabled)
                   Finally
                       ' Deletes the .shp and its .shx, .dbf and .cpg companions so later tests
                       ' find only the .bin.
                       For Each ext In {".shp", ".shx", ".dbf", ".cpg"}
                           File.Delete(Path.ChangeExtension(shp, ext))
                       Next
                   End Try
               End Sub)
    End Sub

    ''' <summary>Slip: ListBMSLinks, the QUARETRA19 links with structures, was never shown.</summary>
    <Fact>
    Public Sub Quaretra19ShowsItsStructureLinksWhenSelecting()
        Ui.Run(Sub()
                   Dim f19 = LansaZo.My.MyProject.Forms.fQUARETRA19
                   ' One structure link in slot 1, leaving slot 0 empty. Each row reads
                   ' DISTRICT,LM,LINK.
                   f19.nListLinksBMS = 1
                   f19.sListLinksBMS = {"", "WATERBERG,LEPHALALE,LH2_010"}
                   Try
                       Dim g = OpenAndRead("QUARETRA19")
                       ' Listed in the same way as ListLinks, with :3 for LH2_010's place in the
                       ' links file.
                       Assert.Equal({"LH2_010" & vbTab & vbTab & " :3"}, g.ListBMSLinks.Items.Cast(Of String).ToArray())
                       g.butSelectLink.PerformClick()
                       Assert.True(g.ListBMSLinks.Visible)
                       g.ListBMSLinks.SelectedIndex = 0
                       Assert.Equal("LH2_010", g.LSelectedLink.Text)
                       Assert.False(g.ListBMSLinks.Visible)
                   Finally
                       f19.nListLinksBMS = 0
                   End Try
               End Sub)
    End Sub

    ''' <summary>Slip: a link picked from ListBMSLinks was named after its village, not the structure's place.</summary>
    <Fact>
    Public Sub Quaretra19StructureLinkFromTheListNamesTheStructuresPlace()
        Ui.Run(Sub()
                   Dim fb = Path.Combine(Application.StartupPath, "Shapes", "Bridges_2BS.txt")
                   ' The shipped text is kept so Finally can write it back.
                   Dim keep = File.ReadAllText(fb)
                   Try
                       ' A single bridge row that places LH2_010 at Matlou rather than MapData's
                       ' village Seleka.
                       File.WriteAllLines(fb, {"WATERBERG,LEPHALALE,Matlou,LH2_010,B1"})
                       ' A new fQUARETRA19 is opened from but19 after the file has been replaced,
                       ' so the form starts from this row.
                       LansaZo.My.MyProject.Forms.fQUARETRA19 = Nothing
                       Ui.Main().but19.PerformClick()
                       Dim g = OpenAndRead("QUARETRA19")
                       g.butSelectLink.PerformClick()
                       g.ListBMSLinks.SelectedIndex = 0
                       Assert.Equal("LH2_010", g.LSelectedLink.Text)
                       Assert.Equal("Matlou", g.LSelectedPlace.Text)
                   Finally
                       File.WriteAllText(fb, keep)
                       ' The form is closed rather than left as a default instance built from the
                       ' test's bridge row.
                       LansaZo.My.MyProject.Forms.fQUARETRA19.Close()
                   End Try
               End Sub)
    End Sub
End Class
