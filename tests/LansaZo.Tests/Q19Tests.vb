''' <summary>
''' fQUARETRA19 (bridges, major and lesser culverts), opened from fMain's QUARETRA 19 button.
''' </summary>
Public Class Q19Tests

    ''' <summary>A fresh default fQUARETRA19, opened from fMain's button, so its Load runs again.</summary>
    Private Shared Function OpenQ19() As LansaZo.fQUARETRA19
        Dim m = Ui.Main()
        ' Setting the default instance to Nothing disposes any earlier form, so the button builds
        ' a new one whose Load reads the current files.
        LansaZo.My.MyProject.Forms.fQUARETRA19 = Nothing
        m.but19.PerformClick()
        ' One DoEvents lets the messages from showing the form run before it is returned.
        Application.DoEvents()
        Return LansaZo.My.MyProject.Forms.fQUARETRA19
    End Function

    Private Shared Function ShapesFile(ByVal name As String) As String
        ' The Shapes folder sits beside the program, not in fMain's data folder.
        Return Path.Combine(Application.StartupPath, "Shapes", name)
    End Function

    ''' <summary>Shows the tab page holding c, and the pages above it, as a user clicking the tabs would.</summary>
    Private Shared Sub ShowPageOf(ByVal c As Control)
        ' Walks up from the control; at each TabPage its parent TabControl selects it, so nested
        ' tabs are opened from the inside out.
        Dim p = c.Parent
        While p IsNot Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        End While
        ' DoEvents lets the selected pages lay out and paint before the caller clicks.
        Application.DoEvents()
    End Sub

    ''' <summary>Every control of type T under c, in control order.</summary>
    Private Shared Function AllOf(Of T As Control)(ByVal c As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each cc As Control In c.Controls
            If TypeOf cc Is T Then found.Add(CType(cc, T))
            ' Recursion collects matches depth-first: a control comes before its children, which
            ' come before its next sibling.
            found.AddRange(AllOf(Of T)(cc))
        Next
        Return found
    End Function

    <Fact>
    Public Sub OpensFromMainWithConfigAndEveryTabDraws()
        Ui.Run(Sub()
                   Dim f = OpenQ19()
                   Try
                       Assert.True(f.Visible)
                       Assert.Equal("QUARETRA19", Ui.Main().labQUARETRAType.Text)
                       ' Load stored the shared config's values.
                       Dim cfg = File.ReadAllLines(Path.Combine(Application.StartupPath, "resources", "configtmh12.cfg"))
                       ' value gives the text after the key on the first line starting with it; a
                       ' missing key makes First throw and fails the test.
                       Dim value = Function(key As String) cfg.First(Function(l) l.StartsWith(key)).Substring(key.Length)
                       Assert.Equal(value("Evaluator="), f.curEvaluator)
                       Assert.Equal(value("Road Width="), f.curRoadWidth)
                       Assert.Equal(value("Road Type="), f.curcType)
                       Assert.Equal(value("DM="), f.SelectedDM)
                       Assert.Equal(value("LM="), f.SelectedLM)
                       Assert.Equal(value("LMs="), f.SelectedLMs)
                       ' Each structure tab and each of its pages draws.
                       For Each outer As TabPage In f.TabControl2.TabPages
                           f.TabControl2.SelectedTab = outer
                           For Each inner As TabControl In AllOf(Of TabControl)(outer)
                               For Each page As TabPage In inner.TabPages
                                   inner.SelectedTab = page
                                   f.Refresh()
                                   Using bmp As New Bitmap(f.Width, f.Height)
                                       f.DrawToBitmap(bmp, New Rectangle(0, 0, f.Width, f.Height))
                                   End Using
                                   Assert.True(page.Visible, page.Text)
                               Next
                               ' Each inner TabControl goes back to its first page before the next
                               ' outer tab is shown.
                               inner.SelectedIndex = 0
                           Next
                           f.Refresh()
                           Assert.True(outer.Visible, outer.Text)
                       Next
                       ' The outer tab goes back to the first as well, leaving the form as it
                       ' opened.
                       f.TabControl2.SelectedIndex = 0
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub StructureListsLoadFromTheShapesFiles()
        Ui.Run(Sub()
                   Dim fb = ShapesFile("Bridges_2BS.txt"), fm = ShapesFile("MC_2BS.txt"), fl = ShapesFile("LC_2BS.txt")
                   Dim keep = {File.ReadAllText(fb), File.ReadAllText(fm), File.ReadAllText(fl)}
                   Try
                       ' Two bridge lines, a blank line and a two-column line; only the
                       ' five-column lines are counted, giving 2.
                       File.WriteAllLines(fb, {"VHEMBE,THULAMELA,Tshakhuma,D3652,B1", "VHEMBE,THULAMELA,Tshakhuma,D3652,B2", "", "short,line"})
                       File.WriteAllLines(fm, {"VHEMBE,MAKHADO,Elim,D4050,MC1"})
                       ' With the lesser-culvert file deleted its list comes out empty rather than
                       ' raising an error.
                       File.Delete(fl)
                       Dim f = OpenQ19()
                       ' The lists are filled by Load, so they can be read from the form after it
                       ' closes.
                       f.Close()
                       Assert.Equal(2, f.nListBridges_2BS)
                       ' Lists are 1-based: the second bridge line is at index 2.
                       Assert.Equal("VHEMBE,THULAMELA,Tshakhuma,D3652,B2", f.sListBridges_2BS(2))
                       Assert.Equal(1, f.nListMC_2BS)
                       Assert.Equal("VHEMBE,MAKHADO,Elim,D4050,MC1", f.sListMC_2BS(1))
                       Assert.Equal(0, f.nListLC_2BS)
                       ' Links are DM,LM,road from columns 1, 2 and 4 of the structure lines; the
                       ' two bridges on D3652 give one entry and the culvert adds D4050, so 2.
                       Assert.Equal(2, f.nListLinksBMS)
                       Assert.Equal({"VHEMBE,THULAMELA,D3652", "VHEMBE,MAKHADO,D4050"}, f.sListLinksBMS.Skip(1).Take(2).ToArray())
                   Finally
                       ' The Shapes files are shared, so their kept text is written back here,
                       ' including the deleted lesser-culvert file.
                       File.WriteAllText(fb, keep(0))
                       File.WriteAllText(fm, keep(1))
                       File.WriteAllText(fl, keep(2))
                   End Try
                   ' As shipped, the lists are empty.
                   Dim g = OpenQ19()
                   g.Close()
                   Assert.Equal(0, g.nListBridges_2BS + g.nListMC_2BS + g.nListLC_2BS + g.nListLinksBMS)
               End Sub)
    End Sub

    <Fact>
    Public Sub GetFromGPSFillsEachTabsBoxesOrSaysNotConnected()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Dim f = OpenQ19()
                   Dim useGPS = m.bUseGPS
                   Try
                       m.bUseGPS = True
                       ' -23.25 and 30.5125 are decimal degrees: 30.5125 gives 30° 30' 45.00" and
                       ' 23.25 gives 23° 15' 0.00", the box texts expected below, with the sign
                       ' dropped.
                       m.llat.Text = "-23.25"
                       m.llon.Text = "30.5125"
                       ' Per tab: the GPS button, then the longitude and latitude degree, minute
                       ' and second boxes in the order compared below.
                       Dim tabs = {New Control() {f.butBR_GetFromGPS, f.tB_GI_GPS_LON_DD, f.tB_GI_GPS_LON_MM, f.tB_GI_GPS_LON_SS, f.tB_GI_GPS_LAT_DD, f.tB_GI_GPS_LAT_MM, f.tB_GI_GPS_LAT_SS},
                                   New Control() {f.butMC_GetFromGPS, f.tMC_GI_GPS_Lon_DD, f.tMC_GI_GPS_Lon_MM, f.tMC_GI_GPS_Lon_SS, f.tMC_GI_GPS_Lat_DD, f.tMC_GI_GPS_Lat_MM, f.tMC_GI_GPS_Lat_SS},
                                   New Control() {f.butLC_GetFromGPS, f.tLC_GI_GPS_LON_DD, f.tLC_GI_GPS_LON_MM, f.tLC_GI_GPS_LON_SS, f.tLC_GI_GPS_LAT_DD, f.tLC_GI_GPS_LAT_MM, f.tLC_GI_GPS_LAT_SS}}
                       For Each t As Control() In tabs
                           ShowPageOf(t(0))
                           CType(t(0), Button).PerformClick()
                           Assert.Equal({"30", "30", "45.00", "23", "15", "0.00"}, t.Skip(1).Select(Function(c) c.Text).ToArray())
                       Next
                       m.bUseGPS = False
                       ' A new latitude is set with the flag off; the box keeping 23 shows the
                       ' button did not read it.
                       m.llat.Text = "-24.5"
                       Dim msg = Ui.CloseNextMessageBox()
                       f.butLC_GetFromGPS.PerformClick()
                       Assert.Equal("GPS Unit not connected", msg())
                       Assert.Equal("23", f.tLC_GI_GPS_LAT_DD.Text)
                   Finally
                       ' fMain's flag and coordinates are put back so later tests do not see this
                       ' test's GPS.
                       m.bUseGPS = useGPS
                       m.llat.Text = "0"
                       m.llon.Text = "0"
                       f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveRecallClearRoundTripForEachStructure()
        Ui.Run(Sub()
                   Dim f = OpenQ19()
                   ' The data folder is kept with backslashes; swapping them for the platform
                   ' separator lets Path.Combine build working paths.
                   Dim dataDir = Ui.Main().tDataDirectoryData.Text.Replace("\", Path.DirectorySeparatorChar)
                   ' A random structure number keeps these files apart from real records and from
                   ' other runs.
                   Dim nr = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
                   ' Structure number box, SAVE, RECALL, CLEAR, a box on another page of it, the file tag.
                   Dim structures = {New Object() {f.tB_GI_BNr, f.butSaveBR, f.butRecallBR, f.butClearBR, f.tCP_Comments, "BR", "Bridge", f.tB_Village},
                                     New Object() {f.tMC_GI_CNr, f.butSave_MC, f.butRecall_MC, f.butClear_MC, f.tMC_IA, "MC", "Culvert", f.tMC_Village},
                                     New Object() {f.tLC_GI_CNr, f.butSave_LC, f.butRecall_LC, f.butClear_LC, f.tLC_IA, "LC", "Culvert", f.tLC_Village}}
                   Try
                       For Each s In structures
                           Dim tNr As TextBox = s(0), bSave As Button = s(1), bRecall As Button = s(2), bClear As Button = s(3)
                           Dim tOther As TextBox = s(4), tVillage As TextBox = s(7)
                           ' Each structure's record is a file named number#QUARETRA19#tag.txt in
                           ' the data folder, with BR, MC or LC as the tag.
                           Dim sFile = Path.Combine(dataDir, nr & "#QUARETRA19#" & s(5) & ".txt")
                           ShowPageOf(bSave)
                           ' No number: a message and no file.
                           tNr.Text = ""
                           Dim msg = Ui.CloseNextMessageBox()
                           bSave.PerformClick()
                           Assert.Equal("First type the " & s(6) & " Number", msg())
                           Assert.False(File.Exists(sFile))

                           tNr.Text = nr
                           tVillage.Text = "Tshakhuma"
                           ' A two-line text checks that line breaks survive save and recall.
                           tOther.Text = "first line" & vbCrLf & "second line"
                           bSave.PerformClick()
                           Dim lines = File.ReadAllLines(sFile)
                           ' Saved lines are controlname=value, so the keys in the file follow the
                           ' control names.
                           Assert.Contains(tNr.Name & "=" & nr, lines)
                           Assert.Contains(tVillage.Name & "=Tshakhuma", lines)

                           ' CLEAR empties the number too, so it is typed again before RECALL.
                           bClear.PerformClick()
                           Assert.Equal("", tNr.Text)
                           Assert.Equal("", tVillage.Text)
                           Assert.Equal("", tOther.Text)

                           tNr.Text = nr
                           bRecall.PerformClick()
                           Assert.Equal("Tshakhuma", tVillage.Text)
                           ' RECALL gives back both lines of the multi-line box.
                           Assert.Equal({"first line", "second line"}, tOther.Lines)
                       Next
                       ' Each structure keeps its own record: the bridge's is untouched by the culverts'.
                       Assert.Equal("Tshakhuma", f.tB_Village.Text)
                   Finally
                       For Each s In structures
                           ' Each of the three record files is deleted whether or not the loop
                           ' reached it.
                           File.Delete(Path.Combine(dataDir, nr & "#QUARETRA19#" & s(5) & ".txt"))
                       Next
                       f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GraphicalInterfacePutsThePickedLinkIntoTheShownStructure()
        Ui.Run(Sub()
                   Dim f = OpenQ19()
                   ' The map form is taken once through My.Forms and the same instance is used for
                   ' all three picks.
                   Dim gui = LansaZo.My.MyProject.Forms.fMainGUI
                   Try
                       ' LOAD on the map with a link picked: the shown structure (MC) gets link and place.
                       ShowPageOf(f.tMC_GI_RN)
                       Ui.OnForm(Function(x) x Is gui,
                                 Sub(x)
                                     ' Each handler waits for the map's Timer1 to stop before
                                     ' writing its labels.
                                     Ui.Pump(Function() Not gui.Timer1.Enabled)
                                     gui.LSelectedLink.Text = "D4050"
                                     gui.LSelectedPlace.Text = "Elim"
                                     gui.butDone.PerformClick()
                                 End Sub)
                       f.butGUI.PerformClick()
                       ' Both forms must be enabled again once the map is done, and bCancel stays
                       ' False after LOAD.
                       Assert.True(f.Enabled AndAlso Ui.Main().Enabled)
                       Assert.False(f.bCancel)
                       Assert.Equal("D4050", f.tMC_GI_RN.Text)
                       Assert.Equal("Elim", f.tMC_Village.Text)
                       ' Only the structure whose page is shown gets the link; the bridge and
                       ' lesser-culvert road boxes stay empty.
                       Assert.Equal("", f.tB_GI_LD_RNr.Text)
                       Assert.Equal("", f.tLC_GI_RNr.Text)
                       ' A link with no place: the village says so.
                       ShowPageOf(f.tLC_GI_RNr)
                       Ui.OnForm(Function(x) x Is gui,
                                 Sub(x)
                                     Ui.Pump(Function() Not gui.Timer1.Enabled)
                                     gui.LSelectedLink.Text = "D3652"
                                     gui.LSelectedPlace.Text = "No Place Selected"
                                     gui.butDone.PerformClick()
                                 End Sub)
                       f.butGUI.PerformClick()
                       Assert.Equal("D3652", f.tLC_GI_RNr.Text)
                       ' The map's "No Place Selected" becomes "Not Selected" in the village box.
                       Assert.Equal("Not Selected", f.tLC_Village.Text)
                       ' CANCEL leaves the boxes as they were.
                       Ui.OnForm(Function(x) x Is gui,
                                 Sub(x)
                                     Ui.Pump(Function() Not gui.Timer1.Enabled)
                                     gui.LSelectedLink.Text = "D9999"
                                     gui.butCancel.PerformClick()
                                 End Sub)
                       f.butGUI.PerformClick()
                       Assert.True(f.bCancel)
                       ' After CANCEL bCancel is True and the road box keeps D3652, not the D9999
                       ' set on the map.
                       Assert.Equal("D3652", f.tLC_GI_RNr.Text)
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SketchFromFileAndClearOnEachTab()
        Ui.Run(Sub()
                   Dim f = OpenQ19()
                   ' A unique temporary name keeps parallel or repeated runs from sharing the
                   ' sketch file.
                   Dim sketch = Path.Combine(Path.GetTempPath(), "q19sketch" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".jpg")
                   ' Mono's file dialog opens on the Desktop folder (the form's c:\ folder is not there)
                   ' and stops with a message box where a new machine has none.
                   Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
                   Using bmp As New Bitmap(40, 30)
                       ' A 40×30 JPEG lets the loaded picture be recognised by its size.
                       bmp.Save(sketch, Imaging.ImageFormat.Jpeg)
                   End Using
                   Try
                       For Each s In {New Object() {f.butB_GetSketch, f.butClearBPic, f.B_PicLocation},
                                      New Object() {f.butMC_GetSketch_File, f.butClearMCPic, f.MC_PicLocation},
                                      New Object() {f.butLC_GetSketch_File, f.butClearLCPic, f.LC_PicLocation}}
                           Dim bFile As Button = s(0), bClear As Button = s(1), pic As PictureBox = s(2)
                           ShowPageOf(bFile)
                           ' The file dialog is found as a System.Windows.Forms form that holds at
                           ' least one ComboBox.
                           Ui.OnForm(Function(x) x.GetType().FullName.StartsWith("System.Windows.Forms.") AndAlso AllOf(Of ComboBox)(x).Count > 0,
                                     Sub(x)
                                         ' The user types the sketch's path as the file name and clicks Open.
                                         Dim y = AllOf(Of Label)(x).First(Function(l) l.Text = "File name:").Top
                                         ' The file-name box is the ComboBox whose top is within 5
                                         ' pixels of the "File name:" label.
                                         AllOf(Of ComboBox)(x).First(Function(c) Math.Abs(c.Top - y) < 5).Text = sketch
                                         AllOf(Of Button)(x).First(Function(b) b.Text = "Open").PerformClick()
                                     End Sub)
                           bFile.PerformClick()
                           Assert.NotNull(pic.Image)
                           Assert.Equal(New Size(40, 30), pic.Image.Size)
                           bClear.PerformClick()
                           ' CLEAR leaves the picture box with no image.
                           Assert.Null(pic.Image)
                       Next
                   Finally
                       File.Delete(sketch)
                       f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SketchClipboardAndPaintButtons()
        Ui.Run(Sub()
                   Dim f = OpenQ19()
                   ' PATH is kept so it can be put back after the script's folder is added in
                   ' front of it.
                   Dim keepPath = Environment.GetEnvironmentVariable("PATH")
                   Dim dir = Path.Combine(Path.GetTempPath(), "q19paint" & Guid.NewGuid().ToString("N").Substring(0, 8))
                   Try
                       ' An empty clipboard leaves the sketch and says so. (Under Mono a picture put on
                       ' the clipboard in-process does not come back from GetImage, so that case is not
                       ' tried here.)
                       ShowPageOf(f.butMC_GetSketch_Clip)
                       ' An 8×8 image is put in first so the test can see that an empty clipboard
                       ' leaves it in place.
                       f.MC_PicLocation.Image = New Bitmap(8, 8)
                       Clipboard.Clear()
                       Dim msg = Ui.CloseNextMessageBox()
                       f.butMC_GetSketch_Clip.PerformClick()
                       Assert.Equal("Clipboard is Empty", msg())
                       Assert.NotNull(f.MC_PicLocation.Image)

                       ' Paint on each tab starts MSPaint (here a stand-in on PATH that leaves a mark).
                       Directory.CreateDirectory(dir)
                       Dim mark = Path.Combine(dir, "ran")
                       ' A shell script named MSPaint appends one line to the mark file each time
                       ' it runs.
                       File.WriteAllText(Path.Combine(dir, "MSPaint"), "#!/bin/sh" & vbLf & "echo x >> '" & mark & "'" & vbLf)
                       ' chmod marks the script executable so the system can start it by name.
                       Process.Start("chmod", "+x '" & Path.Combine(dir, "MSPaint") & "'").WaitForExit()
                       ' The script's folder goes first on PATH, so starting MSPaint finds this
                       ' script.
                       Environment.SetEnvironmentVariable("PATH", dir & Path.PathSeparator & keepPath)
                       For Each b In {f.butPaint1, f.butPaint2, f.butPaint3}
                           ShowPageOf(b)
                           b.PerformClick()
                       Next
                       Dim t0 = Now
                       ' The started processes run on their own, so the test waits up to 5 s for
                       ' three lines, one per Paint button.
                       While (Not File.Exists(mark) OrElse File.ReadAllLines(mark).Length < 3) AndAlso (Now - t0).TotalSeconds < 5
                           Threading.Thread.Sleep(50)
                       End While
                       Assert.Equal(3, File.ReadAllLines(mark).Length)

                       ' Without Paint on the machine the button says so and the program goes on.
                       Environment.SetEnvironmentVariable("PATH", keepPath)
                       msg = Ui.CloseNextMessageBox()
                       f.butPaint3.PerformClick()
                       Assert.StartsWith("Cannot start Paint.", msg())
                   Finally
                       ' PATH is put back and the temporary folder removed even when an assert has
                       ' failed.
                       Environment.SetEnvironmentVariable("PATH", keepPath)
                       If Directory.Exists(dir) Then Directory.Delete(dir, True)
                       f.Close()
                   End Try
               End Sub)
    End Sub
End Class
