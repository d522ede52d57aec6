Imports System.Reflection
Imports System.Threading

''' <summary>
''' fQUARETRA9B (flexible pavements) as a user drives it from fMain: the map, the link steps, the
''' survey log, the tiles, the saves and the reload. Each test uses its own road prefix and
''' removes its files and status rows.
''' </summary>
Public Class Q9BTests

    ''' <summary>
    ''' Q returns the default instance. The Finally blocks use it to reach the form even where f was
    ''' never set.
    ''' </summary>
    Private Shared Function Q() As LansaZo.fQUARETRA9B
        Return LansaZo.My.MyProject.Forms.fQUARETRA9B
    End Function

    ''' <summary>fMain with debug distance on, its 9B button clicked, the form loaded.</summary>
    Private Shared Function Open9B() As LansaZo.fQUARETRA9B
        Dim m = Ui.Main()
        ' Debug distance is turned on before the 9B button is clicked, so the form opens with it
        ' on. klaargeload is the flag waited on before the form is handed back.
        m.cbDebug.Checked = True
        m.but9B.PerformClick()
        Ui.Pump(Function() Q().klaargeload)
        Return Q()
    End Function

    Private Shared Function DataFile(ByVal road As String, ByVal n As Integer, ByVal sEnd As String) As String
        ' For example, DataFile("QE", 1, "PART") gives "<data
        ' directory>\QE#001#QUARETRA9B#_PART.txt".
        Return Ui.Main().tDataDirectoryData.Text & "\" & road & "#" & Format(n, "000") & "#QUARETRA9B#_" & sEnd & ".txt"
    End Function

    Private Shared ReadOnly Property StatusA As String
        Get
            Return Application.StartupPath & "\StatusA.txt"
        End Get
    End Property

    Private Shared Function StatusRows(ByVal road As String) As String()
        If Not File.Exists(StatusA) Then Return {}
        ' Matching ",QE_" picks rows whose link starts with QE_. A link such as XQE_001 does not
        ' match because of the leading comma.
        Return File.ReadAllLines(StatusA).Where(Function(l) l.Contains("," & road & "_")).ToArray()
    End Function

    ''' <summary>Removes what a test with this road prefix wrote.</summary>
    Private Shared Sub Cleanup(ByVal road As String)
        Dim dir = Ui.Main().tDataDirectoryData.Text
        ' Cleanup runs before and after each test, so files left by an earlier failed run cannot
        ' change what a test finds.
        For Each f In Directory.GetFiles(dir, road & "#*")
            File.Delete(f)
        Next
        ' Only photo folders for links 001 and 002 are removed, the only link numbers the photo
        ' test uses.
        For Each d In {dir & "\Video\Front\" & road & "_001", dir & "\Video\Front\" & road & "_002"}
            If Directory.Exists(d) Then Directory.Delete(d, True)
        Next
        ' StatusA.txt is rewritten without this road's rows and keeps all other rows.
        If File.Exists(StatusA) Then File.WriteAllLines(StatusA, File.ReadAllLines(StatusA).Where(Function(l) Not l.Contains("," & road & "_")).ToArray())
    End Sub

    ''' <summary>
    ''' Answers the map as a user picking link road_n would: the map holds the links road_NNN for
    ''' the numbers given, with length 1000*NNN+234 m.
    ''' </summary>
    Private Shared Sub PickLink(ByVal road As String, ByVal n As Integer, ByVal village As String, ParamArray numbers() As Integer)
        Dim gui = LansaZo.My.MyProject.Forms.fMainGUI
        ' The map answer is registered before butGUI is clicked, since that click at the end is
        ' what opens the map.
        Ui.OnForm(Function(f) f Is gui,
                  Sub(f)
                      ' The map's own setup (Timer1) runs first, as it does before a user can click.
                      Dim t0 = Now
                      ' The loop pumps messages for at most 3 seconds while Timer1 stays enabled,
                      ' so the map's setup cannot overwrite the links set below.
                      Do While gui.Timer1.Enabled AndAlso (Now - t0).TotalSeconds < 3
                          Application.DoEvents()
                      Loop
                      For i = 1 To numbers.Length
                          ' Link i gets end nodes 9000+i and 9100+i with nearby coordinates. Its
                          ' length is 1000*NNN+234 m. For example, link 2 of (1, 2, 3) is QA_002
                          ' with 2234 m, shown as End km 2.234.
                          gui.Links(i, 0) = 9000 + i
                          gui.Links(i, 1) = 9100 + i
                          gui.gps_Lat(9000 + i) = -23.9 - i / 100 : gui.gps_Lat(9100 + i) = -23.91 - i / 100
                          gui.gps_Lon(9000 + i) = 29.4 + i / 100 : gui.gps_Lon(9100 + i) = 29.41 + i / 100
                          gui.Links(i, 2) = 1000 * numbers(i - 1) + 234
                          gui.gps_Link(9000 + i) = road & "_" & Format(numbers(i - 1), "000")
                          ' nSelectedLink is the index i of the requested number, not the number
                          ' itself. For example, n = 3 in (1, 3, 4) selects i = 2.
                          If numbers(i - 1) = n Then gui.nSelectedLink = i
                      Next
                      gui.nLinks = numbers.Length
                      gui.LSelectedLink.Text = road & "_" & Format(n, "000")
                      gui.LSelectedPlace.Text = village
                      gui.labDistrict.Text = "CAPRICORN"
                      ' The form is expected to take POLOKWANE as the LM from this shapefile name.
                      gui.labLM.Text = "LIM354-POLOKWANE_LINKS.shp"
                      ' LOAD ends the map's modal loop with Hide. Under Mono that alone leaves the
                      ' calling forms disabled (fMainGUI's part); a dialog result ends it as on Windows.
                      gui.DialogResult = DialogResult.OK
                      gui.butDone.PerformClick()
                  End Sub)
        ' The click on the 9B form's map button is what shows fMainGUI and triggers the answer
        ' above.
        Q().butGUI.PerformClick()
    End Sub

    ''' <summary>A mouse click on a tile (left raises, right lowers).</summary>
    Private Shared Sub Tap(ByVal tile As PictureBox, Optional ByVal b As MouseButtons = MouseButtons.Left)
        ' A MouseEventArgs is passed to OnClick, so the tile's handler can tell a left click from
        ' a right one.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tile, {New MouseEventArgs(b, 1, 1, 1, 0)})
    End Sub

    Private Shared Function Lit(ByVal tile As PictureBox) As Boolean
        ' A tile counts as lit when the red value of its top-left pixel is above zero. This
        ' assumes the tile's Image is a Bitmap.
        Return CType(tile.Image, Bitmap).GetPixel(0, 0).R > 0
    End Function

    ''' <summary>Every distress row "none", both descriptions and the assessor: a complete form.</summary>
    Private Shared Sub Complete(ByVal f As LansaZo.fQUARETRA9B)
        ' Each listed tile is the degree-0 ("none") choice of one distress row: seventeen taps in
        ' all.
        For Each t In {f.butsfd0, f.butspd0, f.butscd0, f.butsald0, f.butsbcd0, f.butsbfd0, f.butsdsd0, f.bcbsd0, f.bcld0,
                       f.bf10d0, f.bf11d0, f.bf12d0, f.bf13d0, f.bf14d0, f.bf15d0, f.bf16d0, f.bf17d0}
            Tap(t)
        Next
        ' The trailing spaces are part of the values. Later asserts compare these exact strings
        ' after saves and reloads.
        f.tStartDesc.Text = "Village Start "
        f.tEndDesc.Text = "Bridge "
        f.tAssessor.Text = "J Smith"
    End Sub

    <Fact>
    Public Sub OpensFromMainAndTakesTheLinkChosenOnTheMap()
        Ui.Run(Sub()
                   Dim f = Open9B()
                   Assert.True(f.Visible)
                   PickLink("QA", 2, "Ga Mothapo", 1, 2, 3)
                   ' The map's link QA_002 at 2234 m is expected to become Start km 0.000 and End
                   ' km 2.234.
                   Assert.Equal("QA_002", f.tLink.Text)
                   Assert.Equal("Ga Mothapo", f.tVillageName.Text)
                   Assert.Equal("CAPRICORN", f.tDistrict.Text)
                   Assert.Equal("POLOKWANE", f.tLM.Text)
                   Assert.Equal("0.000", f.tStartkm.Text)
                   Assert.Equal("2.234", f.tEndkm.Text)
                   Assert.True(f.ButNextLink.Enabled AndAlso f.ButPrevLink.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextAndPrevStepToTheNearestExistingLinkOfTheRoad()
        Ui.Run(Sub()
                   Dim f = Open9B()
                   ' The map has no QB_002. Next from QB_001 is expected to land on QB_003 at
                   ' 3.234, and Prev twice from QB_004 to reach QB_001.
                   PickLink("QB", 1, "Ga Mothapo", 1, 3, 4)
                   f.ButNextLink.PerformClick()
                   Assert.Equal("QB_003", f.tLink.Text)
                   Assert.Equal("3.234", f.tEndkm.Text)
                   f.ButNextLink.PerformClick()
                   Assert.Equal("QB_004", f.tLink.Text)
                   f.ButPrevLink.PerformClick()
                   f.ButPrevLink.PerformClick()
                   Assert.Equal("QB_001", f.tLink.Text)
                   Assert.Equal("1.234", f.tEndkm.Text)
                   ' Stepping also updates the map's selected link label.
                   Assert.Equal("QB_001", LansaZo.My.MyProject.Forms.fMainGUI.LSelectedLink.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartSurveyLogsTheStartThenTheDebugDistanceAndAnItem()
        Ui.Run(Sub()
                   Cleanup("QC")
                   Try
                       Dim f = Open9B()
                       PickLink("QC", 1, "Ga Mothapo", 1, 2)
                       ' The start km typed here must be the last field of the "Survey Started"
                       ' line and the base of the running distance.
                       f.tStartkm.Text = "1.200"
                       f.buttonsurveystarted.PerformClick()
                       ' Exit is disabled while a survey runs.
                       Assert.False(f.butExit.Enabled)
                       Dim log = DataFile("QC", 1, "INVENTORY")
                       ' The condition needs the INVENTORY log to hold at least two Distance lines
                       ' before the lines are read.
                       Ui.Pump(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Count(Function(l) l.StartsWith("Distance,")) >= 2)
                       Dim lines = File.ReadAllLines(log)
                       Assert.StartsWith("Survey Started,", lines(0))
                       Assert.EndsWith(",1.200", lines(0))
                       Assert.StartsWith("Distance,", lines(1))
                       ' With debug distance on, the running total must have grown past the 1.200
                       ' start.
                       Assert.True(Val(f.ltotalafstand.Text) > 1.2)
                       ' Get from GPS takes the running km as End km.
                       f.Button4.PerformClick()
                       Assert.Equal(f.ltotalafstand.Text, f.tEndkm.Text)
                       ' Log an inventory item while the survey runs.
                       f.TabControl1.SelectedTab = CType(f.loginvitem.Parent, TabPage)
                       f.cInventory.SelectedIndex = f.cInventory.Items.Count - 1
                       f.loginvitem.PerformClick()
                       Dim last = File.ReadAllLines(log).Last()
                       ' An inventory item line starts with the item's text and ends with the
                       ' running total at the time of logging.
                       Assert.StartsWith(f.cInventory.Text & ",", last)
                       Assert.EndsWith("," & f.ltotalafstand.Text, last)
                       f.butreset.PerformClick()
                   Finally
                       Cleanup("QC")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub StartSurveyWithoutALinkAsksForOne()
        Ui.Run(Sub()
                   Dim f = Open9B()
                   f.butreset.PerformClick()
                   Dim msg = Ui.CloseNextMessageBox()
                   ' After reset no link is selected, so starting asks to reselect one, and
                   ' bsurveystarted stays False.
                   f.buttonsurveystarted.PerformClick()
                   Assert.Equal("Reselect A Link", msg())
                   Assert.False(f.bsurveystarted)
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingDegreeAndExtentLowersTheVCI()
        Ui.Run(Sub()
                   Dim f = Open9B()
                   PickLink("QD", 1, "Ga Mothapo", 1)
                   Tap(f.butsfd3)
                   ' A degree alone sets LF3d to 3.0 but leaves the VCI at 100.0. The VCI only
                   ' drops once an extent is chosen.
                   Assert.Equal("3.0", f.LF3d.Text)
                   Assert.Equal("100.0", f.LVCI.Text)
                   Tap(f.butsfe2)
                   ' Degree 3 with extent 2 shows 6.0, equal to 3 times 2. The VCI must then fall
                   ' below 100.
                   Assert.Equal("6.0", f.LF3de.Text)
                   Dim v = Val(f.LVCI.Text)
                   Assert.True(v < 100)
                   Assert.True(Lit(f.butsfd3) AndAlso Lit(f.butsfe2) AndAlso Not Lit(f.butsfe1))
                   ' A left click on degree 4 while degree 3 is lit shows 3.5. The right click on
                   ' degree 4 below returns LF3d to 3.0 and the VCI to its earlier value.
                   Tap(f.butsfd4)
                   Assert.Equal("3.5", f.LF3d.Text)
                   Assert.True(Val(f.LVCI.Text) < v)
                   Tap(f.butsfd4, MouseButtons.Right)
                   Assert.Equal("3.0", f.LF3d.Text)
                   Assert.Equal(v, Val(f.LVCI.Text))
                   f.butreset.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveIncompleteListsWhatIsMissingAndSavesAsPart()
        Ui.Run(Sub()
                   Cleanup("QE")
                   Try
                       Dim f = Open9B()
                       PickLink("QE", 1, "Ga Mothapo", 1, 2)
                       f.buttonsurveystarted.PerformClick()
                       Complete(f)
                       ' Rating the surfacing failures degree after Complete leaves only its
                       ' extent unset. That is the one item the dialog is expected to list.
                       Tap(f.butsfd3)
                       Dim dlg = LansaZo.My.MyProject.Forms.fErrorNotComplete
                       Dim listed As String() = Nothing
                       Ui.OnForm(Function(x) x Is dlg, Sub(x)
                                                           listed = dlg.ListBox1.Items.Cast(Of String).ToArray()
                                                           ' butPart answers the dialog, so the save goes ahead
                                                           ' as PART.
                                                           dlg.butPart.PerformClick()
                                                       End Sub)
                       f.butSave.PerformClick()
                       Assert.Equal({"Engineering Assessment -> Surfacing -> Surfacing Failures Extent -> Not Selected"}, listed)
                       Assert.True(File.Exists(DataFile("QE", 1, "PART")))
                       Assert.False(File.Exists(DataFile("QE", 1, "DONE")))
                       ' A PART save writes one status row with 0.000 to 1.234 km and moves the
                       ' form to QE_002.
                       Assert.Contains(",QE_001,QUARETRA9B,0.000,1.234,PART,", StatusRows("QE").Single())
                       Assert.Equal("QE_002", f.tLink.Text)
                   Finally
                       Cleanup("QE")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveIncompleteAndBackSavesNothing()
        Ui.Run(Sub()
                   Cleanup("QG")
                   Try
                       Dim f = Open9B()
                       PickLink("QG", 1, "Ga Mothapo", 1, 2)
                       f.buttonsurveystarted.PerformClick()
                       Dim dlg = LansaZo.My.MyProject.Forms.fErrorNotComplete
                       ' butBack answers the dialog. No PART file and no status row may be
                       ' written, and the form stays on QG_001.
                       Ui.OnForm(Function(x) x Is dlg, Sub(x) dlg.butBack.PerformClick())
                       f.butSave.PerformClick()
                       Assert.False(File.Exists(DataFile("QG", 1, "PART")))
                       Assert.Empty(StatusRows("QG"))
                       Assert.Equal("QG_001", f.tLink.Text)
                       f.butreset.PerformClick()
                   Finally
                       Cleanup("QG")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveCompleteWritesDoneAndTheNextLinkStartsWhereThisEnded()
        Ui.Run(Sub()
                   Cleanup("QH")
                   Try
                       Dim f = Open9B()
                       PickLink("QH", 1, "Ga Mothapo", 1, 2)
                       f.buttonsurveystarted.PerformClick()
                       Complete(f)
                       Dim dlg = LansaZo.My.MyProject.Forms.fErrorNotComplete
                       f.butSave.PerformClick()
                       Assert.False(dlg.Visible)
                       Dim lines = File.ReadAllLines(DataFile("QH", 1, "DONE"))
                       ' A complete DONE file is expected to hold 198 lines.
                       Assert.Equal(198, lines.Length)
                       Assert.Contains("End km=1.234", lines)
                       Assert.Contains(",QH_001,QUARETRA9B,0.000,1.234,DONE," & f.lDate.Text, StatusRows("QH").Single())
                       ' The form moved on to the next link, which starts at this one's end.
                       Assert.Equal("QH_002", f.tLink.Text)
                       ' The next link starts at this link's End km, 1.234. Its start description
                       ' is this link's end description, and it ends at 2.234.
                       Assert.Equal("1.234", f.tStartkm.Text)
                       Assert.Equal("Bridge ", f.tStartDesc.Text)
                       Assert.Equal("2.234", f.tEndkm.Text)
                       f.butreset.PerformClick()
                   Finally
                       Cleanup("QH")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviousEndComesFromTheNearestLowerLinkOnTheMap()
        Ui.Run(Sub()
                   Cleanup("QI")
                   Try
                       Dim f = Open9B()
                       ' The map has no QI_002, so QI_003 follows QI_001.
                       PickLink("QI", 1, "Ga Mothapo", 1, 3)
                       f.buttonsurveystarted.PerformClick()
                       Complete(f)
                       ' The End km is changed to 0.950 so the reloaded start can be told apart
                       ' from the map length 1.234.
                       f.tEndkm.Text = "0.950"
                       f.butSave.PerformClick()
                       Assert.Equal("QI_003", f.tLink.Text)
                       PickLink("QI", 3, "Ga Mothapo", 1, 3)
                       ' QI_003 takes 0.950 and "Bridge " from the saved QI_001, its nearest lower
                       ' link.
                       Assert.Equal("0.950", f.tStartkm.Text)
                       Assert.Equal("Bridge ", f.tStartDesc.Text)
                       ' Another village's QI_001 is not this road's previous link.
                       PickLink("QI", 3, "Other", 1, 3)
                       ' With another village, QI_001 does not count, so Start km falls back to
                       ' 0.000.
                       Assert.Equal("0.000", f.tStartkm.Text)
                   Finally
                       Cleanup("QI")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopeningASavedLinkBringsItsAnswersBack()
        Ui.Run(Sub()
                   Cleanup("QJ")
                   Try
                       Dim f = Open9B()
                       PickLink("QJ", 1, "Ga Mothapo", 1, 2)
                       f.buttonsurveystarted.PerformClick()
                       Complete(f)
                       ' Surfacing patching (row 31) and shoving (row 71) rated, not "none".
                       Tap(f.butspd2) : Tap(f.butspe3)
                       Tap(f.butsdsd4) : Tap(f.butsdse1)
                       f.tRoadNo.Text = "D3390"
                       f.tRoadName.Text = "Main Road"
                       f.rbTR3.Checked = True
                       f.rbGR2.Checked = True
                       f.rbTEX4.Checked = True
                       f.rbALN.Checked = True
                       f.rbSH4.Checked = True
                       f.rbOPC5.Checked = True
                       f.cbRQ2.Checked = True
                       f.cbRQ4.Checked = True
                       f.cbSD1.Checked = True
                       f.cbOP3.Checked = True
                       ' A two-line text containing "Key=second" must come back unchanged. This
                       ' holds even though the DONE file is written as key=value lines.
                       f.tAttentionOther.Text = "first line" & vbCrLf & "Key=second"
                       Dim vci = f.LVCI.Text
                       f.butSave.PerformClick()
                       Assert.Equal("QJ_002", f.tLink.Text)
                       ' After the save the form shows its defaults again, so the reload below is
                       ' what brings the answers back.
                       Assert.True(f.rbTR1.Checked AndAlso Not f.cbRQ2.Checked)

                       PickLink("QJ", 1, "Ga Mothapo", 1, 2)
                       Assert.Equal("D3390", f.tRoadNo.Text)
                       Assert.Equal("Main Road", f.tRoadName.Text)
                       Assert.Equal("Village Start ", f.tStartDesc.Text)
                       Assert.Equal("Bridge ", f.tEndDesc.Text)
                       Assert.Equal("J Smith", f.tAssessor.Text)
                       Assert.True(f.rbTR3.Checked AndAlso f.rbGR2.Checked AndAlso f.rbTEX4.Checked AndAlso f.rbALN.Checked AndAlso f.rbSH4.Checked AndAlso f.rbOPC5.Checked)
                       Assert.False(f.rbTR1.Checked)
                       Assert.True(f.cbRQ2.Checked AndAlso f.cbRQ4.Checked AndAlso f.cbSD1.Checked AndAlso f.cbOP3.Checked)
                       Assert.False(f.cbRQ1.Checked OrElse f.cbOP1.Checked)
                       Assert.Equal("first line" & vbCrLf & "Key=second", f.tAttentionOther.Text)
                       Assert.Equal(1, f.dbutton(31, 2))
                       Assert.Equal(3, f.dbuttonExtent(31))
                       Assert.True(Lit(f.butspd2) AndAlso Lit(f.butspe3) AndAlso Lit(f.butsdsd4) AndAlso Lit(f.butsdse1) AndAlso Lit(f.butsfd0))
                       ' The reloaded ratings must give the same VCI text as before the save.
                       Assert.Equal(vci, f.LVCI.Text)
                       ' As reloaded, the form passes the save check again.
                       f.buttonsurveystarted.PerformClick()
                       f.butSave.PerformClick()
                       Assert.False(LansaZo.My.MyProject.Forms.fErrorNotComplete.Visible)
                       ' Saving the reloaded link again must pass the check and write Traffic=M.
                       Assert.Contains("Traffic=M", File.ReadAllLines(DataFile("QJ", 1, "DONE")))
                       f.butreset.PerformClick()
                   Finally
                       Cleanup("QJ")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoIsNamedByLinkAndKmAndNeverOverwrites()
        Ui.Run(Sub()
                   Cleanup("QK")
                   Dim m = Ui.Main()
                   ' The camera is switched on first, and the condition waits for a video frame
                   ' before the form is opened.
                   m.cbCamera.Checked = True
                   Ui.Pump(Function() m.VideoSourcePlayer1.GetCurrentVideoFrame() IsNot Nothing)
                   Try
                       Dim f = Open9B()
                       ' The camera switched on, as Form1_Load shows the button then.
                       f.bUseCamera = True
                       f.ButPhoto.Visible = True
                       f.butreset.PerformClick()
                       Dim msg = Ui.CloseNextMessageBox()
                       f.ButPhoto.PerformClick()
                       ' After reset no link is selected, so the photo button only asks for one.
                       Assert.Equal("Please select a Link", msg())
                       PickLink("QK", 1, "Ga Mothapo", 1)
                       Dim folder = Ui.Main().tDataDirectoryData.Text & "\Video\Front\QK_001\"
                       f.ButPhoto.PerformClick()
                       ' The photo goes to Video\Front\<link> and is named link_km.jpg, with km
                       ' 0000.000 at the link start.
                       Assert.Equal("Captured Image to : " & folder & "QK_001_0000.000.jpg", f.tStatus.Text)
                       Assert.True(Directory.Exists(folder))
                       Assert.True(File.Exists(folder & "QK_001_0000.000.jpg"))
                       ' The file now exists, so the next photo must pick the name ending 0000.001
                       ' instead of overwriting it.
                       File.WriteAllText(folder & "QK_001_0000.000.jpg", "taken")
                       f.ButPhoto.PerformClick()
                       Assert.EndsWith("QK_001_0000.001.jpg", f.tStatus.Text)
                   Finally
                       m.cbCamera.Checked = False
                       ' The camera flags are cleared on the shared form instance so later tests
                       ' open without the photo button.
                       Q().bUseCamera = False
                       Q().ButPhoto.Visible = False
                       Cleanup("QK")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetStartsTheFormAfresh()
        Ui.Run(Sub()
                   Dim f = Open9B()
                   PickLink("QL", 1, "Ga Mothapo", 1)
                   Tap(f.butsfd3) : Tap(f.butsfe2)
                   f.rbRC4.Checked = True
                   f.rbSH2.Checked = True
                   f.cbSkid2.Checked = True
                   ' ridingquality is set directly to check that reset returns it to "/".
                   f.ridingquality = "3"
                   f.butreset.PerformClick()
                   Assert.Equal("Not Selected", f.tLink.Text)
                   Assert.Equal("Start km", f.tStartkm.Text)
                   Assert.Equal(0, f.dbutton(3, 3))
                   Assert.Equal(0, f.dbuttonExtent(3))
                   Assert.False(Lit(f.butsfd3) OrElse Lit(f.butsfe2))
                   Assert.True(f.rbRC1.Checked AndAlso f.rbSH0.Checked)
                   Assert.False(f.cbSkid2.Checked)
                   Assert.Equal("/", f.ridingquality)
                   ' After reset no distress is rated, so the VCI is expected to be 100.0.
                   f.Calculate_VCI()
                   Assert.Equal("100.0", f.LVCI.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitWritesTheConfig()
        Ui.Run(Sub()
                   Dim f = Open9B()
                   Dim cfg = f.configfile
                   ' The config text is kept and written back in Finally, since exit rewrites it.
                   Dim saved = File.ReadAllText(cfg)
                   Try
                       PickLink("QM", 1, "Ga Mothapo", 1)
                       f.tAssessor.Text = "E Tester"
                       f.tRoadWidth.Text = "6.5"
                       f.butExit.PerformClick()
                       Assert.False(f.Visible)
                       Dim lines = File.ReadAllLines(cfg)
                       ' Exit writes the assessor, road width, link and LM as key=value lines.
                       Assert.Contains("Evaluator=E Tester", lines)
                       Assert.Contains("Road Width=6.5", lines)
                       Assert.Contains("LINK=QM_001", lines)
                       Assert.Contains("LM=POLOKWANE", lines)
                   Finally
                       File.WriteAllText(cfg, saved)
                   End Try
               End Sub)
    End Sub

    ' --- slips in single rules ---

    <Fact>
    Public Sub DeformationShovingDegreeIsSavedAsTheDegree()
        Ui.Run(Sub()
                   Cleanup("QN")
                   Try
                       Dim f = Open9B()
                       PickLink("QN", 1, "Ga Mothapo", 1, 2)
                       f.buttonsurveystarted.PerformClick()
                       Complete(f)
                       Tap(f.butsdsd3) : Tap(f.butsdse2)
                       ' Shoving degree 3 with extent 2 shows 6.0. The DONE file must hold the
                       ' degree 3 itself.
                       Assert.Equal("6.0", f.LF7ade.Text)
                       f.butSave.PerformClick()
                       Dim lines = File.ReadAllLines(DataFile("QN", 1, "DONE"))
                       Assert.Contains("Surfacing Deformation/Shoving (Degree)=3", lines)
                       Assert.Contains("Surfacing Deformation/Shoving (Extent)=2", lines)
                       f.butreset.PerformClick()
                   Finally
                       Cleanup("QN")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FieldAddedLinkKeepsItsCoordinatesAfterASave()
        Ui.Run(Sub()
                   Cleanup("QO")
                   Dim newA = Application.StartupPath & "\StatusNewA.txt"
                   Dim had = File.Exists(newA)
                   Dim before = If(had, File.ReadAllText(newA), "")
                   Try
                       ' The line appended to StatusNewA.txt describes a field-added link QO_001
                       ' with start and end coordinates.
                       File.AppendAllText(newA, "CAPRICORN,POLOKWANE,Moletji,QO_001,NEW,0,1234,NEW,2024-01-01,-23.9012345,29.4512345,-23.9112345,29.4612345" & vbCrLf)
                       Dim f = Open9B()
                       PickLink("QO", 1, "Moletji", 1, 2)
                       f.buttonsurveystarted.PerformClick()
                       Complete(f)
                       f.butSave.PerformClick()
                       Dim row = File.ReadAllLines(newA).Single(Function(l) l.Contains(",QO_001,"))
                       ' The save rewrites that row as QUARETRA9B, 0.000 to 1.234 km and NEW-DONE.
                       ' The four coordinates stay, and no row goes to StatusA.txt.
                       Assert.StartsWith("CAPRICORN,POLOKWANE,Moletji,QO_001,QUARETRA9B,0.000,1.234,NEW-DONE,", row)
                       Assert.EndsWith(",-23.9012345,29.4512345,-23.9112345,29.4612345", row)
                       Assert.Empty(StatusRows("QO"))
                       f.butreset.PerformClick()
                   Finally
                       ' StatusNewA.txt is restored or removed, and the temporary file the save
                       ' may leave is deleted.
                       If had Then File.WriteAllText(newA, before) Else File.Delete(newA)
                       File.Delete(Application.StartupPath & "\StatusNewA_tmp.txt")
                       Cleanup("QO")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingALinkOfAVillageWithASpaceAgainKeepsOneStatusRow()
        Ui.Run(Sub()
                   Cleanup("QP")
                   Try
                       Dim f = Open9B()
                       For i = 1 To 2
                           ' The village name contains a space. Saving the same link twice must
                           ' still leave exactly one status row.
                           PickLink("QP", 1, "Ga Mothapo", 1, 2)
                           f.buttonsurveystarted.PerformClick()
                           Complete(f)
                           f.butSave.PerformClick()
                       Next
                       Assert.Single(StatusRows("QP"))
                       f.butreset.PerformClick()
                   Finally
                       Cleanup("QP")
                   End Try
               End Sub)
    End Sub
End Class
