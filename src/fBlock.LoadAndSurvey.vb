' Reloads a saved block-paving survey for a chosen road link into this form and runs the
' GPS-driven distance log while a survey is in progress. Choosing a link copies its details from
' fMainGUI, then looks in StatusA.txt for a matching finished or partial survey. If one is found,
' ReadInitialValuesFromFile refills the dbutton and dbuttonExtent arrays and the header boxes,
' after which the buttons are repainted and Calculate_VCI runs. Once buttonsurveystarted_Click
' resets the distance counters and sets bfirstcoordinate, each Timer1 tick accumulates the
' distance between GPS fixes, beeps every 100 m, and logs and photographs every 10 m.
Imports System.Drawing.Imaging
Imports LansaZo.fMain
Imports System.IO  '''''Used for write to file process

Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a file in which every value sits at a fixed line position. The first 23 lines fill
    ''' dbutton rows 0 to 22 and the next four fill rows 50 to 53; rows 23 to 49 are left unchanged.
    ''' The header lines then follow in a fixed order, so adding or dropping one line shifts every
    ''' later field into the wrong box.
    ''' </summary>
    Sub ReadInitialValuesFromFile(ByVal InFileName As String)
        tStatus.Text = "Reading from : " + InFileName

        Dim OneLine As String
        Dim Bits() As String
        Dim j As Integer


        Using objReader As New IO.StreamReader(InFileName)

            ' Each row line needs at least seven comma fields: six values for dbutton(i, 0..5) and
            ' the extent in field 7. With fewer fields, Bits(6) is out of range and the read
            ' fails. Val turns non-numeric text into 0, so "3" gives 3 and "" gives 0.
            For i = 0 To 22 'Read the cross section bits

                OneLine = objReader.ReadLine()
                Bits = Split(OneLine, ",")
                For j = 0 To 5
                    dbutton(i, j) = Val(Bits(j))
                Next j
                dbuttonExtent(i) = Val(Bits(6))

            Next i

            For i = 50 To 53 'Read the longitudinal slope bits

                OneLine = objReader.ReadLine()
                Bits = Split(OneLine, ",")
                For j = 0 To 5
                    dbutton(i, j) = Val(Bits(j))
                Next j
                dbuttonExtent(i) = Val(Bits(6))

            Next i


            ' The first header line is read here and then overwritten by the next read, so it only
            ' moves the reader past that line.
            OneLine = sSplit(objReader.ReadLine()) 'Lddistr
            OneLine = sSplit(objReader.ReadLine()) 'Wsurfnam
            tDistrict.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lcftmproad
            tLM.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wvillage
            tVillageName.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lnoproad
            tRoadNo.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lnameproad
            tRoadName.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lasstproad
            tAssessor.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lstartdes
            tRStartDesc.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lenddes
            tREndDesc.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Ldate
            lDate.Text = OneLine

            ' These two lines (Time= and the section header) are skipped but must still be read
            ' to keep the following lines aligned.
            OneLine = sSplit(objReader.ReadLine()) 'Lroadcodeproad
            OneLine = sSplit(objReader.ReadLine()) 'Cstartdistproad

            OneLine = sSplit(objReader.ReadLine()) 'Cfromlink
            tLink.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Lproadcode
            tLinkPCode.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Ckm1
            tStartkm.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Cstartpos
            tStartDesc.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Ckm2
            tEndkm.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Cendpos
            tEndDesc.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wcommentexist
            tComments.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wroadwidth
            tRoadWidth.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wsurftype
            tSurfType.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wshouldertype
            tShoulderType.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wshoulderwidth
            tShoulderWidth.Text = OneLine

            '''Netherlands extra stuff

            OneLine = sSplit(objReader.ReadLine()) 'Lcraqueland
            ' The line read just above is overwritten here, so only the shape line that follows
            ' reaches a control.
            OneLine = sSplit(objReader.ReadLine()) 'Lcraqueform
            cmbShape.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wcraqueverdeling
            cmbLayPattern.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wdikte
            tThickness.Text = OneLine

            OneLine = sSplit(objReader.ReadLine()) 'Wschuinkant
            cmbChamfers.Text = OneLine


        End Using

    End Sub

    ''' <summary>
    ''' Opens fPrint modally; this form waits until that dialog closes.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fPrint.ShowDialog()
    End Sub

    ''' <summary>
    ''' Changing any of the four combo boxes recalculates the VCI from the current selections.
    ''' </summary>
    Private Sub cblockstab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cblockstab.SelectedIndexChanged
        Calculate_VCI()
    End Sub

    Private Sub clongslip_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clongslip.SelectedIndexChanged
        Calculate_VCI()
    End Sub

    Private Sub cpatch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cpatch.SelectedIndexChanged
        Calculate_VCI()
    End Sub

    Private Sub cagloss_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cagloss.SelectedIndexChanged
        Calculate_VCI()
    End Sub

    ''' <summary>
    ''' Takes the running distance label as the end chainage, so this is meaningful only after
    ''' distance has been accumulated.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        tEndkm.Text = ltotalafstand.Text
    End Sub



    Private Sub DegreeButtonHandler(ByVal sender As Object, ByVal e As EventArgs) _
                    Handles bf11d0.Click, bf17d0.Click, bf17d4.Click, bf17d5.Click, bf17d2.Click, bf17d3.Click, bf17d1.Click, bf16d0.Click, bf14d0.Click, bf16d4.Click _
                    , bf16d5.Click, bf16d2.Click, bf16d3.Click, bf16d1.Click, bf15d0.Click, bf15d4.Click, bf15d5.Click, bf15d2.Click, bf15d3.Click, bf15d1.Click _
                    , bf13d0.Click, bf14d4.Click, bf14d5.Click, bf14d2.Click, bf14d3.Click, bf14d1.Click, bf13d4.Click, bf13d5.Click, bf13d2.Click, bf13d3.Click _
                    , bf13d1.Click, bf12d0.Click, bf11d4.Click, bf11d5.Click, bf11d2.Click, bf11d3.Click, bf11d1.Click, bcld0.Click, bf12d4.Click, bf12d5.Click _
                    , bf12d2.Click, bf12d3.Click, bf12d1.Click, bf10d0.Click, bf10d4.Click, bf10d5.Click, bf10d2.Click, bf10d3.Click, bf10d1.Click, bcbsd0.Click _
                    , bcld4.Click, bcld5.Click, bcld2.Click, bcld3.Click, bcld1.Click, bcbsd4.Click, bcbsd5.Click, bcbsd2.Click, bcbsd3.Click, bcbsd1.Click _
                    , butsbcd4.Click, butsbcd5.Click, butsbcd2.Click, butsbcd3.Click, butsbcd1.Click, butsbcd0.Click, butsbfd4.Click, butsbfd5.Click, butsbfd2.Click _
                    , butsbfd3.Click, butsbfd1.Click, butsbfd0.Click, butsald4.Click, butsald5.Click, butsald2.Click, butsald3.Click, butsald1.Click, butsald0.Click _
                    , butscd4.Click, butscd5.Click, butscd2.Click, butscd3.Click, butscd1.Click, butscd0.Click, butsfd4.Click, butsfd5.Click, butsfd2.Click _
                    , butsfd3.Click, butsfd1.Click, butsfd0.Click, bf52d1.Click, bf52d0.Click, bf52d4.Click, bf52d5.Click, bf52d2.Click, bf52d3.Click _
                    , bf51d1.Click, bf51d0.Click, bf51d4.Click, bf51d5.Click, bf51d2.Click, bf51d3.Click, bf50d1.Click, bf50d0.Click, bf50d4.Click _
                    , bf50d5.Click, bf50d2.Click, bf50d3.Click, bf53d4.Click, bf53d0.Click, bf53d1.Click, bf53d3.Click, bf53d2.Click, bf53d5.Click

    End Sub

    Private Sub ExtentButtonHandler(ByVal sender As Object, ByVal e As EventArgs) _
       Handles bf17e4.Click, bf17e5.Click, bf17e2.Click, bf17e3.Click, bf17e1.Click, bf16e4.Click, bf16e5.Click, bf16e2.Click, bf16e3.Click, bf16e1.Click _
               , bf15e4.Click, bf15e5.Click, bf15e2.Click, bf15e3.Click, bf15e1.Click, bf14e4.Click, bf14e5.Click, bf14e2.Click, bf14e3.Click, bf14e1.Click _
               , bf13e4.Click, bf13e5.Click, bf13e2.Click, bf13e3.Click, bf13e1.Click, bf11e4.Click, bf11e5.Click, bf11e2.Click, bf11e3.Click, bf11e1.Click _
               , bf12e4.Click, bf12e5.Click, bf12e2.Click, bf12e3.Click, bf12e1.Click, bf10e4.Click, bf10e5.Click, bf10e2.Click, bf10e3.Click, bf10e1.Click _
               , bcle4.Click, bcle5.Click, bcle2.Click, bcle3.Click, bcle1.Click, bcbse4.Click, bcbse5.Click, bcbse2.Click, bcbse3.Click, bcbse1.Click _
               , butsbce4.Click, butsbce5.Click, butsbce2.Click, butsbce3.Click, butsbce1.Click, butsbfe4.Click, butsbfe5.Click, butsbfe3.Click, butsbfe2.Click _
               , butsbfe1.Click, butsale4.Click, butsale5.Click, butsale2.Click, butsale3.Click, butsale1.Click, butsce4.Click, butsce5.Click, butsce2.Click _
               , butsce3.Click, butsce1.Click, butsfe4.Click, butsfe5.Click, butsfe2.Click, butsfe3.Click, butsfe1.Click

    End Sub

    ''' <summary>
    ''' Removes tab, CR, LF and space characters only; for example " A B" followed by a tab becomes
    ''' "AB". Other whitespace is kept.
    ''' </summary>
    Function sansSpace(ByVal s As String) As String
        s = Replace(s, Chr(9), "")
        s = Replace(s, Chr(13), "")
        s = Replace(s, Chr(10), "")
        sansSpace = Replace(s, " ", "")
    End Function


    ''' <summary>
    ''' Picks a link, fills the header from fMainGUI's labels, and tries to reload an earlier survey
    ''' of that link. If the dialog leaves bCancel True, nothing on the form changes. Otherwise
    ''' clean(0) runs before any field is filled.
    ''' </summary>
    Private Sub butGUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGUI.Click
        Dim nselectedlink As Long
        nselectedlink = -1
        bCancel = False
        fMainGUI.ShowDialog()
        If bCancel Then Exit Sub
        clean(0)

        ' Both tests compare the first eight characters; the link marker includes its trailing
        ' space to make up eight.
        If Mid(fMainGUI.LSelectedLink.Text, 1, 8) <> "No Link " Then
            tLink.Text = fMainGUI.LSelectedLink.Text
        Else
            tLink.Text = "Not Selected"
        End If

        If Mid(fMainGUI.LSelectedPlace.Text, 1, 8) <> "No Place" Then
            tVillageName.Text = fMainGUI.LSelectedPlace.Text
        Else
            tVillageName.Text = "Not Selected"
        End If

        tDistrict.Text = fMainGUI.labDistrict.Text

        nselectedlink = fMainGUI.nSelectedLink

        tStartkm.Text = "0.000"
        ' A selected link index greater than 0 sets the end km to that link's length divided by
        ' 1000; for example 2345 gives "2.345". An index of 0 or -1 leaves the end km as it was.
        If nselectedlink > 0 Then
            tEndkm.Text = Format(fMainGUI.Links(nselectedlink, 2) / 1000, "#0.000")
        End If

        Dim str As String
        ' Example: "Area - R12_LINKS.shp" loses its spaces to become "Area-R12_LINKS.shp". Here
        ' "LINKS.shp" starts at position 10, and Mid keeps 8 characters, "Area-R12", which drops
        ' the separator too. Cutting after the "-" then leaves "R12".
        str = sansSpace(fMainGUI.labLM.Text)

        Dim nn As Integer
        nn = InStr(str, "LINKS.shp")
        If nn > 0 Then str = Mid(str, 1, nn - 2)


        nn = InStr(str, "-")
        If nn > 0 Then str = Trim(Mid(str, nn + 1))
        tLM.Text = str

        Dim str1 As String
        str1 = tLink.Text
        ' Saved survey file names use "#" where the link name has "_", so the search pattern must
        ' use the same form.
        str1 = Replace(str1, "_", "#")

        Dim testF As String
        Dim fn As String

        ' The status file is looked for in the application's startup folder. If it is missing, no
        ' earlier survey is loaded.
        fn = Application.StartupPath & "\StatusA.txt"
        Dim status As String = ""

        Dim contents() As String
        Dim bhasfile As Boolean
        Dim sInventoryFolder As String
        Dim ll As Integer


        bhasfile = False
        sInventoryFolder = ""
        Dim basedir As String = ""
        Dim tPartFull As String = ""

        ' Columns used: 2 village, 3 link, 4 survey type, 7 status, 8 folder. Lines with fewer
        ' than nine fields, blank ones included, are skipped. Both sides are compared after
        ' sansSpace, so embedded spaces are ignored.
        If System.IO.File.Exists(fn) Then
            Using reader As IO.StreamReader = New IO.StreamReader(fn)
                Do While reader.Peek <> -1
                    status = reader.ReadLine()
                    contents = Split(sansSpace(status), ",")
                    If UBound(contents) < 8 Then Continue Do
                    If Trim(contents(4)) = "TMHBP" And Trim(contents(7)) = "DONE" And Trim(contents(2)) = sansSpace(tVillageName.Text) And Trim(contents(3)) = sansSpace(tLink.Text) Then
                        bhasfile = True
                        sInventoryFolder = contents(8)
                        Exit Do
                    End If
                Loop
            End Using
            ' The PART pass runs only when no DONE row matched. A DONE row therefore wins even
            ' when a PART row for the same link appears earlier in the file.
            If Not bhasfile Then
                Using reader As IO.StreamReader = New IO.StreamReader(fn)
                    Do While reader.Peek <> -1
                        status = reader.ReadLine()
                        contents = Split(sansSpace(status), ",")
                        If UBound(contents) < 8 Then Continue Do
                        If Trim(contents(4)) = "TMHBP" And Trim(contents(7)) = "PART" And Trim(contents(2)) = sansSpace(tVillageName.Text) And Trim(contents(3)) = sansSpace(tLink.Text) Then
                            bhasfile = True
                            sInventoryFolder = contents(8)
                            Exit Do
                        End If
                    Loop
                End Using
            End If
        End If

        If bhasfile Then
            ' The base folder is the text before the first "\data" in the data directory; for
            ' example "C:\Survey\data" gives "C:\Survey\data\<folder>". Without "\data" in the
            ' path, nothing is loaded.
            ll = InStr(fMain.tDataDirectoryData.Text, "\data")
            If ll > 0 Then
                basedir = Mid(fMain.tDataDirectoryData.Text, 1, ll - 1)
                tPartFull = basedir & "\data\" & sInventoryFolder

                ' Dir returns the first match and Dir() returns each following one. INVENTORY log
                ' files are passed over, and the loop stops after loading the first other match.
                fn = tPartFull & "\" & Trim(str1) & "#TMHBP#" & "*.txt"
                testF = Dir(fn, vbNormal)
                Do While testF <> ""
                    If testF.Contains("INVENTORY") Then
                        testF = Dir()
                    Else
                        ReadInitialValuesFromFile(tPartFull & "\" & testF)

                        'Find the buttons that have codes and turn those colors

                        For bButtR = 0 To 22
                            For bCol = 0 To 5
                                If dbutton(bButtR, bCol) <> 0 Then ShowButtonDegree(bButtR, bCol, 0)
                            Next bCol
                            If dbuttonExtent(bButtR) <> 0 Then ShowButtonExtent(bButtR, dbuttonExtent(bButtR))
                        Next bButtR

                        For bButtR = 50 To 53
                            For bCol = 0 To 5
                                If dbutton(bButtR, bCol) <> 0 Then ShowButtonDegree(bButtR, bCol, 0)
                            Next bCol
                        Next bButtR

                        ' The VCI is recalculated only after all buttons are painted from the
                        ' loaded arrays, and writematrix follows.
                        Calculate_VCI()
                        writematrix()
                        Exit Do
                    End If
                Loop
            End If
        End If
        ' The next and previous link buttons are enabled whether or not an earlier survey was
        ' found; only a cancelled dialog skips this.
        ButNextLink.Enabled = True

        ButPrevLink.Enabled = True

    End Sub

    ''' <summary>
    ''' Builds "&lt;link&gt;_&lt;km&gt;.jpg" with the km padded to four integer digits and three
    ''' decimals; for example "R_12" at 1.25 gives "R_12_0001.250.jpg". A blank link name becomes
    ''' "Link".
    ''' </summary>
    Private Function makejpgname(ByVal slink As String, ByVal x As Double) As String

        Dim jpgname As String = "Link_0000.000.jpg"
        If Trim(slink) = "" Then slink = "Link"

        Dim sPK As String = Format(x, "0000.000")
        jpgname = slink & "_" & sPK & ".jpg"
        makejpgname = jpgname


    End Function

    ''' <summary>
    ''' Saves the current video frame as BMP, PNG and JPEG under Video\Front\&lt;link&gt;, named by
    ''' the displayed chainage.
    ''' </summary>
    Public Sub TakePhoto()

        Dim photo_path As String = fMain.tDataDirectoryData.Text & "\Video\Front\"
        Dim jpgname As String = "Link_0000.000.jpg"
        Dim bmpfullname As String = "Link_0000.000.bmp"
        Dim pngname As String = "Link_0000.000.png"
        Dim pknum As Double = 0


        photo_path = photo_path & Trim(tLink.Text)
        ' MkDir creates only the last folder, so the Video\Front folder must already exist.
        If Dir(photo_path, vbDirectory) = "" Then MkDir(photo_path)
        photo_path = photo_path & "\"
        ' Makes the path use the platform's directory separator.
        photo_path = Replace(photo_path, "\", IO.Path.DirectorySeparatorChar)

        ' Before a survey starts, the label holds text rather than a number, so the chainage is
        ' taken as 0.
        If ltotalafstand.Text = "Survey Not Started" Then
            pknum = 0
        Else
            pknum = Val(ltotalafstand.Text)
        End If

        ' Steps the chainage by 0.001 until the name is unused, so repeated captures at 1.250 are
        ' saved as 0001.250, 0001.251 and so on. This means an existing image is never
        ' overwritten.
        Do While 1 = 1
            jpgname = makejpgname(tLink.Text, pknum)
            If Not System.IO.File.Exists(photo_path & jpgname) Then
                Exit Do
            End If
            pknum = pknum + 0.001
        Loop
        bmpfullname = Replace(jpgname, ".jpg", ".bmp")
        pngname = Replace(jpgname, ".jpg", ".png")

        ' Frames are saved only while the video player is running. Otherwise nothing is written,
        ' although the link folder may already have been created.
        If fMain.VideoSourcePlayer1.IsRunning Then
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(photo_path & bmpfullname, ImageFormat.Bmp)
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(photo_path & pngname, ImageFormat.Png)
            ' The JPEG uses fMain's encoder and encoder parameters, while the other two formats
            ' use their defaults.
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(photo_path & jpgname, fMain.jpgEncoder, fMain.myEncoderParameters)
            tStatus.Text = "Captured Image to : " & photo_path & jpgname
        End If

    End Sub

    Private Sub ButPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPhoto.Click
        ' A photo needs a real link name. Both the empty text and the "Not Selected" text set by
        ' butGUI_Click are refused.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then
            MsgBox("Please select a Link")
            Exit Sub
        End If


        If bUseCamera Then
            TakePhoto()
        End If
    End Sub

    ''' <summary>
    ''' Arms the survey; the Survey Started log line itself is written by the next Timer1 tick
    ''' because bfirstcoordinate is set. With nstation and nstation10 at 0, the first measured tick,
    ''' at say 3 m, satisfies both "&gt;= 0" tests, so it beeps and logs at once. After that, logs
    ''' follow at 10, 20, 30 m and so on, and beeps at 100, 200 m and so on.
    ''' </summary>
    Private Sub buttonsurveystarted_Click(sender As System.Object, e As System.EventArgs) Handles buttonsurveystarted.Click
        nlarge = 0
        If tLink.Text = "Not Selected" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        ElseIf tLink.Text = "" Then
            MsgBox("Reselect A Link", MsgBoxStyle.Critical)
        Else
            butExit.Enabled = False
            loginvitem.Enabled = True
            bsurveystarted = True
            buttonsurveystarted.BackColor = Color.Red
            buttonsurveystarted.Enabled = False
            ' Link navigation is hidden while recording, so the link that names the log and photo
            ' files stays the same.
            ButPrevLink.Visible = False
            ButNextLink.Visible = False
            totaldistance = 0
            bfirstcoordinate = True
            afstand = 0
            nstation = 0
            nstation10 = 0
            ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")

        End If
    End Sub

    ''' <summary>
    ''' Copies fMain's GPS time, position, elevation and fix indicator on every tick, whether or not
    ''' a survey is running. Val parses the label text, so an empty label gives 0.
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


            ' nlarge counts consecutive ticks whose jump exceeded 50; after more than 200 of them
            ' the survey is stopped and reset.
            If nlarge > 200 Then
                bsurveystarted = False
                MsgBox("The GPS distance jumped more that 50m and could not recover within 30 seconds", MsgBoxStyle.Critical)
                afstand = 0.0
                totaldistance = 0
                clean(0)
                bfirstcoordinate = True
                Exit Sub
            End If


            If bsurveystarted Then
                ' No distance is measured on the first fix. It writes the start record and stores
                ' this fix as the previous one for the next tick.
                If bfirstcoordinate Then
                    'Start logging
                    Dim filename As String
                    Dim str As String = tLink.Text
                    str = Replace(str, "_", "#")
                    ' For example, link "R_12" gives "R#12#TMHBP#_INVENTORY.txt", the file
                    ' LogDistance and Survey Ended use. The "INVENTORY" suffix is what the reload
                    ' search skips.
                    filename = Trim(str) & "#TMHBP#_" & "INVENTORY.txt"
                    filename = fMain.tDataDirectoryData.Text & "\" & filename

                    ' The file is opened for appending, so restarting a survey on the same link
                    ' adds to the existing log.
                    Using writer As New StreamWriter(filename, True)
                        writer.WriteLine("Survey Started" & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Format(totaldistance / 1000, "#0.000"))
                        lloginv.Items.Add("Survey Started" & "," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & Format(totaldistance / 1000, "#0.000") & "---->" & filename)
                    End Using
                    Beep()
                    If bUseCamera Then TakePhoto()
                    bfirstcoordinate = False

                Else
                    ' The distance from the previous accepted fix is added to totaldistance.
                    ' Totals are divided by 1000 for km display, so the distance is treated as
                    ' metres.
                    afstand = fMain.getdWGS84(lat, oldlat, lon, oldlon)
                    If afstand > 50 Then
                        nlarge = nlarge + 1
                        ' Leaving here skips the update of the stored coordinates below. The next
                        ' distance is therefore still measured from the last accepted fix, not
                        ' from the jumped one.
                        Exit Sub
                    End If

                    nlarge = 0
                    totaldistance = totaldistance + afstand
                    If totaldistance >= 100 * nstation Then
                        Beep()
                        nstation = nstation + 1

                    End If
                    If totaldistance >= 10 * nstation10 Then
                        LogDistance()
                        If bUseCamera Then TakePhoto()
                        nstation10 = nstation10 + 1
                    End If
                    If bsurveystarted Then
                        ltotalafstand.Text = Format(totaldistance / 1000, "#0.000")
                    Else
                        ltotalafstand.Text = "Survey Not Started"
                    End If

                End If
                ' Stores this fix as the reference for the next tick's distance, both after the
                ' first fix and after each accepted step.
                oldlat = lat
                oldlon = lon
                oldelev = elev
                oldgtime = gtime
            End If
        End If

    End Sub

    Public Delegate Sub SetTextCallback(ByVal text As String)

End Class
