' Manages the map form's link editing: picking a district and LM, finding the matching shapefiles,
' zooming to a chosen place, showing the cursor position as latitude and longitude, and recording
' new links or NA/CONSTR links in status text files under the startup folder. Timer1_Tick runs
' once at startup. It fills the district and LM combos from the calling form, and only after that
' sets bDoneLoading and bProgramstarted, which the combo and checkbox handlers test before they
' act. A new link is added in two steps: butNewLink_Click enters new-link mode and disables
' butRedraw, then butAddLink_Click writes a row from dNewStartLat, dNewStartLon, dNewEndLat and
' dNewEndLon and enables butRedraw again. The zoom extents live in minxgps, maxxgps, minygps and
' maxygps indexed by nScale; the place zoom writes a new level there and the mouse readout reads
' the current one.
Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.IO
Imports ArcViewShapeFileDLLNET
Imports System.Math

Imports System.Management

Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Threading.Thread

Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds five shapefile base names and ticks each checkbox only if its file exists as
    ''' &lt;tShpDirectory&gt;\Shapes\&lt;name&gt;.shp. Four names are "&lt;district&gt;-&lt;layer
    ''' text&gt;", and the links name uses the LM instead of the district. The labels are set first
    ''' because the existence checks below read the paths back from them, so the labels and
    ''' checkboxes always agree.
    ''' </summary>
    Sub UpdateshpFileNames()
        labshpLMBorders.Text = sansSpace(cmboDistrict.Text) + "-" + sansSpace(tShpLMBorders.Text)
        labshpNRoads.Text = sansSpace(cmboDistrict.Text) + "-" + sansSpace(tShpNRoads.Text)
        labshpRALRoads.Text = sansSpace(cmboDistrict.Text) + "-" + sansSpace(tShpRALRoads.Text)
        labshpPlaces.Text = sansSpace(cmboDistrict.Text) + "-" + sansSpace(tShpPlaces.Text)
        ' Links are kept per LM, not per district, so this is the only name built from cmboLM.
        labshpLinks.Text = sansSpace(cmboLM.Text) + "-" + sansSpace(tShpLinks.Text)
        Dim sfile As String
        sfile = tShpDirectory.Text + "\Shapes\" + labshpLMBorders.Text + ".shp"
        If File.Exists(sfile) = True Then
            cshpLMBorders.Checked = True
        Else
            cshpLMBorders.Checked = False
        End If
        sfile = tShpDirectory.Text + "\Shapes\" + labshpNRoads.Text + ".shp"
        If File.Exists(sfile) = True Then
            cshpNRoads.Checked = True
        Else
            cshpNRoads.Checked = False
        End If
        sfile = tShpDirectory.Text + "\Shapes\" + labshpRALRoads.Text + ".shp"
        If File.Exists(sfile) = True Then
            cshpRALRoads.Checked = True
        Else
            cshpRALRoads.Checked = False
        End If
        sfile = tShpDirectory.Text + "\Shapes\" + labshpPlaces.Text + ".shp"
        If File.Exists(sfile) = True Then
            cshpPlaces.Checked = True
        Else
            cshpPlaces.Checked = False
        End If
        sfile = tShpDirectory.Text + "\Shapes\" + labshpLinks.Text + ".shp"
        If File.Exists(sfile) = True Then
            cshpLinks.Checked = True
        Else
            cshpLinks.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the LM list for the chosen district, then refreshes the shapefile names. It returns
    ''' before doing anything until Timer1_Tick has set bDoneLoading, so changes to the combo during
    ''' startup are ignored.
    ''' </summary>
    Private Sub cmboDistrict_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboDistrict.SelectedIndexChanged
        Dim i As Integer
        Dim curDM As String
        curDM = cmboDistrict.Text
        If (bDoneLoading = False) Then Exit Sub
        cmboLM.Items.Clear()
        For i = 0 To cmboLM0.Items.Count - 1
            ' InStr gives a position, and any non-zero position counts as True, so this is a
            ' substring test. The district is upper-cased but the item is not, so an item only
            ' matches if it holds the district name in capitals.
            If InStr(cmboLM0.Items(i), UCase(curDM)) Then
                ' If fMain.LabelLM starts with "ALL", every LM of the district is offered;
                ' otherwise an item must also contain the upper-cased LabelLM text.
                If Mid(UCase(fMain.LabelLM.Text), 1, 3) = "ALL" Then
                    cmboLM.Items.Add(cmboLM0.Items(i))
                Else
                    If InStr(cmboLM0.Items(i), UCase(fMain.LabelLM.Text)) Then
                        cmboLM.Items.Add(cmboLM0.Items(i))
                    End If
                End If
            End If
        Next
        If cmboLM.Items.Count > 0 Then
            ' Selects the first LM, or clears the text when no LM matched, so cmboLM never keeps
            ' an LM from the previous district.
            cmboLM.Text = cmboLM.Items(0)
        Else
            cmboLM.Text = ""
        End If
        UpdateshpFileNames()
   End Sub


    Private Sub butGetBorders_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i_ok As Integer
        OpenFileDialog1.Title = "Please Select a shp file to Import"
        OpenFileDialog1.InitialDirectory = "C:\Shapes\"
        i_ok = OpenFileDialog1.ShowDialog()
        ' ShowDialog returns a DialogResult, and 2 is Cancel, so cancelling leaves sShapeFile and
        ' the map as they were.
        If i_ok = 2 Then Exit Sub
        sShapeFile = OpenFileDialog1.FileName
        ' DoEvents lets the closed dialog repaint before the redraw runs, and again afterwards so
        ' the redrawn map appears at once.
        Application.DoEvents()
        butRedraw_Click(sender, e)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Like the district handler, this is ignored until bDoneLoading is set, and only refreshes the
    ''' file names and checkboxes.
    ''' </summary>
    Private Sub cmboLM_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboLM.SelectedIndexChanged
        If (bDoneLoading = False) Then Exit Sub
        UpdateshpFileNames()
    End Sub

    ''' <summary>
    ''' Each layer checkbox here and below calls drawgps(0), but only once bProgramstarted is True,
    ''' so checkboxes set during startup do not trigger early calls.
    ''' </summary>
    Private Sub cBorders_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cBorders.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cNRoads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cNRoads.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cRALRoads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cRALRoads.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cPlaces_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cPlaces.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    ''' <summary>
    ''' Toggles place-selection mode. Zoom-in and zoom-out modes are always switched off first, so
    ''' only one map-click mode is active at a time. The colours are copied from butLB, butLR and
    ''' butDR, which serve as colour samples for the off and on states.
    ''' </summary>
    Private Sub butSelectPlace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSelectPlace.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        ' Turning the mode off hides both place lists; turning it on shows them in front of the
        ' map with a hand cursor.
        If (bSelectPlace = True) Then
            bSelectPlace = False
            butSelectPlace.BackColor = butLR.BackColor
            butSelectPlace.ForeColor = butLR.ForeColor
            Me.Cursor = Cursors.Default
            ListPlaces.Visible = False
            ListVillages.Visible = False
        Else
            If (bSelectPlace = False) Then
                bSelectPlace = True
                butSelectPlace.BackColor = butDR.BackColor
                butSelectPlace.ForeColor = butDR.ForeColor
                Me.Cursor = Cursors.Hand
                ListPlaces.BringToFront()
                ListPlaces.Visible = True
                ListVillages.Visible = True
                ListVillages.BringToFront()
            End If
        End If
    End Sub


    Private Sub cBordersL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cBordersL.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cNRoadsL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cNRoadsL.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cPlacesL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cPlacesL.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    Private Sub cRALRoadsL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cRALRoadsL.CheckedChanged
        If bProgramstarted = True Then
            drawgps(0)
        End If
    End Sub

    ''' <summary>
    ''' When place-selection mode is on, zooms to the chosen place. It reads the number after the
    ''' colon in the list text, takes the bounding box of that place's points, and sets it as a new
    ''' zoom level. It always calls butSelectPlace_Click at the end, which toggles the mode: after a
    ''' selection made in place mode, that turns the mode off and hides the lists.
    ''' </summary>
    Private Sub ListPlaces_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPlaces.SelectedIndexChanged
        Dim i1 As Integer
        Dim iUID As Long
        If (bSelectPlace = True) Then
            i1 = InStr(ListPlaces.Text, ":")
            If (i1 > 0) Then
                ' For example, text ending in ": 12" gives 12. A number outside 1 to nPlaces is
                ' ignored, and nSelectedPlace keeps its previous value.
                iUID = Val(Trim(Mid(ListPlaces.Text, i1 + 1)))
                If (iUID > 0 And iUID <= nPlaces) Then
                    nSelectedPlace = iUID
                End If
                LSelectedPlace.Text = Places_Name(Places(nSelectedPlace, 0))
            End If
            Dim i As Long
            Dim j As Long
            Dim kName As String
            ' Places(n, 0) and Places(n, 1) are the first and last indexes of the place's points
            ' in Places_Lat and Places_Lon. Every point in that range is scanned.
            i = Places(nSelectedPlace, 0)
            j = Places(nSelectedPlace, 1)
            kName = Places_Name(i)
            Dim minLat As Double
            Dim maxLat As Double
            Dim minLon As Double
            Dim maxLon As Double
            Dim dWidth As Double
            Dim dHeight As Double
            Dim dSize As Double
            Dim centerx As Double
            Dim centery As Double
            ' The 999 and -999 start values are beyond any latitude or longitude, so the first
            ' point always replaces them.
            minLat = 999
            maxLat = -999
            minLon = 999
            maxLon = -999
            centerx = 0
            centery = 0
            For k As Long = i To j
                If Places_Lat(k) < minLat Then
                    minLat = Places_Lat(k)
                End If
                If Places_Lat(k) > maxLat Then
                    maxLat = Places_Lat(k)
                End If
                If Places_Lon(k) < minLon Then
                    minLon = Places_Lon(k)
                End If
                If Places_Lon(k) > maxLon Then
                    maxLon = Places_Lon(k)
                End If
            Next
            centery = (maxLat + minLat) / 2
            centerx = (maxLon + minLon) / 2
            dHeight = Math.Abs(maxLat - minLat)
            dWidth = Math.Abs(maxLon - minLon)
            ' The view is made square, using the larger side plus a 10% margin, centred on the
            ' box. For example, a latitude span of 0.2 and a longitude span of 0.1 give dSize =
            ' 0.2 * 1.1 / 2 = 0.11, so both axes run from the centre minus 0.11 to the centre plus
            ' 0.11.
            dSize = dHeight
            If (dWidth > dSize) Then
                dSize = dWidth
            End If
            dSize = dSize * 1.1 / 2
            sLat = centery - dSize
            eLat = centery + dSize
            sLon = centerx - dSize
            eLon = centerx + dSize
            ' Each zoom adds a level at nScale + 1. It is capped at 100, so after that, level 100
            ' is overwritten each time.
            nScale = nScale + 1
            If (nScale > 100) Then nScale = 100
            minxgps(nScale) = sLon
            maxxgps(nScale) = eLon
            minygps(nScale) = sLat
            maxygps(nScale) = eLat
            ' Writes the new extents to ListBox2 as a visible log of each zoom.
            ListBox2.Items.Add("X  : " & minxgps(nScale) & "  " & maxxgps(nScale))
            ListBox2.Items.Add("Y : " & minygps(nScale) & "  " & maxygps(nScale))
            drawgps(0)
            LSelectedPlace.Text = kName
        End If
        butSelectPlace_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Runs once: the timer turns itself off at once. It sets up the district and LM from the
    ''' calling form, points the shapefile folder at the startup path, and only then enables the
    ''' handlers through bProgramstarted and bDoneLoading.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim tcurdistrict As String
        Dim tcurlm As String
        Dim tcurlms As String
        Dim i As Integer
        ' District and LM come from the form named by fMain.QUARETRA9or12. For any other value they
        ' stay Nothing, and the first district is used.
        If (fMain.QUARETRA9or12 = "QUARETRA9B") Then
            tcurdistrict = fQUARETRA9B.tDistrict.Text
            tcurlm = fQUARETRA9B.tLM.Text
            tcurlms = fQUARETRA9B.tLMs.Text
        End If
        If (fMain.QUARETRA9or12 = "QUARETRA9E") Then
            tcurdistrict = fQUARETRA9E.tDistrict.Text
            tcurlm = fQUARETRA9E.tLM.Text
            tcurlms = fQUARETRA9E.tLMs.Text
        End If
        If (fMain.QUARETRA9or12 = "QUARETRA9D") Then
            tcurdistrict = fQUARETRA9D.tDistrict.Text
            tcurlm = fQUARETRA9D.tLM.Text
            tcurlms = fQUARETRA9D.tLMs.Text
        End If
        If (fMain.QUARETRA9or12 = "QUARETRA19") Then
            tcurdistrict = fQUARETRA19.SelectedDM
            tcurlm = fQUARETRA19.SelectedLM
            tcurlms = fQUARETRA19.SelectedLMs
        End If

        ' Selects the first district by default and then looks for an exact match with
        ' tcurdistrict. If the match fails, the first district stays selected.
        If (cmboDistrict.Items.Count > 0) Then
            cmboDistrict.Text = cmboDistrict.Items(0)
            For i = 0 To cmboDistrict.Items.Count - 1
                If cmboDistrict.Items(i) = tcurdistrict Then
                    cmboDistrict.Text = cmboDistrict.Items(i)
                    Exit For
                End If
            Next
        Else
            cmboDistrict.Text = ""
        End If
        ' Same LM filtering as in cmboDistrict_SelectedIndexChanged, but it uses tcurdistrict,
        ' because that handler exits while bDoneLoading is still False.
        cmboLM.Items.Clear()
        For i = 0 To cmboLM0.Items.Count - 1
            If InStr(cmboLM0.Items(i), UCase(tcurdistrict)) Then
                If Mid(UCase(fMain.LabelLM.Text), 1, 3) = "ALL" Then
                    cmboLM.Items.Add(cmboLM0.Items(i))
                Else
                    If InStr(cmboLM0.Items(i), UCase(fMain.LabelLM.Text)) Then
                        cmboLM.Items.Add(cmboLM0.Items(i))
                    End If
                End If
            End If
        Next
        If cmboLM.Items.Count > 0 Then
            cmboLM.Text = cmboLM.Items(0)
        Else
            cmboLM.Text = ""
        End If
        ' Selects the LM whose text equals tcurlms, falling back to the first entry.
        If cmboLM.Items.Count > 0 Then
            cmboLM.Text = cmboLM.Items(0)
            For i = 0 To cmboLM.Items.Count - 1
                If cmboLM.Items(i) = tcurlms Then
                    cmboLM.Text = cmboLM.Items(i)
                    Exit For
                End If
            Next
        Else
            cmboLM.Text = ""
        End If
        tShpDirectory.Text = Application.StartupPath

        UpdateshpFileNames()

        ' The default shapefile is the current LM's links file, as built by UpdateshpFileNames
        ' just above.
        sShapeFile = tShpDirectory.Text + "\Shapes\" + labshpLinks.Text + ".shp"


        getCurrentDistrictandLM()
        butRedraw.Enabled = True
        butCloseSetupBox_Click(sender, e)
        ' These flags are set only after the combos are filled and the setup box is closed, so the
        ' combo and checkbox changes made above did not run their handlers.
        bProgramstarted = True
        bDoneLoading = True
        butFit_Click(sender, e)
        ' Calling the district handler now rebuilds cmboLM with the handlers active, and that
        ' resets it to the first LM. The LM chosen above is saved first and restored if the
        ' rebuilt list still contains it.
        Dim sPrefLM As String = cmboLM.Text
        cmboDistrict_SelectedIndexChanged(sender, e)
        If cmboLM.Items.Contains(sPrefLM) Then cmboLM.Text = sPrefLM
    End Sub

    ''' <summary>
    ''' Toggles new-link mode. Turning it on sets PointCursor, shows the hint to click the start
    ''' point, hides the end-point hint, sets bNewStart, and disables butRedraw. butAddLink_Click
    ''' enables butRedraw again.
    ''' </summary>
    Private Sub butNewLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewLink.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        If bNew = True Then
            bNew = False
            butNewLink.BackColor = butLBrown.BackColor
            butNewLink.ForeColor = butLBrown.ForeColor
            Me.Cursor = Cursors.Default
            lStatus.Text = ""
        Else
            If bNew = False Then
                bNew = True
                butNewLink.BackColor = butDBrown.BackColor
                butNewLink.ForeColor = butDBrown.ForeColor
                Me.Cursor = PointCursor
                LabClickStart.Visible = True
                labClickEnd.Visible = False
                bNewStart = True
                butRedraw.Enabled = False
                Application.DoEvents()
            Else
              
            End If
        End If
    End Sub


    Private Sub butAddLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAddLink.Click
        ' The road name must not be blank. The link number must be exactly three characters,
        ' counted before trimming: "010" passes, but "10" and " 10" fail.
        If Trim(tAddLink_Road.Text) = "" Then
            MsgBox("Must supply Link Name e.g. LH1")
            Exit Sub
        End If
        If Trim(tAddLink_Link.Text) = "" Or Not (Len(tAddLink_Link.Text) = 3) Then
            MsgBox("Must supply Link Number e.g. 010")
            Exit Sub
        End If
        tAddLink_Road.Text = UCase(tAddLink_Road.Text)
        tAddLink_Link.Text = UCase(tAddLink_Link.Text)
        '----------- StatusNewA, this file deals with all changes as soon as links have been added
        '            so this will not only contain NEW links but also NA, NA-NEW, NEW-NA, NEW-CONSTR, NA-CONSTR
        Dim columns() As String
        Dim txt, filename, filename_t, quaretra As String
        Dim bfound As Boolean = False
        bfound = False
        ' StatusNewA.txt is rewritten in full. It is created with a header if it is missing, moved
        ' to a temporary name, and then copied back line by line. The old row for the same
        ' district, LM and link is left out, and a new row is added at the end, so each link has
        ' at most one row.
        filename = Application.StartupPath + "\StatusNewA.txt"
        filename_t = Application.StartupPath + "\StatusNew_tmp.txt"
        If File.Exists(filename) = False Then
            Dim sw As New StreamWriter(filename)
            sw.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
            sw.Close()
        End If
        ' A temporary file left from an earlier run is deleted first, because File.Move fails if
        ' the target file already exists.
        If File.Exists(filename_t) = True Then
            File.Delete(filename_t)
        End If
        If File.Exists(filename) = True Then
            File.Move(filename, filename_t)
        End If
        If File.Exists(filename_t) = True Then
            ListStatusNew.Items.Clear()
            Dim sw_t As New StreamReader(filename_t)
            Dim sw As New StreamWriter(filename)
            Dim sdate As String
            Dim sText As String
            While sw_t.Peek <> -1
                txt = sw_t.ReadLine
                If Trim(txt) = "" Then Continue While
                columns = Split(sansSpace(txt), ",")
                ' Short rows are padded with trailing commas before being split again, so that
                ' columns(12) can be read. The padded text is also what gets written back, so
                ' short rows are saved with extra empty fields.
                If columns.Count < 13 Then
                    For i As Integer = columns.Count To 14
                        txt = txt & ","
                    Next
                    columns = Split(sansSpace(txt) & ",", ",")
                End If
                ' Only rows for curDistrict and curLM are listed in ListStatusNew or matched. The
                ' header row is copied through unchanged unless its first fields equal the current
                ' district and LM.
                If Trim(columns(0)) = curDistrict And Trim(columns(1)) = curLM Then
                    If columns(3) = tAddLink_Road.Text & "_" & tAddLink_Link.Text Then
                        bfound = True
                    Else
                        ListStatusNew.Items.Add(columns(3) & "," & _
                                    columns(7) & "," & _
                                    columns(9) & "," & _
                                    columns(10) & "," & _
                                    columns(11) & "," & _
                                    columns(12))
                    End If
                End If
                ' A matched row is not written, and bfound is reset at once, so only that one line
                ' is dropped.
                If bfound = False Then
                    sw.WriteLine(txt)
                Else
                    bfound = False
                End If
            End While
            ' QUARETRA12 selected is recorded as "QUARETRA9E"; anything else is recorded as
            ' "QUARETRA9B".
            If (rbQUARETRA12.Checked = True) Then
                quaretra = "QUARETRA9E"
            Else
                quaretra = "QUARETRA9B"
            End If
            ' Months and days are padded to two digits, so month 3 becomes "03" and the date sorts
            ' as text.
            sdate = Now.Year & "-" & Now.Month.ToString("00") & "-" & Now.Day.ToString("00")
            ' Rows are matched on curDistrict and curLM, but the new row takes its DM and LM from
            ' tCurrentDistrict and tCurrentLM. An old row is only replaced when these agree.
            ' Coordinates are written with seven decimals, so -25.5 becomes "-25.5000000".
            sText = tCurrentDistrict.Text & "," & tCurrentLM.Text & "," & tAddVillage.Text & "," & _
                tAddLink_Road.Text & "_" & tAddLink_Link.Text & "," & quaretra & "," & "0.000" & "," & "0.100, " & "NEW" & "," & _
                sdate & "," & dNewStartLat.ToString("#0.0000000") & "," & dNewStartLon.ToString("#0.0000000") & "," & _
                dNewEndLat.ToString("#0.0000000") & "," & dNewEndLon.ToString("#0.0000000")
            sw.WriteLine(sText)
            ListStatusNew.Items.Add(tAddLink_Road.Text & "_" & tAddLink_Link.Text & "," & " NEW" & "," & _
                                dNewStartLat.ToString("#0.0000000") & "," & dNewStartLon.ToString("#0.0000000") & "," & _
                                    dNewEndLat.ToString("#0.0000000") & "," & dNewEndLon.ToString("#0.0000000"))
            sw_t.Close()
            sw.Close()
        End If
        wAddLink.Visible = False
        butRedraw.Enabled = True
        Application.DoEvents()
    End Sub


    Private Sub butClosewAddLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClosewAddLink.Click
        wAddLink.Visible = False
    End Sub

    Private Sub PicPad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPad.Click
        ' Clicking the pad switches the cursor readout between live and frozen; while frozen, the
        ' last position stays on screen.
        bfreezeGPS = Not bfreezeGPS
    End Sub

    Private Sub PicPad_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicPad.MouseMove
        If (bfreezeGPS) Then Exit Sub
        Dim mx As Double
        Dim myPos As Double
        Dim mlat As Double
        Dim mlon As Double
        ' Scales pad coordinates to PicGPS pixels. For example, with a 200-pixel pad, an 800-pixel
        ' PicGPS and e.X = 50, mx is 200.
        mx = e.X / PicPad.Width * PicGPS.Width
        myPos = e.Y / PicPad.Height * PicGPS.Height
        ' The Y axis is flipped: a point at the bottom edge (myPos = PicGPS.Height) maps to
        ' minygps(nScale), and a point at the left edge (mx = 0) maps to minxgps(nScale), both at
        ' the current zoom level.
        mlat = (PicGPS.Height - myPos) / my0 + minygps(nScale)
        mlon = mx / mx0 + minxgps(nScale)
        labGPSLat.ForeColor = Color.Green
        labGPSLon.ForeColor = Color.Green
        labGPSLat.Text = (mlat).ToString("#0.000000")
        labGPSLon.Text = (mlon).ToString("#0.000000")

        ' labGPSPos is placed at the scaled point, in PicGPS pixel units.
        labGPSPos.Left = (mx)
        labGPSPos.Top = (myPos)
    End Sub

    ''' <summary>
    ''' Opens the NA/CONSTR dialog for the selected link. Like the other mode buttons, it first
    ''' turns off both zoom modes.
    ''' </summary>
    Private Sub butMarkNA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMarkNA.Click
        Dim aLink As String
        aLink = LSelectedLink.Text
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor
        butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        If aLink = "No Link Selected" Then
            MsgBox("PLEASE SELECT A LINK FIRST!")
            Exit Sub
        End If
        Dim columns() As String
        ' The link text is split on "_", so "LH1_010" gives road LH1 and link 010. Text without an
        ' underscore does nothing, and only the first two parts are used.
        columns = Split(aLink, "_")
        If columns.Count < 2 Then Exit Sub
        tCurrentDistrict1.Text = curDistrict
        tCurrentLM1.Text = curLM
        tNARoad.Text = columns(0)
        tNALink.Text = columns(1)
        tnaVillage.Text = LSelectedPlace.Text
        wMarkNA.Visible = True
    End Sub

    Private Sub butClosewMarkNA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butClosewMarkNA.Click
        wMarkNA.Visible = False
    End Sub

    ''' <summary>
    ''' Records a link as NA or CONSTR in two stages. If StatusNewA.txt already has a row for this
    ''' link in the current district and LM, only that row's status is changed, and StatusA.txt is
    ''' skipped. Otherwise any row for the link in StatusA.txt is replaced by a new row.
    ''' </summary>
    Private Sub butMarkNAOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMarkNAOK.Click
        Dim columns() As String
        Dim txt, txtsaved, filename, filename_t As String
        Dim bfound, bfound2 As Boolean
        Dim status As String = "NA"
        Dim quaretra As String
        bfound = False
        bfound2 = False
        '-----status.txt contains all changes that should be included in Geodatabase for this particular link
        '               note that this does not include NEW-NA, NA-NEW, NEW-CONSTR
        '------------- first, deal with StatusNewA.txt
        filename = Application.StartupPath + "\StatusNewA.txt"
        ' Uses the same move-to-temporary and copy-back scheme as butAddLink_Click, with the same
        ' short-row padding.
        filename_t = Application.StartupPath + "\StatusNewA_tmp.txt"
        If File.Exists(filename) = False Then
            Dim sw As New StreamWriter(filename)
            sw.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
            sw.Close()
        End If
        If File.Exists(filename_t) = True Then
            File.Delete(filename_t)
        End If
        If File.Exists(filename) = True Then
            File.Move(filename, filename_t)
        End If
        If File.Exists(filename_t) = True Then
            ListStatusNew.Items.Clear()
            Dim sw_t As New StreamReader(filename_t)
            Dim sw As New StreamWriter(filename)
            While sw_t.Peek <> -1
                txt = sw_t.ReadLine
                If Trim(txt) = "" Then Continue While
                columns = Split(sansSpace(txt), ",")
                If columns.Count < 13 Then
                    For i As Integer = columns.Count To 14
                        txt = txt & ","
                    Next
                    columns = Split(sansSpace(txt) & ",", ",")
                End If
                If Trim(columns(0)) = curDistrict And Trim(columns(1)) = curLM Then
                    If columns(3) = tNARoad.Text & "_" & tNALink.Text Then
                        ' bfound is reset after each line, so bfound2 remembers that a match
                        ' happened anywhere in the file and decides whether the StatusA.txt stage
                        ' runs.
                        bfound = True
                        bfound2 = True
                        txtsaved = txt
                    Else
                        ListStatusNew.Items.Add(columns(3) & "," & _
                           columns(7) & "," & _
                           columns(9) & "," & _
                           columns(10) & "," & _
                           columns(11) & "," & _
                           columns(12))
                    End If
                End If
                If bfound = False Then
                    sw.WriteLine(txt)
                Else
                    '-------change the status from NEW to either NEW-NA or NEW-CONSTR
                    If rbNA.Checked = True Then
                        status = "NEW-NA"
                    Else
                        status = "NEW-CONSTR"
                    End If
                    ' The row is rebuilt from its split columns with only the status column
                    ' replaced, so the link keeps its village, QUARETRA, range, date and
                    ' coordinates.
                    txt = columns(0) & "," & _
                            columns(1) & "," & _
                            columns(2) & "," & _
                            columns(3) & "," & _
                            columns(4) & "," & _
                            columns(5) & "," & _
                            columns(6) & "," & _
                            status & "," & _
                            columns(8) & "," & _
                            columns(9) & "," & _
                            columns(10) & "," & _
                            columns(11) & "," & _
                            columns(12)
                    sw.WriteLine(txt)
                    ListStatusNew.Items.Add(tNARoad.Text & "_" & tNALink.Text & "," & _
                         status & "," & _
                         columns(9) & "," & _
                         columns(10) & "," & _
                         columns(11) & "," & _
                         columns(12))

                    bfound = False
                End If
            End While
            sw_t.Close()
            sw.Close()
        End If
        If bfound2 = True Then
            GoTo cancel
        End If
        '------------ now deal with includes into shape and databases -------
        filename = Application.StartupPath + "\StatusA.txt"
        filename_t = Application.StartupPath + "\StatusA_tmp.txt"
        If File.Exists(filename) = False Then
            Dim sw As New StreamWriter(filename)
            sw.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
            sw.Close()
        End If
        If File.Exists(filename_t) = True Then
            File.Delete(filename_t)
        End If
        If File.Exists(filename) = True Then
            File.Move(filename, filename_t)
        End If
        If File.Exists(filename_t) = True Then
            ListStatus.Items.Clear()
            Dim sw_t As New StreamReader(filename_t)
            Dim sw As New StreamWriter(filename)
            Dim sdate As String
            Dim sText As String
            While sw_t.Peek <> -1
                txt = sw_t.ReadLine
                If Trim(txt) = "" Then Continue While
                columns = Split(sansSpace(txt), ",")
                If columns.Count < 13 Then
                    For i As Integer = columns.Count To 14
                        txt = txt & ","
                    Next
                    columns = Split(sansSpace(txt) & ",", ",")
                End If
                ' Any older row for the link in the current district and LM is dropped, so the row
                ' added below replaces it; other rows are listed in ListStatus.
                If Trim(columns(0)) = curDistrict And Trim(columns(1)) = curLM Then
                    If columns(3) = tNARoad.Text & "_" & tNALink.Text Then
                        bfound = True
                    Else
                        ListStatus.Items.Add(columns(3) & "," & _
                         columns(7))
                    End If
                End If
                If bfound = False Then
                    sw.WriteLine(txt)
                Else
                    bfound = False
                End If
            End While
            ' Here the plain statuses NA and CONSTR are used. The NEW- prefix is kept only for
            ' links found in StatusNewA.txt.
            If rbNA.Checked = True Then
                status = "NA"
            Else
                status = "CONSTR"
            End If
            If rbQUARETRA12.Checked = True Then
                quaretra = "QUARETRA9E"
            Else
                quaretra = "QUARETRA9B"
            End If
            sdate = Now.Year & "-" & Now.Month.ToString("00") & "-" & Now.Day.ToString("00")
            ' The row stops after the date with a trailing comma, so the coordinate columns stay
            ' empty. Rows read back are padded to 13 fields anyway.
            sText = tCurrentDistrict1.Text & "," & tCurrentLM1.Text & "," & tnaVillage.Text & "," & _
                tNARoad.Text & "_" & tNALink.Text & "," & quaretra & "," & "0.000" & "," & _
                "0.100" & "," & status & "," & sdate & "," 'We will not be storing GPS for NA files
            sw.WriteLine(sText)
            ListStatus.Items.Add(tNARoad.Text & "_" & tNALink.Text & "," & status)
            sw_t.Close()
            sw.Close()
        End If

' Both stages end here, and the dialog is hidden whether or not the StatusA.txt stage ran.
cancel:
        wMarkNA.Visible = False
    End Sub
End Class
