' Resets the survey form to its defaults, measures the great-circle distance between two GPS
' points, and moves the current road link to the next or previous numbered link of the same road.
' Form1_Load reads the configuration, copies the inventory items from fMain and starts Timer2. The
' first Timer2 tick sets klaargeload and then calls clean(0), which does nothing until that flag
' is set. Link navigation reads the selected row from fMainGUI, finds the wanted link, clears the
' form, writes the new row back to fMainGUI.nSelectedLink and then loads that link's data.
' Degree-button clicks pass a condition number, a degree and a +1/-1 step to ShowButtonDegree,
' which works on the shared dbutton matrix.
Option Strict Off
Option Explicit On
Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

#Region "ENTRY POINT"


    ''' <summary>
    ''' Only option 0 does any work; any other value returns with nothing changed. A call made
    ''' before klaargeload is True is also ignored.
    ''' </summary>
    Private Sub clean(ByVal option1 As Integer)

        ' klaargeload is set in Timer2_Tick, so the reset cannot run while the form is still
        ' loading.
        If klaargeload = False Then Exit Sub
        If option1 = 0 Then

            lgpsfix.BackColor = Color.Red
            lgpsfix.Text = "No Fix"
            ltotalafstand.Text = "Survey not Started"
            tLink.Text = "Not Selected"
            roadlisterrors.Items.Clear()
            bfirstcoordinate = True
            totaldistance = 0.0#
            afstand = 0
            nstation = 0
            nstation10 = 0
            butExit.Enabled = True

            loginvitem.Enabled = False

            bsurveystarted = False
            buttonsurveystarted.BackColor = Color.LightGreen
            buttonsurveystarted.Enabled = True

            lloginv.Items.Clear()
            troadtype.Text = ""
            tregion.Text = ""

            magsave = False
            attentionnone.Checked = False

            ' cagloss defaults to its second item, unlike the other combos, which default to item
            ' 0. A combo with too few items makes Items.Item throw here.
            cagloss.Text = cagloss.Items.Item(1)
            cblockstab.Text = cblockstab.Items.Item(0)
            clongslip.Text = clongslip.Items.Item(0)
            cpatch.Text = cpatch.Items.Item(0)
            ctrafcls.Text = ctrafcls.Items.Item(0)
            cterrain.Text = cterrain.Items.Item(0)
            croadcls.Text = croadcls.Items.Item(0)
            cpavestruct.Text = cpavestruct.Items.Item(0)
            cpavestructage.Text = cpavestructage.Items.Item(0)
            cpavesurfage.Text = cpavesurfage.Items.Item(0)
            cclimate.Text = cclimate.Items.Item(0)
            cf1.Text = cf1.Items.Item(0)
            cff2.Text = cff2.Items.Item(0)
            croadcat.Text = croadcat.Items.Item(0)

            ' Zeroes the whole 123 x 6 degree matrix (rows 0 to 122, degrees 0 to 5) and every
            ' extent, so writematrix lists an all-zero matrix.
            Dim f As Integer
            For f = 0 To 122

                dbuttonExtent(f) = 0
                Dim d As Integer
                For d = 0 To 5

                    dbutton(f, d) = 0
                Next d
            Next f
            writematrix()
            ' Redraws degrees 1 to 5 of conditions 3 to 17 with value 0. ShowButtonExtent is
            ' called inside the inner loop, so it runs five times per condition with the same
            ' arguments.
            For f = 3 To 17

                Dim ff As Integer
                For ff = 1 To 5

                    ShowButtonDegree(f, ff, 0)
                    ShowButtonExtent(f, 0)
                Next ff
            Next f

            Dim fd As Integer
            ' Conditions 31 and 71 lie outside the 3 to 17 range above, so they get the same
            ' redraw on their own.
            fd = 31
            Dim fff2 As Integer
            For fff2 = 1 To 5

                ShowButtonDegree(fd, fff2, 0)
                ShowButtonExtent(fd, 0)
            Next fff2

            fd = 71
            For fff2 = 1 To 5

                ShowButtonDegree(fd, fff2, 0)
                ShowButtonExtent(fd, 0)
            Next fff2
            ' reset read pointer back to start
            StartValues()
            ' The text boxes go back to dark-blue prompt text, which is then their current value.
            tRoadNo.ForeColor = Color.DarkBlue
            tRoadNo.Text = "Road No"
            tStartkm.ForeColor = Color.DarkBlue
            tStartkm.Text = "Start km"
            tStartDesc.ForeColor = Color.DarkBlue
            tStartDesc.Text = "Start Description"
            tEndDesc.ForeColor = Color.DarkBlue
            tEndDesc.Text = "End Description"
            tEndkm.ForeColor = Color.DarkBlue
            tEndkm.Text = "End km"
            tAttentionOther.ForeColor = Color.DarkBlue
            tAttentionOther.Text = "Enter any relevant information about road attention here"

            ' These three combos were already reset above, so setting them again here changes
            ' nothing.
            cclimate.Text = cclimate.Items.Item(0)
            cf1.Text = cf1.Items.Item(0)
            cff2.Text = cff2.Items.Item(0)


            ' Every selection flag is cleared: the degree ("d") and extent ("e") flags for
            ' conditions 3 to 17, the flags for 18 to 22, and the header-field flags.
            f3dgekies = False
            f4dgekies = False
            f5dgekies = False
            f6dgekies = False
            f7dgekies = False
            f8dgekies = False
            f9dgekies = False
            f10dgekies = False
            f11dgekies = False
            f12dgekies = False
            f13dgekies = False
            f14dgekies = False
            f15dgekies = False
            f16dgekies = False
            f17dgekies = False
            f3egekies = False
            f4egekies = False
            f5egekies = False
            f6egekies = False
            f7egekies = False
            f8egekies = False
            f9egekies = False
            f10egekies = False
            f11egekies = False
            f12egekies = False
            f13egekies = False
            f14egekies = False
            f15egekies = False
            f16egekies = False
            f17egekies = False
            f18gekies = False
            f19gekies = False
            f20gekies = False
            f21gekies = False
            f22gekies = False
            overallpavementgekies = False
            attentiongekies = False
            roadgekies = False
            startgekies = False
            regiongekies = False
            roadtypegekies = False
            endgekies = False

            chpatchcuttings.Checked = False
            chpatchgeneral.Checked = False
            chpatchgradients.Checked = False
            chpatchstruct.Checked = False
            chpatchvalleys.Checked = False

            chfailcuttings.Checked = False
            chfailgeneral.Checked = False
            chfailgradients.Checked = False
            chfailstruct.Checked = False
            chfailvalleys.Checked = False

            ' The configuration is read again after the reset, as in Form1_Load. The first tab is
            ' then brought to the front.
            readconfig()

            TabControl1.SelectTab(0)
        Else
        End If

    End Sub

    ''' <summary>
    ''' Haversine distance in metres between (lat, lon) and (olat, olon), using 6356.752 km, the
    ''' WGS84 polar radius. The parameters are untyped, so under Option Strict Off they arrive as
    ''' Object and are converted when used.
    ''' </summary>
    Private Function getdWGS84(ByVal lat, ByVal olat, ByVal lon, ByVal olon) As Double

        Dim pi As Double = System.Math.PI
        ' A latitude outside -90..90 or a longitude outside 0..360 is replaced by 0. A negative
        ' longitude is therefore measured as 0 degrees.
        If lat < -90 Or lat > 90 Then lat = 0
        If olat < -90 Or olat > 90 Then olat = 0
        If lon < 0 Or lon > 360 Then lon = 0
        If olon < 0 Or olon > 360 Then olon = 0

        'Now convert degrees to radians
        Dim RadLat As Double = lat * (pi / 180)
        Dim RadoLat As Double = olat * (pi / 180)
        Dim RadLon As Double = lon * (pi / 180)
        Dim RadoLon As Double = olon * (pi / 180)

        Dim fut1, fut2, fut3, fut4, fut5, fut6 As Double

        ' Example: two points 0.001 degree apart in latitude at the same longitude give a half
        ' difference of 8.727e-6 rad. Its sine squared is 7.615e-11, so fut8 is 8.727e-6, fut12 is
        ' 1.745e-5 rad, and the distance is about 110.9 m.
        fut1 = ((RadLat - RadoLat) / 2)
        fut2 = System.Math.Sin(fut1)
        fut3 = System.Math.Pow(fut2, 2.0#)
        fut4 = (RadLon - RadoLon) / 2
        fut5 = System.Math.Sin(fut4)
        fut6 = System.Math.Pow(fut5, 2.0#)
        Dim fut7 As Double

        fut7 = fut3 + System.Math.Cos(RadLat) * System.Math.Cos(RadoLat) * fut6


        Dim fut8 As Double

        fut8 = System.Math.Pow(fut7, 0.5)

        Dim fut9, fut10, fut11, fut12 As Double


        ' fut11 is sqrt(a)/sqrt(1-a), so 2*Atan(fut11) gives the same central angle as the atan2
        ' form. When a is 1 the division gives infinity, Atan returns pi/2, and the angle is pi.
        fut9 = 1.0# - System.Math.Pow(fut8, 2.0#)
        fut10 = System.Math.Pow(fut9, 0.5)

        fut11 = fut8 / fut10

        fut12 = 2.0# * System.Math.Atan(fut11)


        ' Distance in meters: d = R * c

        Dim fut13 As Double

        fut13 = fut12 * (6356.752) * 1000

        getdWGS84 = fut13

    End Function

    ''' <summary>
    ''' A one-shot timer: it turns itself off first so the reset runs once. It sets klaargeload
    ''' before clean(0), because clean would exit otherwise.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False

        klaargeload = True


        tLink.Text = "Not Selected"

        clean(0)
        ' cmbRA starts on its twelfth item, so the list must hold at least 12 entries.
        cmbRA.Text = cmbRA.Items.Item(11)
    End Sub

    ''' <summary>
    ''' Only errorbox 0 is handled and adds the text to roadlisterrors. Any other value is ignored.
    ''' </summary>
    Public Sub write_error(ByVal hello As String, ByVal errorbox As Integer)
        Select Case errorbox
            Case Is = 0
                roadlisterrors.Items.Add(hello)
                Exit Sub
        End Select
    End Sub


#End Region

#Region "EVENT SPECIFIC"
    ''' <summary>
    ''' Finds the link with the next higher three-digit number on the same road, skipping any gaps.
    ''' It then resets the form, selects that link in fMainGUI and loads its data.
    ''' </summary>
    Private Sub ButNextLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButNextLink.Click

        Dim linksk As Long, lpos As Integer
        Dim link2 As String

        Dim naam As String
        Dim oldnaam As String, fut As String

        Dim opos As Integer, suflink2 As String

        Dim volns As Long

        Dim nEvents As Long

        Dim nitem As Integer

        Dim found As Boolean
        found = False

        ' nSelectedLink is a row of fMainGUI.Links. Column 0 of that row gives the index into
        ' gps_Link.
        linksk = fMainGUI.nSelectedLink

        If fMainGUI.nSelectedLink <= 0 Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)

            Exit Sub
        End If
        If tLink.Text = "Not Selected" Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)

            Exit Sub
        End If

        linksk = fMainGUI.Links(linksk, 0)
        link2 = fMainGUI.gps_Link(linksk)

        listlinks.Items.Clear()
        ListBox3.Items.Clear()
        lpos = InStr(tLink.Text, "_")
        ' InStr returns 0 when there is no underscore. Any position up to 2 is refused, so the
        ' road prefix needs at least two characters.
        If lpos <= 2 Then 'e.g. 6_14 is invalid
            Beep()
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & lpos)

            Exit Sub
        End If
        'create list of all link names
        naam = Mid(tLink.Text, 1, lpos - 1)
        suflink2 = Mid(tLink.Text, lpos + 1)
        ' Val reads only the leading digits. For "R12_014", naam becomes "R12" and opos becomes
        ' 14.
        opos = Val(suflink2)

        ' Each entry is stored as "row name", where row is the Links row number (volns), not the
        ' gps_Link index. It is parsed back into linksk during the search. Here the underscore
        ' test is lpos <= 1, looser than the one above.
        For volns = 1 To fMainGUI.nLinks
            linksk = fMainGUI.Links(volns, 0)

            lpos = InStr(fMainGUI.gps_Link(linksk), "_")
            If lpos <= 1 Then
                'not good

            Else
                fut = Mid(fMainGUI.gps_Link(linksk), 1, lpos - 1)
                If naam = fut Then
                    listlinks.Items.Add(volns & " " & fMainGUI.gps_Link(linksk))
                End If
            End If
        Next

        oldnaam = tLink.Text
        ' Builds candidate names naam_NNN for each number from opos+1 up to 999. For example, from
        ' R12_014 it tries R12_015, then R12_016, and so on. The first candidate found in
        ' listlinks ends the search. A suffix not written as three digits never matches.
        For nEvents = opos + 1 To 999
            'the next link has to be in opos after iselectedlink and if it doesn't exist then the next available link, provide link name first
            oldnaam = naam & "_" & Format(nEvents, "000")
            'first check if oldnaam is duplicated - as frrom 6_69_002 = 6_61_1 as these duplicated roadnames can be on different pages
            For nitem = 0 To listlinks.Items.Count - 1
                ' linksk is overwritten for every entry checked. When the GoTo fires, it holds the
                ' row number of the matching entry. ListBox3 gets one line for each comparison
                ' made.
                lpos = InStr(listlinks.Items(nitem), " ")

                suflink2 = Mid(listlinks.Items(nitem), lpos + 1)
                linksk = Val(Mid(listlinks.Items(nitem), 1, lpos - 1))
                ListBox3.Items.Add("----" & suflink2 & " " & linksk)

                If suflink2 = oldnaam Then
                    found = True
                    GoTo hoofd2
                End If
            Next nitem
        Next nEvents
hoofd2:
        If found = True Then
            ' The previous link's answers are cleared first, so they are not saved for this one.
            clean(0)
            tLink.Text = oldnaam
            tStartkm.Text = "0.000"
            If linksk > 0 Then
                ' Links column 2 is divided by 1000 and shown with three decimals, so 2450 becomes
                ' "2.450". A row of 0 or less leaves the "End km" prompt in place.
                tEndkm.Text = Format(fMainGUI.Links(linksk, 2) / 1000, "#0.000")
            End If
            ' The stored value is a Links row number, the same form read at the top of this
            ' handler, so repeated clicks continue from here.
            fMainGUI.nSelectedLink = linksk
            fMainGUI.lSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If

        ' The existing data and the previous end distance are loaded only after the new link name
        ' and row are in place.
        GetExistingData()

        GetPreviousEndDistance()

    End Sub

    ''' <summary>
    ''' Mirrors ButNextLink_Click but searches downward for the nearest lower number on the same
    ''' road.
    ''' </summary>
    Private Sub ButPrevLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPrevLink.Click

        Dim linksk As Long, lpos As Integer
        Dim link2 As String

        Dim naam As String
        Dim oldnaam As String, fut As String

        Dim opos As Integer, suflink2 As String

        Dim volns As Long

        Dim nEvents As Long

        Dim nitem As Integer

        Dim found As Boolean
        found = False

        linksk = fMainGUI.nSelectedLink

        If fMainGUI.nSelectedLink <= 0 Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)

            Exit Sub
        End If
        If tLink.Text = "Not Selected" Then
            Beep()
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)

            Exit Sub
        End If

        linksk = fMainGUI.Links(linksk, 0)
        link2 = fMainGUI.gps_Link(linksk)

        listlinks.Items.Clear()
        ListBox3.Items.Clear()
        lpos = InStr(tLink.Text, "_")
        If lpos <= 2 Then 'e.g. 6_14 is invalid
            Beep()
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & lpos)

            Exit Sub
        End If
        'testing - there has to be an "_"
        naam = Mid(tLink.Text, 1, lpos - 1)
        suflink2 = Mid(tLink.Text, lpos + 1)
        opos = Val(suflink2)


        'create list of all link names

        For volns = 1 To fMainGUI.nLinks
            linksk = fMainGUI.Links(volns, 0)

            lpos = InStr(fMainGUI.gps_Link(linksk), "_")
            If lpos <= 1 Then
                'not good

            Else
                fut = Mid(fMainGUI.gps_Link(linksk), 1, lpos - 1)
                If naam = fut Then
                    listlinks.Items.Add(volns & " " & fMainGUI.gps_Link(linksk))
                End If
            End If
        Next
        oldnaam = tLink.Text
        ' Counts down from opos-1 to 1, so suffix 000 is never tried. From _001 the loop does not
        ' run, and the "No more links" message is shown.
        For nEvents = opos - 1 To 1 Step -1
            'the next link has to be in opos after iselectedlink and if it doesn't exist then the next available link, provide link name first
            oldnaam = naam & "_" & Format(nEvents, "000")
            'first check if oldnaam is duplicated - as frrom 6_69_002 = 6_61_1 as these duplicated roadnames can be on different pages
            For nitem = 0 To listlinks.Items.Count - 1
                lpos = InStr(listlinks.Items(nitem), " ")

                suflink2 = Mid(listlinks.Items(nitem), lpos + 1)
                linksk = Val(Mid(listlinks.Items(nitem), 1, lpos - 1))
                ListBox3.Items.Add("----" & suflink2 & " " & linksk)

                If suflink2 = oldnaam Then
                    found = True
                    GoTo hoofd2
                End If
            Next nitem
        Next nEvents
hoofd2:
        If found = True Then
            ' The previous link's answers are cleared first, so they are not saved for this one.
            clean(0)
            tLink.Text = oldnaam
            tStartkm.Text = "0.000"
            If linksk > 0 Then
                tEndkm.Text = Format(fMainGUI.Links(linksk, 2) / 1000, "#0.000")
            End If
            fMainGUI.nSelectedLink = linksk
            fMainGUI.lSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If

        GetExistingData()

        GetPreviousEndDistance()

    End Sub

#End Region

#Region "FORM EVENTS"
Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Tells fMain that this form has loaded.
        fMain.fQUARETRA9E_Loaded = True

        ' Timer1 is switched off only when GPS is not in use and debug mode is off.
        If fMain.bUseGPS = False Then
            If fMain.bbDebug = False Then Timer1.Enabled = False
        End If
        web1.Width = Me.Width - 16
        web1.Height = 640
        web1.Left = 0
        web1.Top = 0
        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12
        ' The layout is set twice. The second set of values, with a height of 580, is the one that
        ' takes effect.
        web1.Width = Me.Width - 16
        web1.Height = 580
        web1.Left = 0
        web1.Top = 0
        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12

        tStatus.Text = "Reading Configuration"


        readconfig()


        Label60.BackColor = System.Drawing.Color.Transparent
        ' The date is shown as year-month-day with two-digit month and day.
        lDate.Text = DateTime.Now.Year & "-" & Format(DateTime.Now.Month, "00") & "-" & Format(DateTime.Now.Day, "00")

        Dim i As Integer

        cInventory.Items.Clear()
        ccRoadList.Items.Clear()
        lloginv.Items.Clear()


        tStatus.Text = "Populate Inventory Items"

        ' Copies fMain's inventory list item by item. If that list is empty, selecting item 0
        ' below throws.
        For i = 0 To fMain.cInventory.Items.Count - 1
            cInventory.Items.Add(fMain.cInventory.Items.Item(i))
        Next

        cInventory.Text = cInventory.Items.Item(0)

        bUseGPS = fMain.bUseGPS

        If bUseCamera = True Then
            ButPhoto.Visible = True
        Else
            ButPhoto.Visible = False
        End If

        ' Enabling Timer2 defers clean(0) to the first tick, after Load has finished.
        Timer2.Enabled = True

        rVCI = 0
        ' rVCI is set to 0 before Calculate_VCI runs.
        Call Calculate_VCI()
    End Sub
#End Region

#Region "DCMS"
''' <summary>
''' Fills listmatrix with one line per row 0 to 122: "F n", the six degree values and then "e=" with
''' the extent, separated by tabs. For example, row 5 with dbutton(5,2) = 1 reads "F 5", 0, 0, 1, 0,
''' 0, 0, "e=0".
''' </summary>
Public Sub writematrix()

        listmatrix.Items.Clear()

        Dim fut As String

        Dim iC As Integer
        Dim jC As Integer
        For iC = 0 To 122
            fut = "F " & CStr(iC) & Chr(9)
            For jC = 0 To 5
                fut = fut & Val(dbutton(iC, jC)) & Chr(9)

            Next jC

            fut = fut & "e=" & Val(dbuttonExtent(iC))
            listmatrix.Items.Add(fut)
        Next iC

    End Sub

    Public Sub assignbuttoncolor(ByVal nfunction As Integer, ByVal nbutton As Integer)

    End Sub

#End Region

#Region "FIRST 17 CONDITIONS"
''' <summary>
''' Maps the clicked button to its condition and degree by comparing sender against each button
''' reference. It passes +1 for a left click and -1 for a right click.
''' </summary>
Public Sub DegreeButtonHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles butF8D0.Click, bf17d1.Click, _
        butF8D2.Click, butF8D3.Click, butF8D4.Click, butF8D5.Click, butF9D0.Click, butF9D1.Click, butF9D2.Click, _
        butF9D3.Click, butF9D4.Click, butF9D5.Click, bf17d0.Click, bf17d3.Click, bf17d4.Click, bf17d5.Click, bf17d2.Click, butF8D1.Click, _
        bf10d0.Click, bf10d1.Click, bf10d2.Click, bf10d3.Click, bf10d4.Click, bf10d5.Click, _
        bf11d0.Click, bf11d1.Click, bf11d2.Click, bf11d3.Click, bf11d4.Click, bf11d5.Click, _
        bf12d0.Click, bf12d1.Click, bf12d2.Click, bf12d3.Click, bf12d4.Click, bf12d5.Click, _
        bf13d0.Click, bf13d1.Click, bf13d2.Click, bf13d3.Click, bf13d4.Click, bf13d5.Click, _
        bf14d0.Click, bf14d1.Click, bf14d2.Click, bf14d3.Click, bf14d4.Click, bf14d5.Click, _
        bf15d0.Click, bf15d1.Click, bf15d2.Click, bf15d3.Click, bf15d4.Click, bf15d5.Click, _
        bf16d0.Click, bf16d1.Click, bf16d2.Click, bf16d3.Click, bf16d4.Click, bf16d5.Click

        Beep()

        Dim ibutton As Integer

        ' Any other mouse button leaves ibutton at 0, so the call passes a step of 0.
        If e.Button = Windows.Forms.MouseButtons.Left Then ibutton = 1
        If e.Button = Windows.Forms.MouseButtons.Right Then ibutton = -1

        If sender Is butF8D0 Then Call ShowButtonDegree(8, 0, ibutton)
        If sender Is butF8D1 Then Call ShowButtonDegree(8, 1, ibutton)
        If sender Is butF8D2 Then Call ShowButtonDegree(8, 2, ibutton)
        If sender Is butF8D3 Then Call ShowButtonDegree(8, 3, ibutton)
        If sender Is butF8D4 Then Call ShowButtonDegree(8, 4, ibutton)
        If sender Is butF8D5 Then Call ShowButtonDegree(8, 5, ibutton)

        If sender Is butF9D0 Then Call ShowButtonDegree(9, 0, ibutton)
        If sender Is butF9D1 Then Call ShowButtonDegree(9, 1, ibutton)
        If sender Is butF9D2 Then Call ShowButtonDegree(9, 2, ibutton)
        If sender Is butF9D3 Then Call ShowButtonDegree(9, 3, ibutton)
        If sender Is butF9D4 Then Call ShowButtonDegree(9, 4, ibutton)
        If sender Is butF9D5 Then Call ShowButtonDegree(9, 5, ibutton)

        If sender Is bf10d0 Then Call ShowButtonDegree(10, 0, ibutton)
        If sender Is bf10d1 Then Call ShowButtonDegree(10, 1, ibutton)
        If sender Is bf10d2 Then Call ShowButtonDegree(10, 2, ibutton)
        If sender Is bf10d3 Then Call ShowButtonDegree(10, 3, ibutton)
        If sender Is bf10d4 Then Call ShowButtonDegree(10, 4, ibutton)
        If sender Is bf10d5 Then Call ShowButtonDegree(10, 5, ibutton)

        If sender Is bf11d0 Then Call ShowButtonDegree(11, 0, ibutton)
        If sender Is bf11d1 Then Call ShowButtonDegree(11, 1, ibutton)
        If sender Is bf11d2 Then Call ShowButtonDegree(11, 2, ibutton)
        If sender Is bf11d3 Then Call ShowButtonDegree(11, 3, ibutton)
        If sender Is bf11d4 Then Call ShowButtonDegree(11, 4, ibutton)
        If sender Is bf11d5 Then Call ShowButtonDegree(11, 5, ibutton)

        If sender Is bf12d0 Then Call ShowButtonDegree(12, 0, ibutton)
        If sender Is bf12d1 Then Call ShowButtonDegree(12, 1, ibutton)
        If sender Is bf12d2 Then Call ShowButtonDegree(12, 2, ibutton)
        If sender Is bf12d3 Then Call ShowButtonDegree(12, 3, ibutton)
        If sender Is bf12d4 Then Call ShowButtonDegree(12, 4, ibutton)
        If sender Is bf12d5 Then Call ShowButtonDegree(12, 5, ibutton)

        If sender Is bf13d0 Then Call ShowButtonDegree(13, 0, ibutton)
        If sender Is bf13d1 Then Call ShowButtonDegree(13, 1, ibutton)
        If sender Is bf13d2 Then Call ShowButtonDegree(13, 2, ibutton)
        If sender Is bf13d3 Then Call ShowButtonDegree(13, 3, ibutton)
        If sender Is bf13d4 Then Call ShowButtonDegree(13, 4, ibutton)
        If sender Is bf13d5 Then Call ShowButtonDegree(13, 5, ibutton)

        If sender Is bf14d0 Then Call ShowButtonDegree(14, 0, ibutton)
        If sender Is bf14d1 Then Call ShowButtonDegree(14, 1, ibutton)
        If sender Is bf14d2 Then Call ShowButtonDegree(14, 2, ibutton)
        If sender Is bf14d3 Then Call ShowButtonDegree(14, 3, ibutton)
        If sender Is bf14d4 Then Call ShowButtonDegree(14, 4, ibutton)
        If sender Is bf14d5 Then Call ShowButtonDegree(14, 5, ibutton)

        If sender Is bf15d0 Then Call ShowButtonDegree(15, 0, ibutton)
        If sender Is bf15d1 Then Call ShowButtonDegree(15, 1, ibutton)
        If sender Is bf15d2 Then Call ShowButtonDegree(15, 2, ibutton)
        If sender Is bf15d3 Then Call ShowButtonDegree(15, 3, ibutton)
        If sender Is bf15d4 Then Call ShowButtonDegree(15, 4, ibutton)
        If sender Is bf15d5 Then Call ShowButtonDegree(15, 5, ibutton)

    End Sub
#End Region


End Class
