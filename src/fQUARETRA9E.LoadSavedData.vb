Imports System.IO

Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Strips tabs, CR, LF and spaces anywhere in the string, so "A B" becomes "AB". Both sides of
    ''' the status-file comparisons go through it.
    ''' </summary>
    Function sansSpace(ByVal s As String) As String
        s = Replace(s, vbTab, "")
        s = Replace(s, vbCr, "")
        s = Replace(s, vbLf, "")
        sansSpace = Replace(s, " ", "")
    End Function

    Private Function makejpgname(ByVal slink As String, ByVal x As Double) As String
        makejpgname = "Link_0000.000.jpg"
        If Trim(slink) = "" Then slink = "Link"
        ' "ABC_010" with 12.5 gives "ABC_010_0012.500.jpg".
        makejpgname = slink & "_" & Format(x, "0000.000") & ".jpg"
    End Function

    ''' <summary>
    ''' Saves the current camera frame as a JPEG in the link's own folder under Video\Front, named
    ''' by the distance shown.
    ''' </summary>
    Sub TakePhoto()
        Dim dirstr As String = fMain.tDataDirectoryData.Text & "\Video\Front\" & Trim(tLink.Text)
        Dim sName As String = "Link_0000.000.jpg"
        ' Val gives 0 while the label reads "Survey not Started".
        Dim nameval As Double = Val(ltotalafstand.Text)

        ' CreateDirectory makes every missing level, Video and Front included.
        Directory.CreateDirectory(dirstr)
        dirstr = Replace(dirstr, "\", Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar

        ' Bumps the distance by 0.001 until the name is free, so repeat photos at one spot are
        ' kept apart.
        Do
            sName = makejpgname(tLink.Text, nameval)
            If Not File.Exists(dirstr & sName) Then Exit Do
            nameval = nameval + 0.001
        Loop

        If fMain.VideoSourcePlayer1.IsRunning Then
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(dirstr & sName, fMain.jpgEncoder, fMain.myEncoderParameters)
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
    ''' Puts back the per-link answers that clean leaves and Save reads: the first button of every
    ''' option group (the designer's choice), every problem box unchecked, and the road name and
    ''' comments emptied. Save writes a group's last value when none is checked, so one stays on.
    ''' </summary>
    Sub StartValues()
        For Each rb As RadioButton In {rbRC1, rbTR1, rbGR1, rbTE1, rbRT1, rbMO1, rbMQ1, rbMS1, rbGD1, rbEP1, rbLT1, rbES1, rbSQ1, rbRQ1, rbTY1, rbSA1, rbDO1, rbDS1, rbOPC1}
            rb.Checked = True
        Next
        For Each cb As CheckBox In {cbMQ1, cbMQ2, cbMQ3, cbMQ4, cbSQ1, cbSQ2, cbSQ3, cbRQ1, cbRQ2, cbRQ3, cbRQ4, cbRQ5, cbRQ6, cbRQ7, _
                                    cbTY1, cbTY2, cbTY3, cbTY4, cbTY5, cbTY6, cbSA1, cbSA2, cbSA3, cbSA4, cbDO1, cbDO2, cbDO3, cbDO4, _
                                    cbDS1, cbDS2, cbDS3, cbDS4, cbOP1, cbOP2, cbOP3, cbOP4}
            cb.Checked = False
        Next
        tRoadName.Text = ""
        tRoadComments.Text = ""
    End Sub

    ''' <summary>
    ''' Loads what butSave wrote: 123 rating lines for rows 0 to 122 (six degrees, then the
    ''' extent), then one "key=value" line each. Keys are matched whole. The date, time, the
    ''' distress summary lines and the VCI are not taken back; the grid is their source. A status
    ''' word (DONE, PART) stands for this link's own file in today's data folder.
    ''' </summary>
    Public Sub ReadInitialValuesFromFile(ByVal infilename As String)
        Dim OneLine As String
        Dim Bits() As String
        Dim nValue As Integer
        Dim sVal As String
        Dim sComments As String = ""
        Dim bComments As Boolean = False

        If InStr(infilename, ".txt") = 0 Then infilename = fMain.tDataDirectoryData.Text & "\" & Trim(Replace(tLink.Text, "_", "#")) & "#QUARETRA9E#_" & UCase(infilename) & ".txt"
        tStatus.Text = "Reading from : " & infilename

        Using objReader As New StreamReader(infilename)
            For i As Integer = 0 To 122
                Bits = Split(objReader.ReadLine(), ",")
                For j As Integer = 0 To 5
                    dbutton(i, j) = Val(Bits(j))
                Next j
                dbuttonExtent(i) = Val(Bits(6))
            Next i

            OneLine = objReader.ReadLine()
            Do While Not OneLine Is Nothing
                nValue = InStr(OneLine, "=")
                If bComments And Mid(OneLine, 1, 4) <> "VCI=" Then
                    ' The comments box is multiline, so its text runs on up to the VCI line.
                    sComments = sComments & vbCrLf & OneLine
                ElseIf nValue > 0 Then
                    bComments = False
                    sVal = Mid(OneLine, nValue + 1)
                    Select Case Mid(OneLine, 1, nValue - 1)
                        Case "District" : tDistrict.Text = sVal
                        Case "Local Municipality" : tLM.Text = sVal
                        Case "Link Name" : tLink.Text = sVal
                        Case "Road No" : setplaceholder(tRoadNo, sVal, "Road No")
                        Case "Road Name" : tRoadName.Text = sVal
                        Case "Road Comments" : tRoadComments.Text = sVal
                        Case "Village Name" : tVillageName.Text = sVal
                        Case "Start km" : setplaceholder(tStartkm, sVal, "Start km")
                        Case "Start Description" : setplaceholder(tStartDesc, sVal, "Start Description")
                        Case "End km" : setplaceholder(tEndkm, sVal, "End km")
                        Case "End Description" : setplaceholder(tEndDesc, sVal, "End Description")
                        Case "Route Class" : setradio({rbRC1, rbRC2, rbRC3, rbRC4, rbRC5}, sVal)
                        Case "Traffic" : setradio({rbTR1, rbTR2, rbTR3, rbTR4, rbTR5}, sVal)
                        Case "Gradient" : setradio({rbGR1, rbGR2, rbGR3}, sVal)
                        Case "Terrain" : setradio({rbTE1, rbTE2, rbTE3}, sVal)
                        Case "Road Type" : setradio({rbRT1, rbRT2, rbRT3}, sVal)
                        Case "Moist" : setradio({rbMO1, rbMO2, rbMO3}, sVal)
                        Case "Assessor" : tAssessor.Text = sVal
                        Case "Road Width" : tRoadWidth.Text = sVal
                        Case "Material Quality" : setradio({rbMQ1, rbMQ2, rbMQ3, rbMQ4, rbMQ5}, sVal)
                        Case "Material Quality (Problem)" : setchecks({cbMQ1, cbMQ2, cbMQ3, cbMQ4}, sVal)
                        Case "Maximum Size" : setradio({rbMS1, rbMS2, rbMS3, rbMS4}, sVal)
                        Case "Grading" : setradio({rbGD1, rbGD2, rbGD3}, sVal)
                        Case "Estimated PI" : setradio({rbEP1, rbEP2, rbEP3}, sVal)
                        Case "Layer Thickness" : setradio({rbLT1, rbLT2, rbLT3, rbLT4, rbLT5}, sVal)
                        Case "Exposed Subgrade" : setradio({rbES1, rbES2, rbES3, rbES4}, sVal)
                        Case "Subgrade Quality" : setradio({rbSQ1, rbSQ2, rbSQ3}, sVal)
                        Case "Subgrade Quality (Problem)" : setchecks({cbSQ1, cbSQ2, cbSQ3}, sVal)
                        Case "Roughness" : setradio({rbRQ1, rbRQ2, rbRQ3, rbRQ4, rbRQ5}, sVal)
                        Case "Roughness (Problem)" : setchecks({cbRQ1, cbRQ2, cbRQ3, cbRQ4, cbRQ5, cbRQ6, cbRQ7}, sVal)
                        Case "Trafficibility" : setradio({rbTY1, rbTY2, rbTY3, rbTY4, rbTY5}, sVal)
                        Case "Trafficibility (Problem)" : setchecks({cbTY1, cbTY2, cbTY3, cbTY4, cbTY5, cbTY6}, sVal)
                        Case "Safety" : setradio({rbSA1, rbSA2, rbSA3, rbSA4, rbSA5}, sVal)
                        Case "Safety (Problem)" : setchecks({cbSA1, cbSA2, cbSA3, cbSA4}, sVal)
                        Case "Drainage: On the road" : setradio({rbDO1, rbDO2, rbDO3, rbDO4, rbDO5}, sVal)
                        Case "Drainage: On the road (Problem)" : setchecks({cbDO1, cbDO2, cbDO3, cbDO4}, sVal)
                        Case "Drainage: Side of the road" : setradio({rbDS1, rbDS2, rbDS3, rbDS4, rbDS5}, sVal)
                        Case "Drainage: Side of the road (Problem)" : setchecks({cbDS1, cbDS2, cbDS3, cbDS4}, sVal)
                        Case "Overall Pavement Condition" : setradio({rbOPC1, rbOPC2, rbOPC3, rbOPC4, rbOPC5}, sVal)
                        Case "Comments" : sComments = sVal : bComments = True
                    End Select
                End If
                OneLine = objReader.ReadLine()
            Loop
        End Using
        setplaceholder(tAttentionOther, sComments, "Enter any relevant information about road attention here")
    End Sub

    ''' <summary>
    ''' An empty value puts the box's dark blue prompt back; any other value is shown in black.
    ''' </summary>
    Private Sub setplaceholder(ByVal c As Control, ByVal sval As String, ByVal sprompt As String)
        If sval = "" Then
            c.ForeColor = Color.DarkBlue
            c.Text = sprompt
        Else
            c.ForeColor = Color.Black
            c.Text = sval
        End If
    End Sub

    ''' <summary>
    ''' Checks the button of the group whose trimmed text is the saved value.
    ''' </summary>
    Private Sub setradio(ByVal rbs() As RadioButton, ByVal sval As String)
        For Each rb As RadioButton In rbs
            If Trim(rb.Text) = sval Then rb.Checked = True
        Next
    End Sub

    ''' <summary>
    ''' The saved value is a comma list of the trimmed texts of the checked boxes.
    ''' </summary>
    Private Sub setchecks(ByVal cbs() As CheckBox, ByVal sval As String)
        For Each cb As CheckBox In cbs
            cb.Checked = (Array.IndexOf(Split(sval, ","), Trim(cb.Text)) > -1)
        Next
    End Sub

    ''' <summary>
    ''' Finds a link's saved QUARETRA9E file through StatusA.txt: a DONE row first, then a PART row,
    ''' matched on village and link. The row's date names the folder under \data. Gives "" when
    ''' there is no such row or file.
    ''' </summary>
    Function findsavedfile(ByVal slink As String) As String
        Dim txsplit() As String
        Dim sfile As String
        Dim pos As Integer = InStr(fMain.tDataDirectoryData.Text, "\data")
        Dim QUARETRA9EDataDirectory_StatusFile As String = Application.StartupPath & "\StatusA.txt"

        findsavedfile = ""
        If pos = 0 Or Not File.Exists(QUARETRA9EDataDirectory_StatusFile) Then Exit Function
        For Each sStatus As String In {"DONE", "PART"}
            Using sr As New StreamReader(QUARETRA9EDataDirectory_StatusFile)
                Do While sr.Peek() <> -1
                    txsplit = Split(sansSpace(sr.ReadLine()), ",")
                    ' The header and blank lines have fewer than nine fields and are passed over.
                    If UBound(txsplit) >= 8 AndAlso txsplit(4) = "QUARETRA9E" AndAlso txsplit(7) = sStatus AndAlso _
                       txsplit(2) = sansSpace(tVillageName.Text) AndAlso txsplit(3) = sansSpace(slink) Then
                        sfile = Mid(fMain.tDataDirectoryData.Text, 1, pos - 1) & "\data\" & txsplit(8) & "\" & Trim(Replace(slink, "_", "#")) & "#QUARETRA9E#_" & sStatus & ".txt"
                        If File.Exists(sfile) Then Return sfile
                    End If
                Loop
            End Using
        Next
    End Function

    ''' <summary>
    ''' Loads the link's own saved answers, if StatusA.txt lists it as DONE or PART, and redraws
    ''' the tiles and the VCI from them.
    ''' </summary>
    Sub GetExistingData()
        Dim sfile As String = findsavedfile(tLink.Text)
        If sfile = "" Then Exit Sub

        ReadInitialValuesFromFile(sfile)
        For s2 As Integer = 0 To 22
            For imethod As Integer = 0 To 5
                If dbutton(s2, imethod) <> 0 Then ShowButtonDegree(s2, imethod, 0)
            Next
            If dbuttonExtent(s2) <> 0 Then ShowButtonExtent(s2, dbuttonExtent(s2))
        Next
        Call Calculate_VCI()
        writematrix()
    End Sub

    ''' <summary>
    ''' Carries the end km and end description of the previous link's saved file over as this
    ''' link's start. The previous link is the nearest lower number of the same road on the map,
    ''' as PREV LINK finds it: "RD12_005" looks for "RD12_004", then "RD12_003" and so on.
    ''' </summary>
    Public Sub GetPreviousEndDistance()
        Dim lpos As Integer = InStr(tLink.Text, "_")
        Dim sRoadLinks As New List(Of String)
        Dim SLinkPrior As String = ""
        Dim sfile As String
        Dim sval As String
        Dim nValue As Integer

        If lpos <= 2 Then Exit Sub
        For volns As Long = 1 To fMainGUI.nLinks
            sval = fMainGUI.gps_Link(fMainGUI.Links(volns, 0))
            If Mid(sval, 1, lpos) = Mid(tLink.Text, 1, lpos) Then sRoadLinks.Add(sval)
        Next
        For nEvents As Integer = Val(Mid(tLink.Text, lpos + 1)) - 1 To 1 Step -1
            If sRoadLinks.Contains(Mid(tLink.Text, 1, lpos) & Format(nEvents, "000")) Then
                SLinkPrior = Mid(tLink.Text, 1, lpos) & Format(nEvents, "000")
                Exit For
            End If
        Next
        If SLinkPrior = "" Then Exit Sub

        sfile = findsavedfile(SLinkPrior)
        If sfile = "" Then Exit Sub
        Using sr As New StreamReader(sfile)
            Do While sr.Peek <> -1
                sval = sr.ReadLine
                nValue = InStr(sval, "=")
                If nValue > 0 Then
                    If Mid(sval, 1, nValue - 1) = "End km" Then setplaceholder(tStartkm, Format(Val(Mid(sval, nValue + 1)), "#0.000"), "Start km")
                    If Mid(sval, 1, nValue - 1) = "End Description" Then setplaceholder(tStartDesc, Mid(sval, nValue + 1), "Start Description")
                End If
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Opens the map; the link, village and district picked there become this form's, then any
    ''' saved answers of that link and the previous link's end are loaded.
    ''' </summary>
    Private Sub butGUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGUI.Click
        Dim nn As Integer
        Dim str As String

        bCancel = False
        fMainGUI.ShowDialog()
        ' Cancel keeps the current form contents.
        If bCancel Then Exit Sub
        clean(0)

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
        If fMainGUI.nSelectedLink > 0 Then
            tEndkm.Text = Format(fMainGUI.Links(fMainGUI.nSelectedLink, 2) / 1000, "#0.000")
        End If

        ' "D-AREA_LINKS.shp" gives "AREA"; a plain LM name is kept as it is.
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
End Class
