Imports System.IO

Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Strips tabs, CR, LF and spaces anywhere in the string, not just at the ends, so "A B"
    ''' becomes "AB". Both sides of the status-file comparisons go through it.
    ''' </summary>
    Function sansSpace(ByVal s As String) As String
        s = Replace(s, vbTab, "")
        s = Replace(s, vbCr, "")
        s = Replace(s, vbLf, "")
        sansSpace = Replace(s, " ", "")
    End Function

    Private Function makejpgname(ByVal slink As String, x As Double) As String
        Dim sdist As String

        makejpgname = "Link_0000.000.jpg"

        If Trim(slink) = "" Then slink = "Link"

        sdist = Format(x, "0000.000")

        ' "ABC_010" with 12.5 gives "ABC_010_0012.500.jpg". The integer part is padded to four
        ' digits, not cut.
        makejpgname = slink & "_" & sdist & ".jpg"
    End Function

    ''' <summary>
    ''' Saves the camera frame as data\Video\Front\link\link_km.jpg. The km is the running distance
    ''' (0 before a survey) and is raised by 0.001 until the name is free.
    ''' </summary>
    Sub TakePhoto()
        Dim dirstr As String = fMain.tDataDirectoryData.Text & "\Video\Front\" & Trim(tLink.Text)
        Dim sName As String
        Dim nameval As Double = Val(ltotalafstand.Text)

        ' Each link gets its own folder.
        If Not Directory.Exists(dirstr) Then MkDir(dirstr)
        dirstr = dirstr & "\"

        Do
            sName = makejpgname(tLink.Text, nameval)
            If File.Exists(dirstr & sName) Then
                nameval = nameval + 0.001
            Else
                Exit Do
            End If
        Loop

        ' Image.Save takes the path as is, so it gets the platform's separator.
        If fMain.VideoSourcePlayer1.IsRunning Then
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(Replace(dirstr & sName, "\", Path.DirectorySeparatorChar), fMain.jpgEncoder, fMain.myEncoderParameters)
            tStatus.Text = "Captured Image to : " & dirstr & sName
        End If
    End Sub

    ''' <summary>
    ''' Puts back the per-link answers that clean leaves and Save reads: the designer's default of
    ''' each option group, no problems ticked, and every rating field "/".
    ''' </summary>
    Sub StartValues()
        rbRC1.Checked = True
        rbTR1.Checked = True
        rbGR1.Checked = True
        rbTE1.Checked = True
        rbTEX1.Checked = True
        rbVOIDS1.Checked = True
        rbALA.Checked = True
        rbRQ1.Checked = True
        rbSkid1.Checked = True
        rbSD1.Checked = True
        rbSH0.Checked = True
        rbOPC1.Checked = True
        For Each cb As CheckBox In {cbRQ1, cbRQ2, cbRQ3, cbRQ4, cbRQ5, cbSkid1, cbSkid2, cbSD1, cbSD2, cbSD3, cbSD4, _
            cbSH1, cbSH2, cbSH3, cbSH4, cbSH5, cbED1, cbED2, cbED3, cbOP1, cbOP2, cbOP3, cbOP4}
            cb.Checked = False
        Next
        roadcatvalue = "/" : trfclsvalue = "/" : rdclsvalue = "/"
        surfacefailureextent = "/" : surfacefailuredegree = "/"
        surfacecracksextent = "/" : surfacecrackSDegree = "/"
        surfaceagdegree = "/" : surfaceagextent = "/"
        surfacebcdegree = "/" : surfacebcextent = "/"
        surfacebfdegree = "/" : surfacebfextent = "/"
        surfacedefectextent = "/" : surfacedefectdegree = "/"
        structcrackdegree = "/" : structcrackextent = "/"
        structcrbldegree = "/" : structcrblextent = "/"
        structcrlodegree = "/" : structcrloextent = "/"
        structcrtrdegree = "/" : structcrtrextent = "/"
        structcrcrdegree = "/" : structcrcrextent = "/"
        structpmpdegree = "/" : structpmpextent = "/"
        structdefdegree = "/" : structdefextent = "/"
        structrutdegree = "/" : structrutextent = "/"
        structunddegree = "/" : structundextent = "/"
        structpatchdegree = "/" : structpatchextent = "/" : structpatchoccur = "/"
        structfailoccur = "/" : structfaildegree = "/" : structfailextent = "/"
        structedgedegree = "/" : structedgeextent = "/"
        attentionroutinepriority = "/" : attentionresealpriority = "/"
        attentionlightrehabpriority = "/" : attentionheavyrehabpriority = "/"
        overallpavement = "/" : ridingquality = "/" : skidresistance = "/"
        pavedshouldercondition = "/" : surfacedrainage = "/" : unpavedshouldercondition = "/"
    End Sub

    ''' <summary>
    ''' Checks the option of the group whose saved word is sValue. sItems lists the words in the
    ''' order of the options, e.g. "VL,L,M,H,VH" for rbTR1 to rbTR5.
    ''' </summary>
    Private Sub checkoption(ByVal sValue As String, ByVal sItems As String, ByVal ParamArray rbs() As RadioButton)
        Dim st() As String = Split(sItems, ",")
        For i = 0 To UBound(st)
            If st(i) = sValue Then rbs(i).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Ticks each box whose trimmed text is in the saved comma list, as Save writes it.
    ''' </summary>
    Private Sub checkproblems(ByVal sValue As String, ByVal ParamArray cbs() As CheckBox)
        For Each cb As CheckBox In cbs
            cb.Checked = InStr("," & sValue & ",", "," & Trim(cb.Text) & ",") > 0
        Next
    End Sub

    ''' <summary>
    ''' Reads back a file as butSave writes it: 123 rows "d0,..,d5,ext," into dbutton and
    ''' dbuttonExtent, then "Key=value" lines into the controls. The road list passes only the
    ''' status word (PART or DONE), which names this link's own file. The date is not restored and
    ''' the summary lines are not read, as they follow from the rows.
    ''' </summary>
    Public Sub ReadInitialValuesFromFile(ByVal infilename As String)
        Dim OneLine As String
        Dim Bits() As String
        Dim sKey As String
        Dim sValue As String
        Dim nValue As Integer

        If InStr(infilename, ".txt") = 0 Then infilename = fMain.tDataDirectoryData.Text & "\" & Trim(Replace(tLink.Text, "_", "#")) & "#QUARETRA9B#_" & infilename & ".txt"
        If Not File.Exists(infilename) Then Exit Sub
        tStatus.Text = "Reading from : " & infilename

        Using objReader As New StreamReader(infilename)
            For i = 0 To 122
                Bits = Split(objReader.ReadLine(), ",")
                For j = 0 To 5
                    dbutton(i, j) = Val(Bits(j))
                Next j
                dbuttonExtent(i) = Val(Bits(6))
            Next i

            OneLine = objReader.ReadLine()
            Do While OneLine IsNot Nothing
                nValue = InStr(OneLine, "=")
                sKey = "" : sValue = ""
                If nValue > 0 Then sKey = Mid(OneLine, 1, nValue - 1) : sValue = Mid(OneLine, nValue + 1)
                Select Case sKey
                    Case "District" : tDistrict.Text = sValue
                    Case "Local Municipality" : tLM.Text = sValue
                    Case "Link Name" : tLink.Text = sValue
                    Case "Road No" : If sValue <> "" Then tRoadNo.Text = sValue : tRoadNo.ForeColor = Color.Black
                    Case "Road Name" : tRoadName.Text = sValue
                    Case "Road Comments" : tRoadComments.Text = sValue
                    Case "Village Name" : tVillageName.Text = sValue
                    Case "Start km" : tStartkm.Text = sValue : tStartkm.ForeColor = Color.Black
                    Case "Start Description" : If sValue <> "" Then tStartDesc.Text = sValue : tStartDesc.ForeColor = Color.Black
                    Case "End km" : tEndkm.Text = sValue : tEndkm.ForeColor = Color.Black
                    Case "End Description" : If sValue <> "" Then tEndDesc.Text = sValue : tEndDesc.ForeColor = Color.Black
                    Case "Route Class" : checkoption(sValue, "1,2,3,4,5", rbRC1, rbRC2, rbRC3, rbRC4, rbRC5)
                    Case "Traffic" : checkoption(sValue, "VL,L,M,H,VH", rbTR1, rbTR2, rbTR3, rbTR4, rbTR5)
                    Case "Gradient" : checkoption(sValue, "Flat,Medium,Steep", rbGR1, rbGR2, rbGR3)
                    Case "Terrain" : checkoption(sValue, "Flat,Rolling,Mount", rbTE1, rbTE2, rbTE3)
                    Case "Assessor" : tAssessor.Text = sValue
                    Case "Road Width" : tRoadWidth.Text = sValue : roadwidth = sValue
                    Case "Current Surfacing" : cSurfType.Text = sValue
                    Case "Texture" : checkoption(sValue, "Coarse,Medium,Fine,Varying", rbTEX1, rbTEX2, rbTEX3, rbTEX4)
                    Case "Voids" : checkoption(sValue, "Many,Few,None,Varying", rbVOIDS1, rbVOIDS2, rbVOIDS3, rbVOIDS4)
                    Case "Aggregate Loss (Active or Not Active)" : checkoption(sValue, "A,N", rbALA, rbALN)
                    Case "Roughness" : checkoption(sValue, "1,2,3,4,5", rbRQ1, rbRQ2, rbRQ3, rbRQ4, rbRQ5)
                    Case "Roughness (Problem)" : checkproblems(sValue, cbRQ1, cbRQ2, cbRQ3, cbRQ4, cbRQ5)
                    Case "Skid Resistance" : checkoption(sValue, "1,2,3,4,5", rbSkid1, rbSkid2, rbSkid3, rbSkid4, rbSkid5)
                    Case "Skid Resistance (Problem)" : checkproblems(sValue, cbSkid1, cbSkid2)
                    Case "Surface Drainage" : checkoption(sValue, "1,2,3,4,5", rbSD1, rbSD2, rbSD3, rbSD4, rbSD5)
                    Case "Surface Drainage (Problem)" : checkproblems(sValue, cbSD1, cbSD2, cbSD3, cbSD4)
                    Case "Shoulders (Unpaved)" : checkoption(sValue, "0,1,2,3,4,5", rbSH0, rbSH1, rbSH2, rbSH3, rbSH4, rbSH5)
                    Case "Shoulders (Unpaved)(Problem)" : checkproblems(sValue, cbSH1, cbSH2, cbSH3, cbSH4, cbSH5)
                    Case "Edge Defects (Problem)" : checkproblems(sValue, cbED1, cbED2, cbED3)
                    Case "Overall Pavement Condition" : checkoption(sValue, "1,2,3,4,5", rbOPC1, rbOPC2, rbOPC3, rbOPC4, rbOPC5)
                    Case "Other Problems" : checkproblems(sValue, cbOP1, cbOP2, cbOP3, cbOP4)
                    Case "Comments"
                        ' A comment may span lines; it runs up to the VCI line.
                        OneLine = objReader.ReadLine()
                        Do While OneLine IsNot Nothing AndAlso Mid(OneLine, 1, 4) <> "VCI="
                            sValue = sValue & vbCrLf & OneLine
                            OneLine = objReader.ReadLine()
                        Loop
                        If sValue <> "" Then tAttentionOther.Text = sValue
                        Continue Do
                End Select
                OneLine = objReader.ReadLine()
            Loop
        End Using

        totaldistance = 0
        afstand = 0
        nstation = 0
        nstation10 = 0
    End Sub

    ''' <summary>
    ''' The saved QUARETRA9B file of slink in the current village, as StatusA.txt lists it (DONE
    ''' before PART, folder data\&lt;row's date&gt;), or "" when there is none.
    ''' </summary>
    Function statusfile(ByVal slink As String) As String
        Dim QUARETRA7DataDirectory_StatusFile As String = Application.StartupPath & "\StatusA.txt"
        Dim txsplit() As String
        Dim pos As Integer = InStr(fMain.tDataDirectoryData.Text, "\data")

        statusfile = ""
        If Not File.Exists(QUARETRA7DataDirectory_StatusFile) Or pos = 0 Then Exit Function
        For Each sStatus As String In {"DONE", "PART"}
            Using sr As New StreamReader(QUARETRA7DataDirectory_StatusFile)
                Do While sr.Peek() <> -1
                    txsplit = Split(sansSpace(sr.ReadLine()), ",")
                    If UBound(txsplit) < 8 Then Continue Do
                    If (Trim(txsplit(4)) = "QUARETRA9B" And Trim(txsplit(7)) = sStatus And Trim(txsplit(2)) = sansSpace(tVillageName.Text) And Trim(txsplit(3)) = sansSpace(slink)) Then
                        statusfile = Mid(fMain.tDataDirectoryData.Text, 1, pos - 1) & "\data\" & txsplit(8) & "\" & Trim(Replace(slink, "_", "#")) & "#QUARETRA9B#_" & sStatus & ".txt"
                        If File.Exists(statusfile) Then Exit Function
                        statusfile = ""
                    End If
                Loop
            End Using
        Next
    End Function

    ''' <summary>
    ''' Loads this link's saved answers, if it has any, and redraws every tile row (31 and 71
    ''' too) before the index is recalculated.
    ''' </summary>
    Sub GetExistingData()
        Dim sfile As String = statusfile(tLink.Text)
        If sfile = "" Then Exit Sub

        ReadInitialValuesFromFile(sfile)
        For i = 0 To 122
            For j = 0 To 5
                If dbutton(i, j) <> 0 Then ShowButtonDegree(i, j, 0)
            Next
            If dbuttonExtent(i) <> 0 Then ShowButtonExtent(i, dbuttonExtent(i))
        Next
        Calculate_VCI()
        writematrix()
    End Sub

    ''' <summary>
    ''' The previous link's end km and description become this link's start. The previous link is
    ''' the nearest lower PREFIX_NNN on the map, as PREV LINK steps; the last matching key wins.
    ''' </summary>
    Public Sub GetPreviousEndDistance()
        Dim ft As Integer = InStr(tLink.Text, "_")
        Dim SLinkPrior As String = ""
        Dim sfile As String
        Dim sval As String
        Dim nValue As Integer

        If ft <= 2 Then Exit Sub
        For fi = Val(Mid(tLink.Text, ft + 1)) - 1 To 1 Step -1
            For fcur = 1 To fMainGUI.nLinks
                If fMainGUI.gps_Link(fMainGUI.Links(fcur, 0)) = Mid(tLink.Text, 1, ft - 1) & "_" & Format(fi, "000") Then SLinkPrior = fMainGUI.gps_Link(fMainGUI.Links(fcur, 0))
            Next
            If SLinkPrior <> "" Then Exit For
        Next
        If SLinkPrior = "" Then Exit Sub

        sfile = statusfile(SLinkPrior)
        If sfile = "" Then Exit Sub
        tStatus.Text = "Reading from : " & sfile
        Using sr As New StreamReader(sfile)
            Do While sr.Peek <> -1
                sval = sr.ReadLine
                nValue = InStr(sval, "=")
                If nValue > 0 Then
                    If Mid(sval, 1, nValue - 1) = "End km" Then tStartkm.Text = Mid(sval, nValue + 1) : tStartkm.ForeColor = Color.Black
                    If Mid(sval, 1, nValue - 1) = "End Description" Then tStartDesc.Text = Mid(sval, nValue + 1) : tStartDesc.ForeColor = Color.Black
                End If
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' The link picked on the map starts a new link: its village, district, LM and length, then
    ''' any saved answers and the previous link's end.
    ''' </summary>
    Private Sub butGUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGUI.Click
        Dim nselectedlink As Long
        Dim str As String
        Dim nn As Integer
        bCancel = False
        fMainGUI.ShowDialog()
        If bCancel Then Exit Sub
        clean(0)

        If Mid(fMainGUI.LSelectedLink.Text, 1, 8) <> "No Link " Then tLink.Text = fMainGUI.LSelectedLink.Text Else tLink.Text = "Not Selected"
        If Mid(fMainGUI.LSelectedPlace.Text, 1, 8) <> "No Place" Then tVillageName.Text = fMainGUI.LSelectedPlace.Text Else tVillageName.Text = "Not Selected"
        tDistrict.Text = fMainGUI.labDistrict.Text

        nselectedlink = fMainGUI.nSelectedLink
        tStartkm.Text = "0.000"
        ' For example, a link length of 1250 shows as "1.250".
        If nselectedlink > 0 Then tEndkm.Text = Format(fMainGUI.Links(nselectedlink, 2) / 1000, "#0.000")

        ' "ABC-North\LINKS.shp" gives "North".
        str = sansSpace(fMainGUI.labLM.Text)
        nn = InStr(str, "LINKS.shp")
        If nn > 0 Then str = Mid(str, 1, nn - 2)
        nn = InStr(str, "-")
        If nn > 0 Then str = Trim(Mid(str, nn + 1))
        tLM.Text = str

        GetExistingData()
        GetPreviousEndDistance()
        ButNextLink.Enabled = True
        ButPrevLink.Enabled = True
    End Sub

    Private Sub ButPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPhoto.Click
        ' The folder and file name come from the link text, so a link must be chosen first.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then
            MsgBox("Please select a Link")
            Exit Sub
        End If
        If bUseCamera Then TakePhoto()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        tEndkm.Text = ltotalafstand.Text
    End Sub
End Class
