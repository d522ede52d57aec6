Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public bCancel As Boolean = False
    Public SelectedDM As String = "None"
    Public SelectedLM As String = "None"
    Public SelectedLMs As String = "None"
    Public configfile As String = Application.StartupPath & "\resources\configtmh12.cfg"
    Public curEvaluator As String = "None"
    Public curRoadWidth As String = "None"
    Public curcType As String = "None"
    Public sListLinksBMS(0) As String
    Public nListLinksBMS As Integer = 0
    Public sListBridges_2BS(0) As String
    Public nListBridges_2BS As Integer = 0
    Public sListMC_2BS(0) As String
    Public nListMC_2BS As Integer = 0
    Public sListLC_2BS(0) As String
    Public nListLC_2BS As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Evaluator, Road Width, Road Type, DM, LM and LMs of the shared config go into the cur* and
    ''' Selected* members, which fMainGUI reads and writes back; the form has no boxes for them.
    ''' </summary>
    Private Sub readconfig()
        Using configreader As StreamReader = New StreamReader(configfile)
            Dim line As String = configreader.ReadLine
            Do While line IsNot Nothing
                ' Keys are matched anywhere in the line, as in the sibling forms. "LMs=" does not
                ' contain "LM=" because of the s.
                If line.IndexOf("Evaluator=") > -1 Then
                    curEvaluator = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Road Width=") > -1 Then
                    curRoadWidth = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Road Type=") > -1 Then
                    curcType = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("DM=") > -1 Then
                    SelectedDM = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("LM=") > -1 Then
                    SelectedLM = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("LMs=") > -1 Then
                    SelectedLMs = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                line = configreader.ReadLine
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Reads the three structure lists shipped next to the program (Shapes\Bridges_2BS.txt,
    ''' Shapes\MC_2BS.txt, Shapes\LC_2BS.txt) into the 1-based sList*_2BS arrays, and every
    ''' distinct "district,LM,link" of their rows into sListLinksBMS.
    ''' </summary>
    Private Sub readstructures()
        nListLinksBMS = 0
        ReDim sListLinksBMS(0)
        nListBridges_2BS = readlist(Application.StartupPath & "\Shapes\Bridges_2BS.txt", sListBridges_2BS)
        nListMC_2BS = readlist(Application.StartupPath & "\Shapes\MC_2BS.txt", sListMC_2BS)
        nListLC_2BS = readlist(Application.StartupPath & "\Shapes\LC_2BS.txt", sListLC_2BS)
    End Sub

    ''' <summary>
    ''' One structure a line: district,LM,place,link, then anything. A missing file gives an empty
    ''' list. A line with fewer than four fields is left out, because fMainGUI reads field 3 of
    ''' every entry. Returns the count.
    ''' </summary>
    Private Function readlist(ByVal sFile As String, ByRef sList() As String) As Integer
        Dim n As Integer = 0
        Dim ss() As String
        Dim sKey As String
        ReDim sList(0)
        If Not File.Exists(sFile) Then Return 0
        For Each line As String In File.ReadAllLines(sFile)
            ss = Split(line, ",")
            If ss.Length >= 4 Then
                n = n + 1
                ReDim Preserve sList(n)
                sList(n) = line
                sKey = ss(0) & "," & ss(1) & "," & ss(3)
                If Array.IndexOf(sListLinksBMS, sKey, 1) < 0 Then
                    nListLinksBMS = nListLinksBMS + 1
                    ReDim Preserve sListLinksBMS(nListLinksBMS)
                    sListLinksBMS(nListLinksBMS) = sKey
                End If
            End If
        Next
        Return n
    End Function

    Private Sub fQUARETRA19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        readconfig()
        readstructures()
    End Sub

    ''' <summary>
    ''' The link and place picked on the map go into the road and village boxes of the structure
    ''' whose tab is shown. Cancel on the map leaves them as they are.
    ''' </summary>
    Private Sub butGUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGUI.Click
        Dim sLink As String
        Dim sPlace As String
        bCancel = False
        fMainGUI.ShowDialog()
        If bCancel Then Exit Sub

        If Mid(fMainGUI.LSelectedLink.Text, 1, 8) <> "No Link " Then
            sLink = fMainGUI.LSelectedLink.Text
        Else
            sLink = "Not Selected"
        End If

        If Mid(fMainGUI.LSelectedPlace.Text, 1, 8) <> "No Place" Then
            sPlace = fMainGUI.LSelectedPlace.Text
        Else
            sPlace = "Not Selected"
        End If

        If TabControl2.SelectedTab Is TabPage6 Then
            tB_GI_LD_RNr.Text = sLink
            tB_Village.Text = sPlace
        ElseIf TabControl2.SelectedTab Is TabPage7 Then
            tMC_GI_RN.Text = sLink
            tMC_Village.Text = sPlace
        ElseIf TabControl2.SelectedTab Is TabPage8 Then
            tLC_GI_RNr.Text = sLink
            tLC_Village.Text = sPlace
        End If
    End Sub

    ''' <summary>
    ''' fMain's GPS position into one tab's six boxes, split into degrees, minutes and seconds as
    ''' the map's right-click does. For 28.5125, Int gives 28, 0.5125*60 = 30.75 gives 30, and
    ''' 0.75*60 gives 45.00.
    ''' </summary>
    Private Sub GetFromGPS(ByVal tLonDD As TextBox, ByVal tLonMM As TextBox, ByVal tLonSS As TextBox, ByVal tLatDD As TextBox, ByVal tLatMM As TextBox, ByVal tLatSS As TextBox)
        Dim latD As Double
        Dim lonD As Double

        ' Math.Abs drops the sign, so latD and lonD hold no hemisphere. Non-numeric text gives 0.
        latD = Math.Abs(Val(fMain.llat.Text))
        lonD = Math.Abs(Val(fMain.llon.Text))

        If fMain.bUseGPS = True Then
            tLonDD.Text = Format(Int(lonD), "#0")
            tLonMM.Text = Format(Int((lonD - Int(lonD)) * 60), "#0")
            tLonSS.Text = Format((((lonD - Int(lonD)) * 60) - Int((lonD - Int(lonD)) * 60)) * 60, "#0.00")
            tLatDD.Text = Format(Int(latD), "#0")
            tLatMM.Text = Format(Int((latD - Int(latD)) * 60), "#0")
            tLatSS.Text = Format((((latD - Int(latD)) * 60) - Int((latD - Int(latD)) * 60)) * 60, "#0.00")
        Else
            MsgBox("GPS Unit not connected")
        End If
    End Sub

    Private Sub butBR_GetFromGPS_Click(sender As Object, e As EventArgs) Handles butBR_GetFromGPS.Click
        GetFromGPS(tB_GI_GPS_LON_DD, tB_GI_GPS_LON_MM, tB_GI_GPS_LON_SS, tB_GI_GPS_LAT_DD, tB_GI_GPS_LAT_MM, tB_GI_GPS_LAT_SS)
    End Sub

    Private Sub butMC_GetFromGPS_Click(sender As Object, e As EventArgs) Handles butMC_GetFromGPS.Click
        GetFromGPS(tMC_GI_GPS_Lon_DD, tMC_GI_GPS_Lon_MM, tMC_GI_GPS_Lon_SS, tMC_GI_GPS_Lat_DD, tMC_GI_GPS_Lat_MM, tMC_GI_GPS_Lat_SS)
    End Sub

    Private Sub butLC_GetFromGPS_Click(sender As Object, e As EventArgs) Handles butLC_GetFromGPS.Click
        GetFromGPS(tLC_GI_GPS_LON_DD, tLC_GI_GPS_LON_MM, tLC_GI_GPS_LON_SS, tLC_GI_GPS_LAT_DD, tLC_GI_GPS_LAT_MM, tLC_GI_GPS_LAT_SS)
    End Sub

    Private Sub GetSketchClip(ByVal pic As PictureBox)
        ' Without this check the image would be replaced with Nothing when the clipboard holds no
        ' picture.
        If (My.Computer.Clipboard.ContainsImage) Then
            pic.Image = My.Computer.Clipboard.GetImage
        Else
            MsgBox("Clipboard is Empty")
        End If
    End Sub

    Private Sub GetSketchFile(ByVal pic As PictureBox)
        Dim openFileDialog1 As New OpenFileDialog
        openFileDialog1.InitialDirectory = "c:\Visuals\BMS\Bridges\Sketches\"
        openFileDialog1.Filter = "jpegs|*.jpg|gifs|*.gif|Bitmaps|*.bmp"
        ' FilterIndex is 1-based, so jpegs is the first choice.
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True

        ' Cancel leaves the current sketch unchanged.
        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                'Display the image the user chose; the dialog gives a path of the platform.
                pic.Image = Image.FromFile(openFileDialog1.FileName)
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            End Try
        End If
    End Sub

    Private Sub ClearSketch(ByVal pic As PictureBox)
        pic.Image = Nothing
        ' Color.Empty drops the MintCream set in the designer, so the box takes the default
        ' background.
        pic.BackColor() = Color.Empty
        pic.Invalidate()
    End Sub

    Private Sub butB_GetSketch_Clip_Click(sender As Object, e As EventArgs) Handles butB_GetSketch_Clip.Click
        GetSketchClip(B_PicLocation)
    End Sub

    Private Sub butMC_GetSketch_Clip_Click(sender As Object, e As EventArgs) Handles butMC_GetSketch_Clip.Click
        GetSketchClip(MC_PicLocation)
    End Sub

    Private Sub butLC_GetSketch_Clip_Click(sender As Object, e As EventArgs) Handles butLC_GetSketch_Clip.Click
        GetSketchClip(LC_PicLocation)
    End Sub

    Private Sub butB_GetSketch_Click(sender As Object, e As EventArgs) Handles butB_GetSketch.Click
        GetSketchFile(B_PicLocation)
    End Sub

    Private Sub butMC_GetSketch_File_Click(sender As Object, e As EventArgs) Handles butMC_GetSketch_File.Click
        GetSketchFile(MC_PicLocation)
    End Sub

    Private Sub butLC_GetSketch_File_Click(sender As Object, e As EventArgs) Handles butLC_GetSketch_File.Click
        GetSketchFile(LC_PicLocation)
    End Sub

    Private Sub butPaint_Click(sender As Object, e As EventArgs) Handles butPaint1.Click, butPaint2.Click, butPaint3.Click
        ' Shell starts Paint and returns at once; nothing waits for it to close. Where there is no
        ' Paint (under Mono), the error is shown instead of ending the program.
        Try
            Shell("MSPaint", vbNormalFocus)
        Catch Ex As Exception
            MsgBox("Cannot start Paint. Original error: " & Ex.Message)
        End Try
    End Sub

    Private Sub butClearBPic_Click(sender As Object, e As EventArgs) Handles butClearBPic.Click
        ClearSketch(B_PicLocation)
    End Sub

    Private Sub butClearMCPic_Click(sender As Object, e As EventArgs) Handles butClearMCPic.Click
        ClearSketch(MC_PicLocation)
    End Sub

    Private Sub butClearLCPic_Click(sender As Object, e As EventArgs) Handles butClearLCPic.Click
        ClearSketch(LC_PicLocation)
    End Sub

    ''' <summary>
    ''' Every TextBox on a structure's tab page and on the pages inside it, in control order.
    ''' </summary>
    Private Function structureboxes(ByVal c As Control) As List(Of TextBox)
        Dim boxes As New List(Of TextBox)
        For Each cc As Control In c.Controls
            If TypeOf cc Is TextBox Then boxes.Add(cc)
            boxes.AddRange(structureboxes(cc))
        Next
        Return boxes
    End Function

    ''' <summary>
    ''' The record of one structure: &lt;data&gt;\&lt;number&gt;#QUARETRA19#&lt;BR|MC|LC&gt;.txt.
    ''' </summary>
    Private Function structurefile(ByVal sNr As String, ByVal sType As String) As String
        Return fMain.tDataDirectoryData.Text & "\" & Trim(sNr) & "#QUARETRA19#" & sType & ".txt"
    End Function

    ''' <summary>
    ''' Writes Name=Text for every TextBox of the structure's tab pages. Without a number typed
    ''' nothing is written.
    ''' </summary>
    Private Sub savestructure(ByVal page As TabPage, ByVal sNr As String, ByVal sType As String, ByVal sName As String)
        If Trim(sNr) = "" Then
            MsgBox("First type the " & sName & " Number")
            Exit Sub
        End If
        Using sw As New StreamWriter(structurefile(sNr, sType))
            For Each t As TextBox In structureboxes(page)
                sw.WriteLine(t.Name & "=" & t.Text)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Reads back what savestructure wrote for the typed number. A line that names no box of the
    ''' page is a further line of the multi-line box before it.
    ''' </summary>
    Private Sub recallstructure(ByVal page As TabPage, ByVal sNr As String, ByVal sType As String, ByVal sName As String)
        Dim boxes As List(Of TextBox)
        Dim t As TextBox
        Dim tLast As TextBox = Nothing
        Dim i As Integer
        If Trim(sNr) = "" Then
            MsgBox("First type the " & sName & " Number")
            Exit Sub
        End If
        If Not File.Exists(structurefile(sNr, sType)) Then
            MsgBox("No " & sName & " " & Trim(sNr) & " saved in " & fMain.tDataDirectoryData.Text)
            Exit Sub
        End If
        boxes = structureboxes(page)
        For Each line As String In File.ReadAllLines(structurefile(sNr, sType))
            i = InStr(line, "=")
            t = Nothing
            If i > 0 Then t = boxes.Find(Function(b) b.Name = Mid(line, 1, i - 1))
            If t IsNot Nothing Then
                t.Text = Mid(line, i + 1)
                tLast = t
            ElseIf tLast IsNot Nothing Then
                tLast.Text = tLast.Text & vbCrLf & line
            End If
        Next
    End Sub

    Private Sub clearstructure(ByVal page As TabPage)
        For Each t As TextBox In structureboxes(page)
            t.Text = ""
        Next
    End Sub

    Private Sub butSaveBR_Click(sender As Object, e As EventArgs) Handles butSaveBR.Click
        savestructure(TabPage6, tB_GI_BNr.Text, "BR", "Bridge")
    End Sub

    Private Sub butSave_MC_Click(sender As Object, e As EventArgs) Handles butSave_MC.Click
        savestructure(TabPage7, tMC_GI_CNr.Text, "MC", "Culvert")
    End Sub

    Private Sub butSave_LC_Click(sender As Object, e As EventArgs) Handles butSave_LC.Click
        savestructure(TabPage8, tLC_GI_CNr.Text, "LC", "Culvert")
    End Sub

    Private Sub butRecallBR_Click(sender As Object, e As EventArgs) Handles butRecallBR.Click
        recallstructure(TabPage6, tB_GI_BNr.Text, "BR", "Bridge")
    End Sub

    Private Sub butRecall_MC_Click(sender As Object, e As EventArgs) Handles butRecall_MC.Click
        recallstructure(TabPage7, tMC_GI_CNr.Text, "MC", "Culvert")
    End Sub

    Private Sub butRecall_LC_Click(sender As Object, e As EventArgs) Handles butRecall_LC.Click
        recallstructure(TabPage8, tLC_GI_CNr.Text, "LC", "Culvert")
    End Sub

    Private Sub butClearBR_Click(sender As Object, e As EventArgs) Handles butClearBR.Click
        clearstructure(TabPage6)
    End Sub

    Private Sub butClear_MC_Click(sender As Object, e As EventArgs) Handles butClear_MC.Click
        clearstructure(TabPage7)
    End Sub

    Private Sub butClear_LC_Click(sender As Object, e As EventArgs) Handles butClear_LC.Click
        clearstructure(TabPage8)
    End Sub

End Class
