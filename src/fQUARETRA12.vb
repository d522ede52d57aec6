' Runs a field survey screen that follows a GPS position copied from fMain on a timer, adds up
' travelled distance from a start kilometre, and writes a "Survey Started" line to an inventory
' text file. Condition ratings are picked from coloured button groups; each pick is stored as a
' one-character string and rescored into a VGI value with a colour band. Form settings are kept in
' a key=value config file that readconfig parses and rewriteconfig writes. Load must run before
' clean does anything, because clean checks klaargeload, which Load sets. The timer, rating
' handlers and clean share the survey fields and module-level values such as lat, lon, afstand,
' nlarge and rVGI.
Imports System.IO
Imports System.Data.OleDb

Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resources folder under the startup path, with a separator on both sides so file names can be
    ''' appended directly.
    ''' </summary>
    Public Shared dynamicloc As String = Application.StartupPath + (IO.Path.DirectorySeparatorChar & "resources" & IO.Path.DirectorySeparatorChar)
    Public Shared configfile As String = dynamicloc + "configtmh12.cfg"

    Dim bUseGPS As Boolean = False
    ''' <summary>
    ''' Copied from fMain once, when the form instance is built, so a later change in fMain does not
    ''' reach an open form.
    ''' </summary>
    Dim bUseCamera As Boolean = fMain.bUseCamera
    ''' <summary>
    ''' Defaults that readconfig restores before parsing, so a key missing from the config file
    ''' leaves "None".
    ''' </summary>
    Dim SelectedLM As String = "None"
    Dim SelectedLMs As String = "None"
    Dim SelectedDM As String = "None"
    Dim SelectedLink As String = "None"
    Dim serialreg As Boolean = False
    Public bCancel As Boolean = False
    Dim prevselectedindex As Long = -1
    ''' <summary>
    ''' Gates all distance work in Timer1_Tick; clean and the jump-abort path set it back to False.
    ''' </summary>
    Dim bsurveystarted As Boolean = False
    ''' <summary>
    ''' True until the first tick after the survey starts; that tick writes the start record instead
    ''' of measuring distance.
    ''' </summary>
    Dim bfirstcoordinate As Boolean = True
    ''' <summary>
    ''' Distance added up from accepted GPS steps; divided by 1000 and added to the start km for
    ''' display.
    ''' </summary>
    Dim totaldistance As Double = 0.0
    ''' <summary>
    ''' Index of the next 100-unit mark at which a beep sounds.
    ''' </summary>
    Dim nStation As Long = 0
    ''' <summary>
    ''' Index of the next 10-unit mark at which LogDistance runs and, with the camera on, a photo is
    ''' taken.
    ''' </summary>
    Dim nStation10 As Long = 0
    Dim regtekm As String = ""
    Dim fInventory As String = Application.StartupPath + "\Inventory.txt"
    ''' <summary>
    ''' Opened when the form is constructed, so a missing Inventory.txt makes construction throw.
    ''' </summary>
    Dim oInventoryReader As StreamReader = New StreamReader(fInventory)
    Dim fRoadList As String = Application.StartupPath + "\ROADLIST_#Aganang.txt"

    ''' <summary>
    ''' Rating selections are held as single-digit strings; "/" means nothing chosen and leaves
    ''' every button in its group grey.
    ''' </summary>
    Public GeneralPerformance1 As String = "/"
    Public GravQuantity As String = "/"
    Public GravQuality As String = "/"
    Public RoadProfile As String = "/"
    Public RidingQuality As String = "/"
    Public Drainage As String = "/"
    Public Influencefactors As String = "/"
    Public Moisture As String = "/"
    ''' <summary>
    ''' Six-character flag strings, one character per option button index 0–5.
    ''' </summary>
    Public sRidingQualityIF As String = "000000"
    Public sMaintenanceAction As String = "000000"
    Public sIsolatedProblems As String = "000000"
    Dim ietsfalse As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on every timer tick. It mirrors fMain's time, position, elevation and fix labels into
    ''' this form and into the shared values, then, while a survey runs, either starts the inventory
    ''' record or adds the step since the previous accepted point.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ltyd.Text = fMain.ltyd.Text
        gtime = Val(ltyd.Text)
        llat.Text = fMain.llat.Text
        lat = Val(llat.Text)
        llon.Text = fMain.llon.Text
        lon = Val(llon.Text)
        lelev.Text = fMain.lelev.Text
        elev = Val(lelev.Text)
        lgpsfix.BackColor = fMain.lgpsfix.BackColor
        lgpsfix.Text = fMain.lgpsfix.Text

        If bsurveystarted Then
            ' nlarge counts consecutive ticks whose step was over 50; once it passes 200, the
            ' survey stops and every distance counter is reset.
            If nlarge > 200 Then
                bsurveystarted = False
                MsgBox("The GPS distance jumped more that 50m and could not recover within 30 seconds", vbCritical)
                afstand = 0.0
                totaldistance = 0.0
                clean()
                bfirstcoordinate = True
                Exit Sub
            End If
        End If


        If bsurveystarted Then
            ' Example: totaldistance 2350 with start km 1.5 shows 3.850.
            ltotalafstand.Text = Format((totaldistance / 1000.0 + Val(tstartkm.Text)), "#0.000")
            If bfirstcoordinate Then
                Dim filename As String = tLink.Text
                ' Underscores in the link name become '#'. The inventory file is named, for
                ' example, R1#A#QUARETRA12#_INVENTORY.txt and is opened for append, so restarts add to
                ' the same file.
                filename = Replace(filename, "_", "#")
                ' The trimmed link name plus a fixed suffix, placed in fMain's data directory.
                Dim filename2 As String = Trim(filename) + "#QUARETRA12#_INVENTORY.txt"
                filename2 = fMain.tDataDirectoryData.Text + "\" + filename2
                ' Append mode, so the start line is added to an existing file or creates a new
                ' one.
                Using sw As StreamWriter = New StreamWriter(filename2, True)
                    sw.WriteLine("Survey Started," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text)
                    lloginv.Items.Add("Survey Started," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text + "---->" + filename2)
                End Using
                Beep()
                If bUseCamera = True Then TakePhoto()
                bfirstcoordinate = False
            Else
                If fMain.bbDebug Then
                    ' Debug mode adds a fixed 1.1 per tick instead of a GPS step, so distance
                    ' logic can run without a receiver.
                    afstand = 1.1
                Else
                    afstand = fMain.getdWGS84(lat, oldlat, lon, oldlon)
                    ' A jump over 50 is not counted. Exiting before oldlat/oldlon are updated
                    ' makes the next tick measure from the last accepted point, so a bad fix is
                    ' not chained onto.
                    If afstand > 50.0 Then
                        nlarge += 1
                        Exit Sub
                    End If
                End If
                ' Any accepted step ends a run of rejected jumps.
                nlarge = 0
                totaldistance += afstand
                ltotalafstand.Text = Format((totaldistance / 1000.0 + Val(tstartkm.Text)), "#0.000")
                ' nStation starts at 0, so the first measured tick beeps and moves the mark to
                ' 100. Only one mark is passed per tick, so a long step catches up over the
                ' following ticks.
                If totaldistance >= 100 * nStation Then
                    Beep()
                    nStation += 1
                End If
                ' Example: at totaldistance 25 with nStation10 at 1, one log runs and the mark
                ' becomes 2 (20). The next tick logs again, because 25 ≥ 20 still holds.
                If totaldistance >= 10 * nStation10 Then
                    LogDistance()

                    If bUseCamera = True Then TakePhoto()
                    nStation10 += 1
                End If
            End If

            ' The current fix becomes the reference for the next step. This is reached only for
            ' the start record or an accepted step.
            oldlat = lat
            oldlon = lon
            oldelev = elev
            oldgtime = gtime
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from the config file. Each line is checked against every key on its own, so
    ''' key order does not matter; a missing file makes the StreamReader throw.
    ''' </summary>
    Private Sub readconfig()
        SelectedLM = "None"
        SelectedLMs = "None"
        SelectedDM = "None"
        SelectedLink = "None"
        Using sr As StreamReader = New StreamReader(configfile)
            Dim ch1 As String = sr.ReadLine()

            While (Not ch1 Is Nothing)
                If ch1.IndexOf("Evaluator=") > -1 Then
                    ' IndexOf is zero-based and Mid is one-based, so +2 starts just after "=".
                    ' Example: "LM=X" has "=" at 2, and Mid from 4 gives "X".
                    evaluator = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)
                    tevaluator.Text = evaluator
                End If
                If ch1.IndexOf("Road Width=") > -1 Then tRoadWidth.Text = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)
                If ch1.IndexOf("Road Type=") > -1 Then ctype1.Text = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)
                ' "LMs=" does not contain "LM=", because the "s" comes before "=", so the two keys
                ' do not collide.
                If ch1.IndexOf("LM=") > -1 Then SelectedLM = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)
                If ch1.IndexOf("LMs=") > -1 Then SelectedLMs = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)
                If ch1.IndexOf("DM=") > -1 Then SelectedDM = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)
                If ch1.IndexOf("LINK=") > -1 Then SelectedLink = Mid(ch1, ch1.IndexOf("=") + 2, ch1.Length - 1)

                ch1 = sr.ReadLine()
            End While
        End Using
        ' An fMain LM beginning with ALL means no LM restriction, as the map reads it: the form
        ' keeps its district, LM and LMs, so a link picked on the map keeps its district and LM.
        ' Otherwise the saved values are used only when the saved LM equals the LM chosen in fMain;
        ' when it differs, LMs and the evaluator reset to "None" and the district comes from the
        ' table below.
        If Mid(UCase(fMain.LabelLM.Text), 1, 3) = "ALL" Then
        ElseIf SelectedLM <> fMain.LabelLM.Text Then
            ' The district table below covers only the listed LM names; any other LM leaves
            ' tDistrict unchanged.
            tLM.Text = fMain.LabelLM.Text
            tLMs.Text = "None"
            tevaluator.Text = "None"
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
            ' Saved values are restored only here; the evaluator shown comes from the shared
            ' evaluator value parsed above.
            tLM.Text = SelectedLM
            tLMs.Text = SelectedLMs
            tDistrict.Text = SelectedDM
            tevaluator.Text = evaluator
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the config file with the keys readconfig parses. The evaluator is written from
    ''' the shared value, not from tevaluator. Shoulder Width is always written empty and readconfig
    ''' does not read it.
    ''' </summary>
    Private Sub rewriteconfig()
        Using sw As StreamWriter = New StreamWriter(configfile)
            sw.WriteLine("Evaluator=" + evaluator)
            sw.WriteLine("Road Width=" + tRoadWidth.Text)
            sw.WriteLine("Road Type=" + ctype1.Text)
            sw.WriteLine("Shoulder Width=")
            sw.WriteLine("DM=" + tDistrict.Text)
            sw.WriteLine("LM=" + tLM.Text)
            sw.WriteLine("LMs=" + tLMs.Text)
            sw.WriteLine("LINK=" + tLink.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Only errorbox 0 has a target; any other value adds nothing.
    ''' </summary>
    Public Sub write_error(ByVal hello As String, ByVal errorbox As Integer)
        Select Case errorbox
            Case 0
                roadlisterrors.Items.Add(hello)
        End Select
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bUseGPS = fMain.bUseGPS
        ' Without GPS, the timer is stopped unless fMain is in debug mode, where the fixed debug
        ' step feeds the distance.
        If Not fMain.bUseGPS Then
            If Not fMain.bbDebug Then Timer1.Enabled = False
        End If

        web1.Width = Me.Width - 16
        web1.Height = 640
        web1.Left = 0
        web1.Top = 0

        ' Places the help button 1.5 button widths in from the browser's right edge; a 40-pixel
        ' button sits 60 pixels in.
        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12

        tStatus.Text = "Reading Configuration"
        ' Config is read before the lists are cleared and filled; nothing in the clearing depends
        ' on it.
        readconfig()
        ldate.Text = Date.Now.Year & "-" & Format(Date.Now.Month, "00") & "-" & Format(Date.Now.Day, "00")

        cInventory.Items.Clear()
        croadlist.Items.Clear()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        lloginv.Items.Clear()

        tStatus.Text = "Populate Inventory Items"
        For i = 0 To fMain.cInventory.Items.Count - 1
            cInventory.Items.Add(fMain.cInventory.Items(i))
        Next
        ' Picks the first copied item, so fMain's inventory list must not be empty or this index
        ' throws.
        cInventory.Text = cInventory.Items(0)

        ' From here on, clean is allowed to reset the form.
        klaargeload = True
        Timer2.Enabled = True
        rVGI = 0
        ' With every rating still "/", this gives 100 and a green band (see Calculate_VGI).
        Calculate_VGI()

        If bUseCamera Then
            ButPhoto.Visible = True
        Else
            ButPhoto.Visible = False
        End If

    End Sub

    Private Sub Form1_Capture()

    End Sub


    ''' <summary>
    ''' Maps the five scored ratings "0"–"4" to 1–5 and takes 5 points off 100 for each step above
    ''' 1. GeneralPerformance1 and Moisture are not part of the score.
    ''' </summary>
    Public Sub Calculate_VGI()
        Dim n1 As Integer

        If GravQuantity = "0" Then n1 = 1
        If GravQuantity = "1" Then n1 = 2
        If GravQuantity = "2" Then n1 = 3
        If GravQuantity = "3" Then n1 = 4
        If GravQuantity = "4" Then n1 = 5

        Dim n2 As Integer
        If GravQuality = "0" Then n2 = 1
        If GravQuality = "1" Then n2 = 2
        If GravQuality = "2" Then n2 = 3
        If GravQuality = "3" Then n2 = 4
        If GravQuality = "4" Then n2 = 5

        Dim n3 As Integer
        If RoadProfile = "0" Then n3 = 1
        If RoadProfile = "1" Then n3 = 2
        If RoadProfile = "2" Then n3 = 3
        If RoadProfile = "3" Then n3 = 4
        If RoadProfile = "4" Then n3 = 5

        Dim n4 As Integer
        If RidingQuality = "0" Then n4 = 1
        If RidingQuality = "1" Then n4 = 2
        If RidingQuality = "2" Then n4 = 3
        If RidingQuality = "3" Then n4 = 4
        If RidingQuality = "4" Then n4 = 5

        Dim n5 As Integer
        If Drainage = "0" Then n5 = 1
        If Drainage = "1" Then n5 = 2
        If Drainage = "2" Then n5 = 3
        If Drainage = "3" Then n5 = 4
        If Drainage = "4" Then n5 = 5

        ' Example: quantity "2" and every other rating "0" gives 100 − 10 = 90. All "4" gives 100
        ' − 100 = 0. An unset "/" leaves n at 0, which adds 5 instead of subtracting.
        rVGI = 100 - (n1 - 1) * 5 - (n2 - 1) * 5 - (n3 - 1) * 5 - (n4 - 1) * 5 - (n5 - 1) * 5
        ' With every rating unset, the raw value is 125, and this cap brings it to 100.
        If rVGI > 100 Then rVGI = 100
        LVGI.Text = Format(rVGI, "#0.0")
        ' Bands: 85 and up green, 70–85 light blue, 50–70 yellow, 30–50 orange, below 30 red.
        If rVGI >= 85 Then wvgi.BackColor = Color.LightGreen
        If rVGI < 85 And rVGI >= 70 Then wvgi.BackColor = Color.LightBlue
        If rVGI < 70 And rVGI >= 50 Then wvgi.BackColor = Color.Yellow
        If rVGI < 50 And rVGI >= 30 Then wvgi.BackColor = Color.Orange
        If rVGI < 30 Then wvgi.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Returns the form to its not-started state: counters, text fields, every rating and every
    ''' flag group. It then reloads the config, so LM, district and evaluator come back from the
    ''' file.
    ''' </summary>
    Public Sub clean()
        If Not klaargeload Then Exit Sub
        lgpsfix.BackColor = Color.Red
        lgpsfix.Text = "No Fix"
        ltotalafstand.Text = "Survey Not Started"
        bfirstcoordinate = True

        roadlisterrors.Items.Clear()
        butClose.Enabled = True
        totaldistance = 0.0
        afstand = 0.0

        loginvitem.Enabled = False

        bsurveystarted = False
        buttonsurveystarted.Text = "Start Survey"
        buttonsurveystarted.BackColor = Color.LightGreen
        buttonsurveystarted.Enabled = True

        lloginv.Items.Clear()
        Influencefactors = "/"
        troadno.Text = ""
        tsection.Text = ""
        tendkm.Text = ""
        tposition.Text = "notused"
        tsegment.Text = ""
        tsegstartkm.Text = ""
        tsegendkm.Text = ""
        tRoadName.Text = ""
        tComments0.Text = ""

        tstartdesc.Text = ""
        tenddesc.Text = ""

        GeneralPerformance1 = "/"
        SetGeneralPerformance(GeneralPerformance1)

        RidingQuality = "/"
        SetRidingQuality(RidingQuality)

        GravQuantity = "/"
        SetGravelQuantity(GravQuantity)

        GravQuality = "/"
        SetGravelQuality(GravQuality)

        Influencefactors = "/"
        SetGravelQualityIF(Influencefactors)

        Moisture = "/"
        SetMoisture(Moisture)

        RoadProfile = "/"
        SetRoadProfile(RoadProfile)

        Drainage = "/"
        SetDrainage(Drainage)

        ' Each six-flag string is set to all "1" before indexes 0–5 are passed to its setter, so
        ' the buttons repaint from that state.
        sRidingQualityIF = "111111"
        For i = 0 To 5
            SetRidingQualityIF(Format(i, "0"))
        Next
        sMaintenanceAction = "111111"
        For i = 0 To 5
            SetMaintenanceAction(Format(i, "0"))
        Next
        sIsolatedProblems = "111111"
        For i = 0 To 5
            SetIsolatedProblems(Format(i, "0"))
        Next
        readconfig()
        TabControl1.SelectTab(0)
        ' Set after readconfig, which never writes tLink, so the link always reads "Not Selected"
        ' after a reset.
        tLink.Text = "Not Selected"

    End Sub

    Private Sub tcomments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tcomments.KeyPress
        checkvirenter(sender, e)
    End Sub

    ''' <summary>
    ''' Enter (character code 13) moves focus to Button2 instead of reaching the comments box.
    ''' </summary>
    Private Sub checkvirenter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim letter As Integer
        letter = Asc(e.KeyChar)
        If letter = 13 Then
            Button2.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Repaints every rating group from the stored strings, and passes each flag index 0–5 to its
    ''' setter twice.
    ''' </summary>
    Public Sub SetAllButtons()
        SetGeneralPerformance(GeneralPerformance1)
        SetGravelQuantity(GravQuantity)
        SetGravelQuality(GravQuality)
        SetGravelQualityIF(Influencefactors)
        SetMoisture(Moisture)
        SetRoadProfile(RoadProfile)
        SetDrainage(Drainage)
        SetRidingQuality(RidingQuality)

        For i = 0 To 5
            SetRidingQualityIF(Format(i, "0"))
            SetRidingQualityIF(Format(i, "0"))

        Next

        For i = 0 To 5
            SetMaintenanceAction(Format(i, "0"))
            SetMaintenanceAction(Format(i, "0"))

        Next

        For i = 0 To 5
            SetIsolatedProblems(Format(i, "0"))
            SetIsolatedProblems(Format(i, "0"))
        Next
    End Sub

    ''' <summary>
    ''' Greys all five buttons and then colours only the one matching "1"–"5"; any other value, such
    ''' as "/", leaves all grey. This scale starts at 1, while the other groups start at 0.
    ''' </summary>
    Public Sub SetGeneralPerformance(ByVal But1to5 As String)
        ButGP1.BackColor = ButGray.BackColor
        ButGP2.BackColor = ButGray.BackColor
        ButGP3.BackColor = ButGray.BackColor
        ButGP4.BackColor = ButGray.BackColor
        ButGP5.BackColor = ButGray.BackColor

        If But1to5 = "1" Then ButGP1.BackColor = ButGreen.BackColor
        If But1to5 = "2" Then ButGP2.BackColor = ButGreen.BackColor
        If But1to5 = "3" Then ButGP3.BackColor = ButGreen.BackColor
        If But1to5 = "4" Then ButGP4.BackColor = ButGreen.BackColor
        If But1to5 = "5" Then ButGP5.BackColor = ButGreen.BackColor
    End Sub

    ''' <summary>
    ''' Resets to "/" before matching the sender, so a click from an unmatched control clears the
    ''' selection. The score is then recomputed.
    ''' </summary>
    Private Sub ButtonsGeneralPerformance(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGP5.Click, ButGP4.Click, ButGP3.Click, ButGP2.Click, ButGP1.Click
        GeneralPerformance1 = "/"
        If sender Is ButGP1 Then GeneralPerformance1 = "1"
        If sender Is ButGP2 Then GeneralPerformance1 = "2"
        If sender Is ButGP3 Then GeneralPerformance1 = "3"
        If sender Is ButGP4 Then GeneralPerformance1 = "4"
        If sender Is ButGP5 Then GeneralPerformance1 = "5"
        SetGeneralPerformance(GeneralPerformance1)
        Calculate_VGI()
    End Sub

    ''' <summary>
    ''' Same grey-then-highlight pattern as the other setters, with values "0"–"4".
    ''' </summary>
    Public Sub SetGravelQuantity(ByVal But0to4 As String)
        ButGQn0.BackColor = ButGray.BackColor
        ButGQn1.BackColor = ButGray.BackColor
        ButGQn2.BackColor = ButGray.BackColor
        ButGQn3.BackColor = ButGray.BackColor
        ButGQn4.BackColor = ButGray.BackColor

        If But0to4 = "0" Then ButGQn0.BackColor = ButGreen.BackColor
        If But0to4 = "1" Then ButGQn1.BackColor = ButGreen.BackColor
        If But0to4 = "2" Then ButGQn2.BackColor = ButGreen.BackColor
        If But0to4 = "3" Then ButGQn3.BackColor = ButGreen.BackColor
        If But0to4 = "4" Then ButGQn4.BackColor = ButGreen.BackColor

    End Sub

    ''' <summary>
    ''' Stores the clicked button's digit and rescores; this rating is the n1 term of the VGI.
    ''' </summary>
    Private Sub ButtonsGravelQuantity(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGQn4.Click, ButGQn3.Click, ButGQn0.Click, ButGQn2.Click, ButGQn1.Click
        GravQuantity = "/"
        If sender Is ButGQn0 Then GravQuantity = "0"
        If sender Is ButGQn1 Then GravQuantity = "1"
        If sender Is ButGQn2 Then GravQuantity = "2"
        If sender Is ButGQn3 Then GravQuantity = "3"
        If sender Is ButGQn4 Then GravQuantity = "4"
        SetGravelQuantity(GravQuantity)
        Calculate_VGI()
    End Sub

    Public Sub SetGravelQuality(ByVal But0to4 As String)
        ButGQl0.BackColor = ButGray.BackColor
        ButGQl1.BackColor = ButGray.BackColor
        ButGQl2.BackColor = ButGray.BackColor
        ButGQl3.BackColor = ButGray.BackColor
        ButGQl4.BackColor = ButGray.BackColor

        If But0to4 = "0" Then ButGQl0.BackColor = ButGreen.BackColor
        If But0to4 = "1" Then ButGQl1.BackColor = ButGreen.BackColor
        If But0to4 = "2" Then ButGQl2.BackColor = ButGreen.BackColor
        If But0to4 = "3" Then ButGQl3.BackColor = ButGreen.BackColor
        If But0to4 = "4" Then ButGQl4.BackColor = ButGreen.BackColor
    End Sub

    ''' <summary>
    ''' The n2 term of the VGI; it works like the gravel quantity handler.
    ''' </summary>
    Private Sub ButtonsGravelQuality(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGQl4.Click, ButGQl3.Click, ButGQl0.Click, ButGQl2.Click, ButGQl1.Click
        GravQuality = "/"
        If sender Is ButGQl0 Then GravQuality = "0"
        If sender Is ButGQl1 Then GravQuality = "1"
        If sender Is ButGQl2 Then GravQuality = "2"
        If sender Is ButGQl3 Then GravQuality = "3"
        If sender Is ButGQl4 Then GravQuality = "4"
        SetGravelQuality(GravQuality)
        Calculate_VGI()
    End Sub

    ''' <summary>
    ''' A two-state group with values "0" and "1"; anything else leaves both buttons grey.
    ''' </summary>
    Public Sub SetMoisture(ByVal But0to1 As String)
        ButM0.BackColor = ButGray.BackColor
        ButM1.BackColor = ButGray.BackColor

        If But0to1 = "0" Then ButM0.BackColor = ButGreen.BackColor
        If But0to1 = "1" Then ButM1.BackColor = ButGreen.BackColor
    End Sub

    ''' <summary>
    ''' Calculate_VGI is called here even though moisture does not enter the score, so the score
    ''' display still refreshes after the click.
    ''' </summary>
    Private Sub ButtonsMoisture(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButM0.Click, ButM1.Click
        Moisture = "/"
        If sender Is ButM0 Then Moisture = "0"
        If sender Is ButM1 Then Moisture = "1"
        SetMoisture(Moisture)
        Calculate_VGI()
    End Sub

    Public Sub SetRoadProfile(ByVal But0to4 As String)
        ButRP0.BackColor = ButGray.BackColor
        ButRP1.BackColor = ButGray.BackColor
        ButRP2.BackColor = ButGray.BackColor
        ButRP3.BackColor = ButGray.BackColor
        ButRP4.BackColor = ButGray.BackColor

        If But0to4 = "0" Then ButRP0.BackColor = ButGreen.BackColor
        If But0to4 = "1" Then ButRP1.BackColor = ButGreen.BackColor
        If But0to4 = "2" Then ButRP2.BackColor = ButGreen.BackColor
        If But0to4 = "3" Then ButRP3.BackColor = ButGreen.BackColor
        If But0to4 = "4" Then ButRP4.BackColor = ButGreen.BackColor


    End Sub

    ''' <summary>
    ''' The n3 term of the VGI.
    ''' </summary>
    Private Sub ButtonsRoadProfile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRP4.Click, ButRP3.Click, ButRP0.Click, ButRP2.Click, ButRP1.Click
        RoadProfile = "/"
        If sender Is ButRP0 Then RoadProfile = "0"
        If sender Is ButRP1 Then RoadProfile = "1"
        If sender Is ButRP2 Then RoadProfile = "2"
        If sender Is ButRP3 Then RoadProfile = "3"
        If sender Is ButRP4 Then RoadProfile = "4"
        SetRoadProfile(RoadProfile)
        Calculate_VGI()
    End Sub

    ''' <summary>
    ''' Values "0"–"4" feed the n5 term of the VGI through the Drainage field.
    ''' </summary>
    Public Sub SetDrainage(ByVal But0to4 As String)
        ButDR0.BackColor = ButGray.BackColor
        ButDR1.BackColor = ButGray.BackColor
        ButDR2.BackColor = ButGray.BackColor
        ButDR3.BackColor = ButGray.BackColor
        ButDR4.BackColor = ButGray.BackColor

        If But0to4 = "0" Then ButDR0.BackColor = ButGreen.BackColor
        If But0to4 = "1" Then ButDR1.BackColor = ButGreen.BackColor
        If But0to4 = "2" Then ButDR2.BackColor = ButGreen.BackColor
        If But0to4 = "3" Then ButDR3.BackColor = ButGreen.BackColor
        If But0to4 = "4" Then ButDR4.BackColor = ButGreen.BackColor

    End Sub
End Class
