Imports System.IO

Partial Public Class fQUARETRA9D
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

    ''' <summary>
    ''' For example, link "R_12" at 1.25 gives "R_12_0001.250.jpg". A blank link uses "Link".
    ''' </summary>
    Private Function makejpgname(ByVal slink As String, ByVal x As Double) As String
        If Trim(slink) = "" Then slink = "Link"
        makejpgname = slink & "_" & Format(x, "0000.000") & ".jpg"
    End Function

    ''' <summary>
    ''' Saves the camera's current frame as a JPEG under Video\Front\&lt;link&gt; in the data
    ''' directory, named by the distance, which is raised by 0.001 until the name is free.
    ''' </summary>
    Sub TakePhoto()
        Dim dirstr As String = fMain.tDataDirectoryData.Text & "\Video\Front\" & Trim(tLink.Text)
        Dim sName As String
        ' "Survey not Started" gives Val 0, so names start from 0 before a survey runs.
        Dim nameval As Double = Val(ltotalafstand.Text)

        ' CreateDirectory makes every missing level, each link gets its own folder.
        Directory.CreateDirectory(dirstr)
        dirstr = dirstr & "\"

        Do
            sName = makejpgname(tLink.Text, nameval)
            If File.Exists(dirstr & sName) Then
                nameval = nameval + 0.001
            Else
                Exit Do
            End If
        Loop

        If fMain.VideoSourcePlayer1.IsRunning Then
            ' Image.Save takes the path as it is, so it gets the platform's separator.
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(Replace(dirstr & sName, "\", Path.DirectorySeparatorChar), fMain.jpgEncoder, fMain.myEncoderParameters)
            tStatus.Text = "Captured Image to : " & dirstr & sName
        End If
    End Sub

    Private Sub ButPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPhoto.Click
        ' The folder and file name come from the link text, so a link must be chosen first.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then
            MsgBox("Please select a Link")
            Exit Sub
        End If

        If bUseCamera Then
            TakePhoto()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        tEndkm.Text = ltotalafstand.Text
    End Sub

    ''' <summary>
    ''' Puts the per-link answers that clean(0) leaves and butSave reads back to the designer's start
    ''' state: first choice of each radio group, no problem boxes, empty road name, comments and
    ''' block thickness, and "/" ratings.
    ''' </summary>
    Sub StartValues()
        rbRC1.Checked = True
        rbTR1.Checked = True
        rbGR1.Checked = True
        rbTE1.Checked = True
        rbBS1.Checked = True
        rbLP1.Checked = True
        rbCH1.Checked = True
        rbRQ1.Checked = True
        rbSkid1.Checked = True
        rbSD1.Checked = True
        rbSH0.Checked = True
        rbOPC1.Checked = True

        For Each cb As CheckBox In New CheckBox() {cbRQ1, cbRQ2, cbRQ3, cbRQ4, cbSD1, cbSD2, cbSD3, cbSD4, cbSD5, cbSH1, cbSH2, cbSH3, cbSH4, cbSH5, cbOP1, cbOP2, cbOP3, cbOP4, cbED1, cbED2, cbED3}
            cb.Checked = False
        Next

        tRoadName.Text = ""
        tRoadComments.Text = ""
        tBT.Text = ""

        ridingquality = "/"
        skidresistance = "/"
        surfacedrainage = "/"
        unpavedshouldercondition = "/"
        pavedshouldercondition = "/"
        overallpavement = "/"
    End Sub

    ''' <summary>
    ''' Checks the radio button whose saved value is v. values lists the saved value of each
    ''' button, comma-separated, in the order the buttons are given; an empty v unchecks them all.
    ''' </summary>
    Private Sub checkradio(ByVal v As String, ByVal values As String, ByVal ParamArray rb() As RadioButton)
        Dim vals() As String = Split(values, ",")
        For i As Integer = 0 To rb.Length - 1
            rb(i).Checked = (vals(i) = v)
        Next
    End Sub

    ''' <summary>
    ''' Checks each box whose trimmed text is in the comma-separated list v.
    ''' </summary>
    Private Sub checkboxes(ByVal v As String, ByVal ParamArray cb() As CheckBox)
        For Each c As CheckBox In cb
            c.Checked = Array.IndexOf(Split(v, ","), Trim(c.Text)) >= 0
        Next
    End Sub

    ''' <summary>
    ''' Reads back a file written by butSave: 123 grid rows into dbutton and dbuttonExtent, then the
    ''' "key=value" lines into the controls, keys matched whole. A bare status ("PART", "DONE") reads
    ''' the current link's file of that status in the data directory. The date stays today's.
    ''' </summary>
    Public Sub ReadInitialValuesFromFile(ByVal infilename As String)
        Dim OneLine As String
        Dim Bits() As String
        Dim sKey As String
        Dim sValue As String
        Dim nValue As Integer

        If InStr(infilename, ".txt") = 0 Then
            infilename = fMain.tDataDirectoryData.Text & "\" & Trim(Replace(tLink.Text, "_", "#")) & "#QUARETRA9D#_" & UCase(infilename) & ".txt"
        End If
        tStatus.Text = "Reading from : " & infilename

        Using objReader As New StreamReader(infilename)
            For i As Integer = 0 To 122
                Bits = Split(objReader.ReadLine(), ",")
                For j As Integer = 0 To 5
                    dbutton(i, j) = Val(Bits(j))
                Next
                dbuttonExtent(i) = Val(Bits(6))
            Next

            Do While objReader.Peek() <> -1
                OneLine = objReader.ReadLine()
                nValue = InStr(OneLine, "=")
                If nValue = 0 Then Continue Do
                sKey = Mid(OneLine, 1, nValue - 1)
                sValue = Mid(OneLine, nValue + 1)
                ' An empty value for a box with a prompt keeps the prompt clean(0) left.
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
                    Case "Route Class" : checkradio(sValue, "1,2,3,4,5", rbRC1, rbRC2, rbRC3, rbRC4, rbRC5)
                    Case "Traffic" : checkradio(sValue, "VL,L,M,H,VH", rbTR1, rbTR2, rbTR3, rbTR4, rbTR5)
                    Case "Gradient" : checkradio(sValue, "Flat,Medium,Steep", rbGR1, rbGR2, rbGR3)
                    Case "Terrain" : checkradio(sValue, "Flat,Rolling,Mount", rbTE1, rbTE2, rbTE3)
                    Case "Block Shape" : checkradio(sValue, "S-A,S-B,S-C", rbBS1, rbBS2, rbBS3)
                    Case "Lay Pattern" : checkradio(sValue, "HB,SB,BW,OT", rbLP1, rbLP2, rbLP3, rbLP4)
                    Case "Chamfer" : checkradio(sValue, "45,R,90", rbCH1, rbCH2, rbCH3)
                    Case "Block Thickness" : tBT.Text = sValue
                    Case "Assessor" : tAssessor.Text = sValue
                    Case "Road Width" : tRoadWidth.Text = sValue : roadwidth = sValue
                    Case "Spalled/Cracked/Broken Blocks (Extent)" : dbuttonExtent(8) = Val(sValue)
                    Case "Block Surface Integrity (Durability) (Extent)" : dbuttonExtent(9) = Val(sValue)
                    Case "Loss of Jointing Sand (Extent)" : dbuttonExtent(10) = Val(sValue)
                    Case "Edge Restraint/Anchor Beam Damage (Extent)" : dbuttonExtent(11) = Val(sValue)
                    Case "Rutting (Extent)" : dbuttonExtent(12) = Val(sValue)
                    Case "Pothole/Patching/Reinstatements (Extent)" : dbuttonExtent(13) = Val(sValue)
                    Case "Undulation/Shoving (Extent)" : dbuttonExtent(14) = Val(sValue)
                    Case "Roughness" : checkradio(sValue, "1,2,3,4,5", rbRQ1, rbRQ2, rbRQ3, rbRQ4, rbRQ5)
                    Case "Roughness (Problem)" : checkboxes(sValue, cbRQ1, cbRQ2, cbRQ3, cbRQ4)
                    Case "Skid Resistance" : checkradio(sValue, "1,2,3,4,5", rbSkid1, rbSkid2, rbSkid3, rbSkid4, rbSkid5)
                    Case "Surface Drainage" : checkradio(sValue, "1,2,3,4,5", rbSD1, rbSD2, rbSD3, rbSD4, rbSD5)
                    Case "Surface Drainage (Problem)" : checkboxes(sValue, cbSD1, cbSD2, cbSD3, cbSD4, cbSD5)
                    Case "Shoulders (Unpaved)" : checkradio(sValue, "None,1,2,3,4,5", rbSH0, rbSH1, rbSH2, rbSH3, rbSH4, rbSH5)
                    Case "Shoulders (Unpaved)(Problem)" : checkboxes(sValue, cbSH1, cbSH2, cbSH3, cbSH4, cbSH5)
                    Case "Overall Pavement Condition" : checkradio(sValue, "1,2,3,4,5", rbOPC1, rbOPC2, rbOPC3, rbOPC4, rbOPC5)
                    Case "Other Problems" : checkboxes(sValue, cbOP1, cbOP2, cbOP3, cbOP4)
                    Case "Comments" : If sValue <> "" Then tAttentionOther.Text = sValue : tAttentionOther.ForeColor = Color.Black
                End Select
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Looks the link up in StatusA.txt as QUARETRA9D of the current village, a DONE line first,
    ''' then a PART line, and gives its saved file under data\&lt;date of the save&gt;, or "" when
    ''' there is none.
    ''' </summary>
    Function savedfilename(ByVal slink As String) As String
        Dim fn As String = Application.StartupPath & "\StatusA.txt"
        Dim txsplit() As String
        Dim pos As Integer = InStr(fMain.tDataDirectoryData.Text, "\data")

        savedfilename = ""
        If Not File.Exists(fn) Or pos = 0 Then Exit Function

        For Each status As String In New String() {"DONE", "PART"}
            Using sr As New StreamReader(fn)
                Do While sr.Peek() <> -1
                    txsplit = Split(sansSpace(sr.ReadLine()), ",")
                    If UBound(txsplit) < 8 Then Continue Do
                    If (Trim(txsplit(4)) = "QUARETRA9D" And Trim(txsplit(7)) = status And Trim(txsplit(2)) = sansSpace(tVillageName.Text) And Trim(txsplit(3)) = sansSpace(slink)) Then
                        savedfilename = Mid(fMain.tDataDirectoryData.Text, 1, pos - 1) & "\data\" & txsplit(8) & "\" & Trim(Replace(slink, "_", "#")) & "#QUARETRA9D#_" & status & ".txt"
                        If File.Exists(savedfilename) Then Exit Function
                        savedfilename = ""
                    End If
                Loop
            End Using
        Next
    End Function

    ''' <summary>
    ''' Loads the saved answers of the current link, if the status file lists them as DONE or PART,
    ''' and redraws the tiles and the VCI from them.
    ''' </summary>
    Sub GetExistingData()
        Dim sfile As String = savedfilename(tLink.Text)
        If sfile = "" Then Exit Sub

        ReadInitialValuesFromFile(sfile)
        For i As Integer = 0 To 22
            For j As Integer = 0 To 5
                If dbutton(i, j) <> 0 Then ShowButtonDegree(i, j, 0)
            Next
            If dbuttonExtent(i) <> 0 Then ShowButtonExtent(i, dbuttonExtent(i))
        Next
        Calculate_VCI()
        writematrix()
    End Sub

    ''' <summary>
    ''' Carries the end km and end description of the prior link's saved file forward as this
    ''' link's start. The prior link is the nearest lower road_NNN on the map, the one PREV LINK
    ''' steps to.
    ''' </summary>
    Public Sub GetPreviousEndDistance()
        Dim j As Integer = InStr(tLink.Text, "_")
        Dim sroad As String = Mid(tLink.Text, 1, j) ' road and "_"
        Dim nlink As Integer = Val(Mid(tLink.Text, j + 1))
        Dim nprior As Integer = 0
        Dim n As Integer
        Dim sfile As String
        Dim sline As String

        If j <= 2 Then Exit Sub
        For k As Long = 1 To fMainGUI.nLinks
            n = Val(Mid(fMainGUI.gps_Link(fMainGUI.Links(k, 0)), j + 1))
            If fMainGUI.gps_Link(fMainGUI.Links(k, 0)) = sroad & Format(n, "000") And n < nlink And n > nprior Then nprior = n
        Next
        If nprior = 0 Then Exit Sub

        sfile = savedfilename(sroad & Format(nprior, "000"))
        If sfile = "" Then Exit Sub

        tStatus.Text = "Reading from : " & sfile
        Using sr As New StreamReader(sfile)
            Do While sr.Peek() <> -1
                sline = sr.ReadLine()
                If Mid(sline, 1, 7) = "End km=" Then tStartkm.Text = Mid(sline, 8) : tStartkm.ForeColor = Color.Black
                If Mid(sline, 1, 16) = "End Description=" And Len(sline) > 16 Then tStartDesc.Text = Mid(sline, 17) : tStartDesc.ForeColor = Color.Black
            Loop
        End Using
    End Sub

    Private Sub butGUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGUI.Click
        Dim nlink As Long
        Dim slm As String
        Dim nnn As Integer

        ' The map's Done does not clear this form's flag, so an earlier Cancel is forgotten here.
        bCancel = False
        fMainGUI.ShowDialog()

        ' clean(0) runs only after this check, so cancelling the map keeps the current form
        ' contents.
        If bCancel Then
            Exit Sub
        End If

        nlink = fMainGUI.nSelectedLink

        clean(0)

        ' "Not Selected" is the value the next and previous buttons test for before they step.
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

        tStartkm.Text = "0.000"
        If nlink > 0 Then
            ' The link length is divided by 1000, so 1234 shows as "1.234".
            tEndkm.Text = Format(fMainGUI.Links(nlink, 2) / 1000, "#0.000")
        End If

        ' "D-AREA_LINKS.shp" gives "AREA": the character before "LINKS.shp" is dropped, then the
        ' text after the first "-" is kept.
        slm = sansSpace(fMainGUI.labLM.Text)
        nnn = InStr(slm, "LINKS.shp")
        If nnn > 0 Then
            slm = Mid(slm, 1, nnn - 2)
        End If
        nnn = InStr(slm, "-")
        If nnn > 0 Then
            slm = Trim(Mid(slm, nnn + 1))
        End If
        tLM.Text = slm

        GetExistingData()
        GetPreviousEndDistance()
        ButNextLink.Enabled = True
        ButPrevLink.Enabled = True
    End Sub
End Class
