Imports System.Reflection
Imports System.Threading

''' <summary>
''' fBlock (segmented block paving, "TMHBP"), opened from fMain's TMH BLOCK PAVING button as a user
''' opens it. Each test uses its own road name, so the files it writes do not meet another test's.
''' </summary>
Public Class BlockTests

    Private Shared nRoad As Integer = 0

    ''' <summary>A road name no other test (or earlier run) uses, e.g. "BK1234567".</summary>
    Private Shared Function NewRoad() As String
        nRoad += 1
        Return "BK" & (DateTime.Now.Ticks \ 10000000 Mod 10000000).ToString() & nRoad
    End Function

    Private Shared Function OpenBlock() As LansaZo.fBlock
        Dim m = Ui.Main()
        m.butBlock.PerformClick()
        Dim b = LansaZo.My.MyProject.Forms.fBlock
        ' Timer2 does the start-up clear 250 ms after load and then switches itself off.
        Ui.Pump(Function() Not b.Timer2.Enabled)
        Return b
    End Function

    ''' <summary>A mouse click on a picture box, which Mono raises as Click with MouseEventArgs.</summary>
    Private Shared Sub Tap(ByVal c As Control, Optional ByVal btn As MouseButtons = MouseButtons.Left)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(btn, 1, 1, 1, 0)})
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Answers the map dialog as a user picking links(k - 1) of a road in village: the map's link
    ''' table holds the road's links (lengths 1250, 1500, ... m), then Done. Returns whether fBlock
    ''' was usable (Enabled) once the map had closed.
    ''' </summary>
    ''' <remarks>
    ''' Mono leaves the forms a modal dialog disabled when the dialog ends by Hide (the map's Done
    ''' and Cancel), where Windows enables them again. That is the map's to mend; this enables them
    ''' as Windows would, and hands back what it found.
    ''' </remarks>
    Private Shared Function PickOnMap(ByVal b As LansaZo.fBlock, ByVal links() As String, ByVal k As Integer, ByVal village As String) As Boolean
        Ui.OnForm(Function(f) TypeOf f Is LansaZo.fMainGUI,
                  Sub(f)
                      Dim g = DirectCast(f, LansaZo.fMainGUI)
                      ' The map preselects a district on its first timer tick.
                      Ui.Pump(Function() Not g.Timer1.Enabled)
                      For i = 1 To links.Length
                          g.gps_Link(i) = links(i - 1) : g.Links(i, 0) = i : g.Links(i, 2) = 1000 + 250 * i
                      Next
                      g.nLinks = links.Length : g.nSelectedLink = k
                      g.LSelectedLink.Text = links(k - 1) : g.LSelectedPlace.Text = village
                      g.labDistrict.Text = "Test District" : g.labLM.Text = "DC 1-Test LM\LINKS.shp"
                      g.butDone.PerformClick()
                  End Sub)
        b.butGUI.PerformClick()
        Dim usable = b.Enabled
        b.Enabled = True : Ui.Main().Enabled = True
        Return usable
    End Function

    ''' <summary>
    ''' Clicks SAVE and, when the incomplete list opens, records its lines and answers with the
    ''' button choose picks. Returns the lines (Nothing when the list did not open).
    ''' </summary>
    Private Shared Function Save(ByVal b As LansaZo.fBlock, ByVal choose As Func(Of LansaZo.fErrorNotComplete, Button)) As List(Of String)
        Dim shown As List(Of String) = Nothing
        Dim tm As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim d = Application.OpenForms.OfType(Of LansaZo.fErrorNotComplete)().FirstOrDefault(Function(x) x.Visible)
                                If d Is Nothing Then Return
                                tm.Stop()
                                shown = d.ListBox1.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()
                                choose(d).PerformClick()
                            End Sub
        tm.Start()
        Try
            b.butSave.PerformClick()
        Finally
            tm.Dispose()
        End Try
        Return shown
    End Function

    Private Shared Function DataFile(ByVal link As String, ByVal suffix As String) As String
        Return Path.Combine(Application.StartupPath, "data", Format(Now, "yyyy-MM-dd"), link.Replace("_", "#") & "#TMHBP#" & suffix)
    End Function

    Private Shared Function StatusRows(ByVal link As String) As String()
        Dim fn = Path.Combine(Application.StartupPath, "StatusA.txt")
        If Not File.Exists(fn) Then Return {}
        Return File.ReadAllLines(fn).Where(Function(l) l.Split(","c).Length > 3 AndAlso l.Split(","c)(3) = link).ToArray()
    End Function

    <Fact>
    Public Sub OpensFromMainAsBlockPaving()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Assert.True(b.Visible)
                       Assert.Equal("TMHBP", Ui.Main().QUARETRA9or12)
                       Assert.Equal("Not Selected", b.tLink.Text)
                       Assert.Equal("Survey not Started", b.ltotalafstand.Text)
                       Assert.Equal(Ui.Main().cInventory.Items.Count, b.cInventory.Items.Count)
                       Assert.False(b.loginvitem.Enabled)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ChooseLinkOnMapThenNextAndPrev()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Dim r = NewRoad()
                       Assert.False(b.ButNextLink.Enabled)
                       ' Link 002 is missing on this road, so NEXT from 001 skips to 003.
                       PickOnMap(b, {r & "_001", r & "_003"}, 1, "Ga Molepo")
                       Assert.Equal(r & "_001", b.tLink.Text)
                       Assert.Equal("Ga Molepo", b.tVillageName.Text)
                       Assert.Equal("Test District", b.tDistrict.Text)
                       Assert.Equal("TestLM", b.tLM.Text)
                       Assert.Equal("0.000", b.tStartkm.Text)
                       Assert.Equal("1.250", b.tEndkm.Text)

                       b.ButNextLink.PerformClick()
                       Assert.Equal(r & "_003", b.tLink.Text)
                       Assert.Equal("1.500", b.tEndkm.Text)
                       Assert.Equal(r & "_003", LansaZo.My.MyProject.Forms.fMainGUI.LSelectedLink.Text)


                       b.ButPrevLink.PerformClick()
                       Assert.Equal(r & "_001", b.tLink.Text)
                       Assert.Equal("1.250", b.tEndkm.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' After a link is chosen on the map (a fresh map, as on the first use in a session), fBlock
    ''' and fMain can be used again.
    ''' </summary>
    <Fact>
    Public Sub FormIsUsableAfterTheMapCloses()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       LansaZo.My.MyProject.Forms.fMainGUI = Nothing
                       Assert.True(PickOnMap(b, {NewRoad() & "_001"}, 1, "Ga Molepo"), "fBlock was left disabled when the map closed")
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' With GPS on, Start Survey logs Survey Started and the 10 m Distance lines as the GPS labels
    ''' of fMain move, and a save logs Survey Ended, all into the one _INVENTORY file.
    ''' </summary>
    <Fact>
    Public Sub StartSurveyLogsTheGpsDriveIntoOneInventoryFile()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Dim keep = {m.llat.Text, m.llon.Text, m.lelev.Text, m.ltyd.Text}
                   m.bUseGPS = True
                   m.llat.Text = "-25.0000000" : m.llon.Text = "29.0000000" : m.lelev.Text = "1200.0" : m.ltyd.Text = "101500.000"
                   Dim b = OpenBlock()
                   ' fBlock took the setting at Load; the map is kept off GPS (its marker is not
                   ' this part's).
                   m.bUseGPS = False
                   Try
                       Dim msg = Ui.CloseNextMessageBox()
                       b.buttonsurveystarted.PerformClick()
                       Assert.Equal("Reselect A Link", msg())

                       Dim r = NewRoad()
                       PickOnMap(b, {r & "_001"}, 1, "Ga Molepo")
                       b.buttonsurveystarted.PerformClick()
                       Assert.False(b.buttonsurveystarted.Enabled)
                       Assert.False(b.butExit.Enabled)
                       Assert.True(b.loginvitem.Enabled)
                       Assert.False(b.ButNextLink.Visible)

                       Ui.Pump(Function() b.lloginv.Items.Count > 0)
                       ' About 20 m north.
                       m.llat.Text = "-24.9998200"
                       Ui.Pump(Function() Val(b.ltotalafstand.Text) > 0)
                       Assert.InRange(Val(b.ltotalafstand.Text), 0.015, 0.025)

                       Save(b, Function(d) d.butPart)
                       Dim log = File.ReadAllLines(DataFile(r & "_001", "_INVENTORY.txt"))
                       Assert.StartsWith("Survey Started,101500.000,-25.0000000,29.0000000,1200.0,", log(0))
                       Assert.Contains(log, Function(l) l.StartsWith("Distance,101500.000,-24.9998200,"))
                       Assert.StartsWith("Survey Ended,", log.Last())
                       Assert.Single(Directory.GetFiles(Path.GetDirectoryName(DataFile(r, "")), r & "#*INVENTORY*"))

                       ' RESET ends the survey: the link buttons come back.
                       b.butreset.PerformClick()
                       Assert.True(b.ButNextLink.Visible And b.ButPrevLink.Visible And b.butExit.Enabled And b.buttonsurveystarted.Enabled)
                   Finally
                       b.Close()
                       m.llat.Text = keep(0) : m.llon.Text = keep(1) : m.lelev.Text = keep(2) : m.ltyd.Text = keep(3)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInventoryItemDuringASurvey()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Dim r = NewRoad()
                       PickOnMap(b, {r & "_001"}, 1, "Ga Molepo")
                       Assert.False(b.loginvitem.Enabled)
                       b.buttonsurveystarted.PerformClick()
                       b.TabControl1.SelectedTab = b.TabPage6
                       b.cInventory.Text = b.cInventory.Items(b.cInventory.Items.Count - 1).ToString()
                       b.loginvitem.PerformClick()
                       Dim line = File.ReadAllLines(DataFile(r & "_001", "_INVENTORY.txt")).Last()
                       Assert.Equal(b.cInventory.Text & "," & Format(b.gtime, "#0.000") & "," & Format(b.lat, "#0.0000000") & "," & Format(b.lon, "#0.0000000") & "," & Format(b.elev, "#0.0") & ",0.000", line)
                       Assert.StartsWith(line & " ----> ", b.lloginv.Items(b.lloginv.Items.Count - 1).ToString())
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingTilesChangesRowValuesAndVci()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Assert.Equal("100.0", b.LVCI.Text)
                       Tap(b.butsfd2) ' F3 degree 2
                       Tap(b.butsfe3) ' F3 extent 3
                       Assert.Equal("2.0", b.LF3d.Text)
                       Assert.Equal("6.0", b.LF3de.Text)
                       Assert.True(Val(b.LVCI.Text) < 100)
                       Tap(b.butsfd4) ' a second tile at degree 4: mean 3
                       Assert.Equal("3.0", b.LF3d.Text)
                       Assert.Equal("9.0", b.LF3de.Text)
                       Tap(b.butsfd4, MouseButtons.Right)
                       Assert.Equal("2.0", b.LF3d.Text)
                       Tap(b.butsfd0) ' none: clears the row
                       Assert.Equal("0.0", b.LF3d.Text)
                       Assert.Equal("0.0", b.LF3de.Text)
                       Assert.Equal("100.0", b.LVCI.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' SAVE on an incomplete link lists what is missing; BACK saves nothing, PART writes the PART
    ''' file and one StatusA row, also when the village name holds a space and the link is saved
    ''' twice.
    ''' </summary>
    <Fact>
    Public Sub SaveAsPartThroughTheIncompleteList()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Dim msg = Ui.CloseNextMessageBox()
                       b.butSave.PerformClick()
                       Assert.Equal("Please select a Link", msg())

                       Dim r = NewRoad()
                       PickOnMap(b, {r & "_001"}, 1, "Ga Molepo")
                       Dim shown = Save(b, Function(d) d.butBack)
                       Assert.Contains("Road Segment Information -> Start Description", shown)
                       Assert.False(File.Exists(DataFile(r & "_001", "_PART.txt")))

                       Save(b, Function(d) d.butPart)
                       Save(b, Function(d) d.butPart)
                       Assert.True(File.Exists(DataFile(r & "_001", "_PART.txt")))
                       Dim rows = StatusRows(r & "_001")
                       Assert.Single(rows)
                       Assert.Equal("Test District,TestLM,Ga Molepo," & r & "_001,TMHBP,0.000,1.250,PART," & Format(Now, "yyyy-MM-dd"), rows(0))
                       Assert.Equal(r & "_001", b.tLink.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' A complete link (every row rated "none", descriptions and road type filled) saves as DONE
    ''' with no list, and the form moves to the next link.
    ''' </summary>
    <Fact>
    Public Sub SaveAsDoneWhenComplete()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Dim r = NewRoad()
                       PickOnMap(b, {r & "_001", r & "_002"}, 1, "Ga Molepo")
                       For Each c As Control In {b.butsfd0, b.butscd0, b.butsald0, b.bcbsd0, b.bcld0, b.bf10d0, b.bf11d0, b.bf12d0, b.bf13d0,
                                                 b.bf14d0, b.bf15d0, b.bf16d0, b.bf17d0, b.bf50d0, b.bf51d0, b.bf52d0, b.bf53d0}
                           Tap(c)
                       Next
                       b.tStartDesc.Text = "bridge" : b.tEndDesc.Text = "school"
                       ' troadtype lies beyond the window's right edge; a user reaches it with Tab.
                       b.troadtype.Text = "Block"
                       Dim shown = Save(b, Function(d) d.butBack)
                       Assert.Null(shown)
                       Assert.True(File.Exists(DataFile(r & "_001", "_DONE.txt")))
                       Assert.EndsWith(",DONE," & Format(Now, "yyyy-MM-dd"), StatusRows(r & "_001").Single())
                       Assert.Equal(r & "_002", b.tLink.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopenedLinkShowsItsAnswersBack()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       Dim r = NewRoad()
                       PickOnMap(b, {r & "_001", r & "_002"}, 1, "Ga Molepo")
                       b.tRoadNo.Text = "R555" : b.tStartDesc.Text = "bridge" : b.tEndDesc.Text = "school"
                       b.cmbShape.Text = "S-B" : b.cmbChamfers.Text = "90"
                       Tap(b.butsfd2) : Tap(b.butsfe3)
                       Save(b, Function(d) d.butPart)
                       b.butreset.PerformClick()

                       PickOnMap(b, {r & "_001", r & "_002"}, 1, "Ga Molepo")
                       Assert.Equal(r & "_001", b.tLink.Text)
                       Assert.Equal("R555", b.tRoadNo.Text)
                       Assert.Equal("0.000", b.tStartkm.Text)
                       Assert.Equal("bridge", b.tStartDesc.Text)
                       Assert.Equal("1.250", b.tEndkm.Text)
                       Assert.Equal("school", b.tEndDesc.Text)
                       Assert.Equal("S-B", b.cmbShape.Text)
                       Assert.Equal("90", b.cmbChamfers.Text)
                       Assert.Equal("2.0", b.LF3d.Text)
                       Assert.Equal("6.0", b.LF3de.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' With the camera on, PHOTO shows and takes a photo of the link into Video\Front\link.
    ''' </summary>
    <Fact>
    Public Sub PhotoWithTheCameraOn()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   m.cbCamera.Checked = True
                   Dim t0 = Now
                   Do While m.VideoSourcePlayer1.GetCurrentVideoFrame() Is Nothing AndAlso (Now - t0).TotalSeconds < 5
                       Application.DoEvents()
                   Loop
                   Dim b = OpenBlock()
                   Try
                       Assert.True(b.ButPhoto.Visible)
                       Dim msg = Ui.CloseNextMessageBox()
                       b.ButPhoto.PerformClick()
                       Assert.Equal("Please select a Link", msg())

                       Dim r = NewRoad()
                       PickOnMap(b, {r & "_001"}, 1, "Ga Molepo")
                       b.ButPhoto.PerformClick()
                       Dim folder = Path.Combine(Application.StartupPath, "data", Format(Now, "yyyy-MM-dd"), "Video", "Front", r & "_001")
                       Assert.Equal("Captured Image to : " & folder & Path.DirectorySeparatorChar & r & "_001_0000.000.jpg", b.tStatus.Text)
                       Assert.True(File.Exists(Path.Combine(folder, r & "_001_0000.000.jpg")))
                   Finally
                       b.Close()
                       m.cbCamera.Checked = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PromptBoxesClearOnClickAndComeBackWhenLeftEmpty()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       For Each p In {Tuple.Create(CType(b.tRoadNo, TextBox), "Road No"), Tuple.Create(b.tStartkm, "Start KM"),
                                      Tuple.Create(b.tStartDesc, "Start DESC"), Tuple.Create(b.tEndkm, "END KM"), Tuple.Create(b.tEndDesc, "END DESC")}
                           Assert.Equal(p.Item2, p.Item1.Text)
                           Raise(p.Item1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                           Assert.Equal("", p.Item1.Text)
                           Raise(p.Item1, "OnLeave", EventArgs.Empty)
                           Assert.Equal(p.Item2, p.Item1.Text)
                           Raise(p.Item1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                           p.Item1.Text = "7"
                           Raise(p.Item1, "OnLeave", EventArgs.Empty)
                           Assert.Equal("7", p.Item1.Text)
                       Next
                       Raise(b.tRoadWidth, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                       b.tRoadWidth.Text = "6.5"
                       Raise(b.tRoadWidth, "OnLeave", EventArgs.Empty)
                       Assert.Equal("6.5  (M)", b.tRoadWidth.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheLink()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       PickOnMap(b, {NewRoad() & "_001"}, 1, "Ga Molepo")
                       b.tRoadNo.Text = "R1"
                       Tap(b.butsfd2) : Tap(b.butsfe3)
                       b.butreset.PerformClick()
                       Assert.Equal("Not Selected", b.tLink.Text)
                       Assert.Equal("Road No", b.tRoadNo.Text)
                       Assert.Equal("0.0", b.LF3d.Text)
                       Assert.Equal("0.0", b.LF3de.Text)
                       Assert.Equal("100.0", b.LVCI.Text)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   b.butExit.PerformClick()
                   Assert.True(b.IsDisposed)
                   Assert.False(LansaZo.My.MyProject.Forms.fBlock Is b)
               End Sub)
    End Sub

    ''' <summary>
    ''' A save on a link listed in StatusNewA.txt rewrites that row with the new status and keeps
    ''' the row's sLat, sLon, eLat and eLon, which the map reads as the link's position; the row
    ''' matches although its names hold spaces, and a short line in the list is passed over.
    ''' </summary>
    <Fact>
    Public Sub SaveKeepsTheStatusNewARowsPosition()
        Dim fn = Path.Combine(Application.StartupPath, "StatusNewA.txt")
        Dim before As String() = If(File.Exists(fn), File.ReadAllLines(fn), Nothing)
        Try
            Ui.Run(Sub()
                       Dim b = OpenBlock()
                       Try
                           Dim r = NewRoad()
                           File.AppendAllLines(fn, {"x,y", "Test District,TestLM,Ga Molepo," & r & "_001,TMHBP,0.000,1.250,NEW,2020-01-01,-25.1,29.1,-25.2,29.2"})
                           PickOnMap(b, {r & "_001"}, 1, "Ga Molepo")
                           Save(b, Function(d) d.butPart)
                           Dim row = File.ReadAllLines(fn).Single(Function(l) l.Contains(r & "_001"))
                           Assert.Equal("Test District,TestLM,Ga Molepo," & r & "_001,TMHBP,0.000,1.250,NEW-PART," & Format(Now, "yyyy-MM-dd") & ",-25.1,29.1,-25.2,29.2", row)
                           Assert.Empty(StatusRows(r & "_001"))
                           Assert.Contains("x,y", File.ReadAllLines(fn))
                       Finally
                           b.Close()
                       End Try
                   End Sub)
        Finally
            If before Is Nothing Then File.Delete(fn) Else File.WriteAllLines(fn, before)
        End Try
    End Sub

    ''' <summary>
    ''' A blank line in StatusA.txt stops neither the map pick, NEXT, PREV nor SAVE, and SAVE keeps
    ''' the line.
    ''' </summary>
    <Fact>
    Public Sub BlankStatusLineIsPassedOver()
        Dim fn = Path.Combine(Application.StartupPath, "StatusA.txt")
        Dim before As String() = If(File.Exists(fn), File.ReadAllLines(fn), Nothing)
        Try
            File.AppendAllLines(fn, {""})
            Ui.Run(Sub()
                       Dim b = OpenBlock()
                       Try
                           Dim r = NewRoad()
                           PickOnMap(b, {r & "_001", r & "_002"}, 1, "Ga Molepo")
                           b.ButNextLink.PerformClick()
                           Assert.Equal(r & "_002", b.tLink.Text)
                           b.ButPrevLink.PerformClick()
                           Assert.Equal(r & "_001", b.tLink.Text)
                           Save(b, Function(d) d.butPart)
                           Assert.Single(StatusRows(r & "_001"))
                           Assert.Contains("", File.ReadAllLines(fn))
                       Finally
                           b.Close()
                       End Try
                   End Sub)
        Finally
            If before Is Nothing Then File.Delete(fn) Else File.WriteAllLines(fn, before)
        End Try
    End Sub

    ''' <summary>Tabbing through a width box that shows its unit keeps one "  (M)" and the bare figure.</summary>
    <Fact>
    Public Sub WidthBoxesKeepOneUnitWhenTabbedThrough()
        Ui.Run(Sub()
                   Dim b = OpenBlock()
                   Try
                       For Each t In {b.tRoadWidth, b.tShoulderWidth}
                           t.Text = "6.5"
                           Raise(t, "OnLeave", EventArgs.Empty)
                           Raise(t, "OnLeave", EventArgs.Empty)
                           Assert.Equal("6.5  (M)", t.Text)
                       Next
                       Assert.Equal("6.5", b.roadwidth)
                       Assert.Equal("6.5", b.shoulderwidth)
                   Finally
                       b.Close()
                   End Try
               End Sub)
    End Sub
End Class
