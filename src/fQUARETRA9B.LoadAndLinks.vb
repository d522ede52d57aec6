' Handles the survey form's configuration file, the per-link reset, stepping between the numbered
' links of one road, and the distance between two GPS positions. The load handler reads the
' configuration and starts Timer2; its first tick sets klaargeload, which clean needs before it
' does anything, and runs clean(0). clean(0) clears the survey state, zeroes the dbutton matrix
' and shows it through writematrix, then re-reads the configuration. The Next and Previous link
' buttons search fMainGUI's link table for a neighbouring link number and make it the selection.
' They then call clean(0) and load that link's data.
Imports System.Math
Imports System.IO
Imports System.Drawing.Graphics
Imports LansaZo.fMain
Imports System.Data.OleDb
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the configuration as key=value lines. A line may fill more than one field if it
    ''' contains more than one key, and the last line holding a key decides its value. The saved
    ''' link name goes only into SelectedLink, not into tLink.
    ''' </summary>
    Private Sub readconfig()
        Using configreader As StreamReader = New StreamReader(configfile)
            Dim line As String = configreader.ReadLine
            Do While line IsNot Nothing
                If line.IndexOf("Evaluator=") > -1 Then
                    ' IndexOf is zero-based and Mid is one-based, so start position IndexOf("=")+2
                    ' is the first character after the first "=". For "Evaluator=Smith", "=" is at
                    ' index 9 and Mid starts at position 11, giving "Smith". The oversized length
                    ' is clipped by Mid.
                    tAssessor.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Road Width=") > -1 Then
                    tRoadWidth.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Road Type=") > -1 Then
                    troadtype.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Shoulder Width=") > -1 Then
                    tshoulderwidth.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("DM=") > -1 Then
                    SelectedDM = Mid(line, line.IndexOf("=") + 2, line.Length - 1)

                End If
                ' A "LMs=" line does not match this test, because the character after "LM" there
                ' is "s", not "=".
                If line.IndexOf("LM=") > -1 Then
                    SelectedLM = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("LMs=") > -1 Then
                    SelectedLMs = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("LINK=") > -1 Then
                    SelectedLink = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                line = configreader.ReadLine
            Loop
        End Using
        ' A main-form LM beginning with ALL means no LM restriction, as the map reads it: the form
        ' keeps its district, LM and LMs, so a link picked on the map keeps its district and LM.
        ' Otherwise, when the municipality saved in the config differs from the one picked on the
        ' main form, the saved LMs and assessor are dropped. The district is derived from the
        ' municipality name, and a name not listed below leaves tDistrict as it was.
        If Mid(UCase(fMain.LabelLM.Text), 1, 3) = "ALL" Then
        ElseIf SelectedLM <> fMain.LabelLM.Text Then
            tLM.Text = fMain.LabelLM.Text
            tLMs.Text = "None"
            tAssessor.Text = "None"
            If tLM.Text = "MAKHADO" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "MUTALE" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "MUSINA" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "THULAMELA" Then tDistrict.Text = "VHEMBE"

            If tLM.Text = "BLOUBERG" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "AGANANG" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "MOLEMOLE" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "POLOKWANE" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "LEPELLENKUMPI" Then tDistrict.Text = "CAPRICORN"

            If tLM.Text = "MOGALAKWENA" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "LEPHALALE" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "MODIMOLLE" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "THABAZIMBI" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "BELABELA" Then tDistrict.Text = "WATERBERG"

            If tLM.Text = "MARULENG" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERTZANEEN" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERGIYANI" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERLETABA" Then tDistrict.Text = "MOPANI"

            If tLM.Text = "FETAKGOMO" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "GREATERTUBATSE" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "MAKHUDUTHAMAGA" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "ELIASMOTSOALEDI" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "GREATERMARBLEHALL" Then tDistrict.Text = "SEHUKHUNE"

        Else
            ' The saved municipality matches the main form's, so the saved LM, LMs and district
            ' are put back. tAssessor keeps the evaluator value read above.
            tLM.Text = SelectedLM
            tLMs.Text = SelectedLMs
            tDistrict.Text = SelectedDM
        End If

    End Sub
    ''' <summary>
    ''' Overwrites the configuration file with eight key=value lines, in the same format readconfig
    ''' parses. Each text box value written here is read back unchanged into the matching field.
    ''' </summary>
    Private Sub rewriteconfig()
        Using configwriter As New StreamWriter(configfile)
            configwriter.WriteLine("Evaluator=" & tAssessor.Text)
            configwriter.WriteLine("Road Width=" & tRoadWidth.Text)
            configwriter.WriteLine("Road Type=" & troadtype.Text)
            configwriter.WriteLine("Shoulder Width=" & tshoulderwidth.Text)
            configwriter.WriteLine("DM=" & tDistrict.Text)
            configwriter.WriteLine("LM=" & tLM.Text)
            configwriter.WriteLine("LMs=" & tLMs.Text)
            configwriter.WriteLine("LINK=" & tLink.Text)
        End Using
    End Sub
    ''' <summary>
    ''' Resets the form for a new link when option1 is 0; any other value does nothing. It returns
    ''' at once until Timer2 has set klaargeload, so calls made while the form is still loading are
    ''' ignored.
    ''' </summary>
    Private Sub clean(ByVal option1 As Integer)
        '0 is New Link
        If klaargeload = False Then
            Exit Sub
        End If
        If option1 = 0 Then 'each link
            lgpsfix.BackColor = Color.Red
            lgpsfix.Text = "No Fix"
            ltotalafstand.Text = "Survey not Started"
            tLink.Text = "Not Selected"
            roadlisterrors.Items.Clear()
            bfirstcoordinate = True
            totaldistance = 0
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
            ' Unlike the other lists, the aggregate-loss combo defaults to its second item, so it
            ' needs at least two items.
            cagloss.Text = cagloss.Items(1)
            cblockstab.Text = cblockstab.Items(0)
            clongslip.Text = clongslip.Items(0)
            cpatch.Text = cpatch.Items(0)
            ctrafcls.Text = ctrafcls.Items(0)
            cSurfType.Text = cSurfType.Items(0)
            cterrain.Text = cterrain.Items(0)
            croadcls.Text = croadcls.Items(0)
            cpavestruct.Text = cpavestruct.Items(0)
            cpavestructage.Text = cpavestructage.Items(0)
            cpavesurfage.Text = cpavesurfage.Items(0)
            cSurfType.Text = cSurfType.Items(0)
            cclimate.Text = cclimate.Items(0)
            cf1.Text = cf1.Items(0)
            cff2.Text = cff2.Items(0)
            croadcat.Text = croadcat.Items(0)

            ' Zeroes all 123 rows of the dbutton matrix (six values each) and their extents, then
            ' redraws listmatrix from the cleared matrix.
            For c1 = 0 To 122 ' clear evaluate buttons
                dbuttonExtent(c1) = 0
                For c2 = 0 To 5
                    dbutton(c1, c2) = 0
                Next c2
            Next c1
            writematrix()
            ' Only rows 3 to 17, 31 and 71 have their degree buttons (1 to 5) and extent reset on
            ' screen. Other rows are cleared in the matrix but not redrawn here.
            For c1 = 3 To 17 ' clear evaluate buttons - skip general fases and remove a distances
                For c2 = 1 To 5
                    ShowButtonDegree(c1, c2, 0)
                    ShowButtonExtent(c1, 0)
                Next c2
            Next c1
            For c2 = 1 To 5 ' remove old pattern button properties
                ShowButtonDegree(31, c2, 0)  'pattern
                ShowButtonExtent(31, 0)
            Next c2
            For c2 = 1 To 5 ' remove old pattern Throughfare properties
                ShowButtonDegree(71, c2, 0)  'pattern
                ShowButtonExtent(71, 0)
            Next c2
            StartValues()
            ' These dark-blue texts are placeholders that show each field is still empty.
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
            cSurfType.Text = cSurfType.Items(0)
            cclimate.Text = cclimate.Items(0)
            cf1.Text = cf1.Items(0)
            cff2.Text = cff2.Items(0)
            ' Clears every "gekies" flag, marking each evaluation group and header field as not
            ' yet chosen for the new link.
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
            ' Re-reading the configuration after the clears above puts the evaluator, road width,
            ' road type and shoulder width back from the file. For example, the road type emptied
            ' earlier is restored if the file has a "Road Type=" line.
            readconfig() ''Om die evaluator te initialiseer
            TabControl1.SelectTab(0)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Great-circle (haversine) distance in metres between two positions given in decimal degrees.
    ''' The parameters are untyped, so numeric values are converted when used.
    ''' </summary>
    Private Function getdWGS84(ByVal lat, ByVal olat, ByVal lon, ByVal olon) As Double
        Const p = 3.1415926535897931
        Dim coordRad As Double = (p / 180) 'degrees to radians factor
        ' A latitude outside -90..90 or a longitude outside 0..360 is replaced by 0 before
        ' conversion, so a negative longitude is treated as 0.
        If lat < -90 Or lat > 90 Then lat = 0
        If olat < -90 Or olat > 90 Then olat = 0
        If lon < 0 Or lon > 360 Then lon = 0
        If olon < 0 Or olon > 360 Then olon = 0

        'Convert decimal degrees (DD) to radians
        Dim latRad As Double = lat * coordRad
        Dim olatRad As Double = olat * coordRad
        Dim lonRad As Double = lon * coordRad
        Dim olonRad As Double = olon * coordRad

        'Calculate the distance in radians
        Dim deltolatRad As Double = (latRad - olatRad) / 2
        Dim deltolonRad As Double = (lonRad - olonRad) / 2
        Dim a As Double = Sin(deltolatRad) ^ 2
        Dim b As Double = Sin(deltolonRad) ^ 2
        Dim sq As Double = (a + Cos(latRad) * Cos(olatRad) * b) ^ 0.5
        ' 2*Atan(sq/sqrt(1-sq²)) equals 2*Asin(sq), the central angle in radians, despite the
        ' variable's name.
        Dim dresultMeter = 2 * Atan(sq / ((1 - sq ^ 2) ^ 0.5))
        ' The angle is multiplied by a 6356.752 km radius and converted to metres. For example,
        ' two points 0.001° apart in latitude give 1.745e-5 rad × 6,356,752 m ≈ 110.9 m.
        Dim dresultMeterWGS84 = dresultMeter * 6356.752 * 1000
        Return dresultMeterWGS84
    End Function
    ''' <summary>
    ''' One-shot timer started at the end of Form1_Load. It disables itself, marks loading finished
    ''' so clean can run, then does the first per-link reset.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        klaargeload = True
        tLink.Text = "Not Selected"
        clean(0)
        ' Selects the tenth entry, so cmbRA must hold at least ten items.
        cmbRA.Text = cmbRA.Items(9)
    End Sub
    ''' <summary>
    ''' Messages for box 0 are added to the error list on the tab page, which clean(0) empties. Any
    ''' other box number discards the message.
    ''' </summary>
    Public Sub write_error(ByVal hello As String, ByVal errorbox As Integer)
        Select Case errorbox
            Case 0 ' Error listbox on tab page
                roadlisterrors.Items.Add(hello)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Moves to the next existing link of the same road. Link names are prefix, underscore, number,
    ''' and the search finds the smallest number above the current one.
    ''' </summary>
    Private Sub ButNextLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButNextLink.Click
        Dim ft As Integer
        Dim fi As Long
        Dim fprevlink, fmid, fstringlensum As String
        Dim f0 As Long = fMainGUI.nSelectedLink
        Dim f1 As Long
        Dim f2, ffound1 As String
        Dim fprevfound, fcur As Integer
        Dim fbfound As Boolean = False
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

        ' f2 is filled but not read afterwards. f1 is reused below, first as a gps_Link index and
        ' then as a row of fMainGUI.Links.
        f1 = fMainGUI.Links(f0, 0)
        f2 = fMainGUI.gps_Link(f1)
        ListLinks.Items.Clear()
        ListBox3.Items.Clear()
        ' InStr is one-based, so ft of 2 or less means there is no underscore or the prefix is a
        ' single character.
        ft = InStr(tLink.Text, "_")
        If ft <= 2 Then
            Beep()
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & ft)
            Exit Sub
        End If

        ' For "D1234_005", the prefix is "D1234" and the current number is 5.
        fprevlink = Mid(tLink.Text, 1, ft - 1)

        ffound1 = Mid(tLink.Text, ft + 1)
        fprevfound = Val(ffound1)
        ' Collects every link with the same prefix as "row name". The leading row number is read
        ' back later to select that link.
        For fi = 1 To fMainGUI.nLinks
            f1 = fMainGUI.Links(fi, 0)
            ft = InStr(fMainGUI.gps_Link(f1), "_")
            If ft > 1 Then
                fmid = Mid(fMainGUI.gps_Link(f1), 1, ft - 1)
                If fprevlink = fmid Then
                    ListLinks.Items.Add(fi & " " & fMainGUI.gps_Link(f1))
                End If
            End If

        Next
        fstringlensum = tLink.Text
        ' Tries each number from current+1 up to 999, formatted to three digits, and stops at the
        ' first that exists. From 005 with only 008 present, 006 and 007 fail and 008 is chosen.
        ' ListBox3 logs each comparison.
        For fi = fprevfound + 1 To 999

            fstringlensum = fprevlink & "_" & Format(fi, "000")
            For fcur = 0 To ListLinks.Items.Count - 1
                ft = InStr(ListLinks.Items(fcur), " ")
                fmid = Mid(ListLinks.Items(fcur), ft + 1)
                f1 = Val(Mid(ListLinks.Items(fcur), 1, ft - 1))
                ListBox3.Items.Add("----" & fmid & " " & f1)
                If fmid = fstringlensum Then
                    fbfound = True
                    Exit For
                End If
            Next
            If fbfound Then
                Exit For
            End If
        Next

        If fbfound Then

            ' clean(0) sets tLink to "Not Selected", so the new name must be assigned after it,
            ' not before.
            clean(0)
            tLink.Text = fstringlensum
            tStartkm.Text = "0.000"
            If f1 > 0 Then
                ' f1 now holds the matched row. Its column 2 value is divided by 1000 and shown to
                ' three decimals, so 1523 becomes "1.523".
                tEndkm.Text = Format(fMainGUI.Links(f1, 2) / 1000, "#0.000")
            End If
            ' Updating the shared selection means the next click searches from this link, and the
            ' main GUI shows the same name.
            fMainGUI.nSelectedLink = f1
            fMainGUI.LSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If
        ' Both run after the new link is selected, so they work on the link just chosen.
        GetExistingData()
        GetPreviousEndDistance()
    End Sub

    ''' <summary>
    ''' Mirror of ButNextLink_Click. It finds the largest existing link number below the current
    ''' one, searching down to 1.
    ''' </summary>
    Private Sub ButPrevLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPrevLink.Click
        Dim ft As Integer
        Dim fi As Long
        Dim fprevlink, fmid, fstringlensum As String
        Dim f0 As Long = fMainGUI.nSelectedLink
        Dim f1 As Long
        Dim f2, ffound1 As String
        Dim fprevfound, fcur As Integer
        Dim fbfound As Boolean = False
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
        f1 = fMainGUI.Links(f0, 0)
        f2 = fMainGUI.gps_Link(f1)
        ListLinks.Items.Clear()
        ListBox3.Items.Clear()
        ft = InStr(tLink.Text, "_")
        If ft <= 2 Then
            Beep()
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & ft)
            Exit Sub
        End If
        fprevlink = Mid(tLink.Text, 1, ft - 1)
        ffound1 = Mid(tLink.Text, ft + 1)
        fprevfound = Val(ffound1)
        For fi = 1 To fMainGUI.nLinks
            f1 = fMainGUI.Links(fi, 0)
            ft = InStr(fMainGUI.gps_Link(f1), "_")
            If ft > 1 Then
                fmid = Mid(fMainGUI.gps_Link(f1), 1, ft - 1)
                If fprevlink = fmid Then
                    ListLinks.Items.Add(fi & " " & fMainGUI.gps_Link(f1))
                End If
            End If

        Next
        fstringlensum = tLink.Text
        ' The search stops at 1, so a link numbered 000 is never reached from here.
        For fi = fprevfound - 1 To 1 Step -1

            fstringlensum = fprevlink & "_" & Format(fi, "000")
            For fcur = 0 To ListLinks.Items.Count - 1
                ft = InStr(ListLinks.Items(fcur), " ")
                fmid = Mid(ListLinks.Items(fcur), ft + 1)
                f1 = Val(Mid(ListLinks.Items(fcur), 1, ft - 1))
                ListBox3.Items.Add("----" & fmid & " " & f1)
                If fmid = fstringlensum Then
                    fbfound = True
                    Exit For
                End If
            Next
            If fbfound Then
                Exit For
            End If
        Next

        If fbfound Then

            clean(0)
            tLink.Text = fstringlensum
            tStartkm.Text = "0.000"
            If f1 > 0 Then
                tEndkm.Text = Format(fMainGUI.Links(f1, 2) / 1000, "#0.000")
            End If
            fMainGUI.nSelectedLink = f1
            fMainGUI.LSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If
        GetExistingData()
        GetPreviousEndDistance()
    End Sub

    ''' <summary>
    ''' Flags the form as loaded on the main form and sets up the layout. It fills fields from the
    ''' configuration and defers the first reset to Timer2.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fMain.fQUARETRA9B_Loaded = True

        ' Timer1 is turned off only when GPS is not in use and debug mode is off.
        If fMain.bUseGPS = True Then
        Else

            If fMain.bbDebug = True Then
            Else
                Timer1.Enabled = False
            End If
        End If

        web1.Width = Me.Width - 16
        web1.Height = 640
        web1.Left = 0
        web1.Top = 0
        ' Places the help button one and a half of its own widths in from the right edge of web1.
        pichelpbut.Left = web1.Width - pichelpbut.Width * 1.5
        pichelpbut.Top = 12

        web1.Width = Me.Width - 16
        web1.Height = 580
        web1.Left = 0
        web1.Top = 0
        pichelpbut.Left = web1.Width - pichelpbut.Width * 1.5
        pichelpbut.Top = 12

        tStatus.Text = "Reading Configuration"
        readconfig()

        Label60.BackColor = Color.Transparent
        ' Builds today's date as year-month-day with zero-padded month and day.
        lDate.Text = CStr(DateTime.Now.Year) & "-" & Format(DateTime.Now.Month, "00") & "-" & Format(DateTime.Now.Day, "00")

        cInventory.Items.Clear()
        ccRoadList.Items.Clear()
        lloginv.Items.Clear()
        tStatus.Text = "Populate Inventory Items"
        For i = 0 To fMain.cInventory.Items.Count - 1
            cInventory.Items.Add(fMain.cInventory.Items(i))
        Next
        ' Requires the main form's inventory list to contain at least one item.
        cInventory.Text = cInventory.Items(0)
        bUseGPS = fMain.bUseGPS
        If (bUseCamera) Then
            ButPhoto.Visible = True
        Else
            ButPhoto.Visible = False
        End If

        ' Starting Timer2 here runs clean(0) only after Load has finished.
        Timer2.Enabled = True
        rVCI = 0
        Calculate_VCI()
    End Sub

    ''' <summary>
    ''' Shows each of the 123 dbutton rows as "F n", then its six values and its extent as "e=",
    ''' separated by tabs.
    ''' </summary>
    Sub writematrix()
        Dim f1 As String
        listmatrix.Items.Clear()
        For f2 = 0 To 122
            f1 = "F " & f2 & Chr(9)
            For f3 = 0 To 5
                f1 = f1 & Val(dbutton(f2, f3)) & Chr(9)
            Next
            f1 = f1 & "e=" & Val(dbuttonExtent(f2))
            listmatrix.Items.Add(f1)
        Next
    End Sub
    ''' <summary>
    ''' Both parameters are ignored. The same bitmap from dynamicloc is always loaded into butsfd1,
    ''' and Image.FromFile throws if that file is missing.
    ''' </summary>
    Sub assignbuttoncolor(ByVal nfunction As Integer, ByVal nbutton As Integer)
        butsfd1.Image = Image.FromFile(dynamicloc & "degree_1_geeloranje.bmp")
    End Sub

End Class
