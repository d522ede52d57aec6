''' <summary>
''' Windows form that finds finished road survey logs under a chosen folder, copies their
''' front-video images into a folder tree sorted by year and area, and totals surveyed kilometres by
''' municipality, survey standard and condition band. The user first picks a drive and folder, then
''' builds the folder tree, which fills ListFolders; the Go step scans those folders for files
''' ending "#_DONE.txt" and puts them in ListFiles, which both the build and summary steps read.
''' Building parses each log's key=value lines through AddToList, which keeps each list free of
''' duplicates and updates the current-value fields that name the target folders and the summary
''' row. The summary reparses the same files on its own, classifies each by file-name marker and
''' writes kilometre tables to List1.
''' </summary>
Public Class fSummaryQUARETRA9
    ''' <summary>
    ''' The current-value fields are set by AddToList and are never reset between files, so a log
    ''' that lacks a key reuses the value read from an earlier file in the same build run.
    ''' </summary>
    Private curDM As String
    Private curLM As String
    Private curVillage As String
    Private curQUARETRA As String
    Private curLink As String
    Private curDate As String
    Private curYear As String
    ''' <summary>
    ''' Root of the drive the application runs from, for example "C:\", so the TS data tree is
    ''' created at the top of that drive; paths are formed by appending "TS" directly, so the value
    ''' must end with a separator.
    ''' </summary>
    Private mRootPath As String = IO.Path.GetPathRoot(Application.StartupPath)
    'get all drives attached to Computer
    Public Function ListAllDrives() As String()
        'Uses Directory Class- accesses the GetLogicalDrives method to get names of drives
        Dim s() As String

        ' Returns root names such as "C:\", including drives that may not be ready; the Load
        ' handler filters those out.
        s = System.IO.Directory.GetLogicalDrives()

        Return s

    End Function

    Private Sub butGetMainDirectory_Click(sender As System.Object, e As System.EventArgs) Handles butGetMainDirectory.Click
        ' A drive must be chosen first, because it becomes the dialog's starting path.
        If cmbDrives.Text = "" Then Beep() : Exit Sub
        Dim s As String = "Not Selected"
        Dim fb As New System.Windows.Forms.FolderBrowserDialog
        fb.RootFolder = Environment.SpecialFolder.MyComputer
        fb.SelectedPath = cmbDrives.Text
        fb.Description = "Select Application Configuration Files Path"
        If fb.ShowDialog() = DialogResult.OK Then
            s = fb.SelectedPath
        End If
        ' A cancelled dialog leaves "Not Selected" in the box, which the tree-building step
        ' rejects.
        tMainPath.Text = s
    End Sub

    Private Sub butGo_Click(sender As System.Object, e As System.EventArgs) Handles butGo.Click
        Dim f As String
        Me.ListFiles.Items.Clear()
        ' ListFolders holds every folder visited by PopulateTreeView, so this finds the finished
        ' logs at every depth below the chosen path.
        For li = 0 To Me.ListFolders.Items.Count - 1
            ' Dir with a pattern starts a new search and Dir() with no argument returns the next
            ' match, so no other Dir call may run inside this loop.
            f = Dir(Me.ListFolders.Items(li) & "\*#_DONE.txt")
            Do While f <> ""
                Me.ListFiles.Items.Add(Me.ListFolders.Items(li) & "\" & f)
                f = Dir()
            Loop
            ' Lets the form repaint and respond to input while a long folder list is scanned.
            System.Windows.Forms.Application.DoEvents()
        Next
        Beep()
    End Sub

    ''' <summary>
    ''' A value set here replaces the drive root used by the build step, and it also needs a
    ''' trailing separator.
    ''' </summary>
    Public Property RootPath As String
        Get
            Return mRootPath
        End Get
        Set(value As String)
            mRootPath = value
        End Set
    End Property

    Private Sub fSummaryQUARETRA9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'populate combobox, then select first drive in combobox
        Dim s As String
        ' Only drives for which Directory.Exists is true are listed, which skips drives that are
        ' not ready.
        For Each s In ListAllDrives()
            'For each array element (drive) in the array
            If System.IO.Directory.Exists(s) = True Then
                'add the drive to the combobox
                Me.cmbDrives.Items.Add(s)
            End If

        Next
        ' Selects the first listed drive, which requires at least one drive to have passed the
        ' check.
        Me.cmbDrives.Text = Me.cmbDrives.Items(0)

    End Sub

    Private Sub TreeView1_BeforeCollapse(sender As System.Object, e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeCollapse

    End Sub

    Private Sub TreeView1_BeforeExpand(sender As System.Object, e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeExpand

    End Sub

    ''' <summary>
    ''' Walks the folder tree depth first, adding each folder's full path to ListFolders before its
    ''' subfolders, and mirrors the structure as TreeView nodes whose text is the full path.
    ''' </summary>
    Private Sub PopulateTreeView(ByVal dir As String, ByVal parentNode As TreeNode)
        ' The folder is recorded before it is read, so a folder that denies access is still listed
        ' and later scanned by the Go step.
        ListFolders.Items.Add(dir)
        Dim folder As String = String.Empty
        Try
            Dim folders As String() = IO.Directory.GetDirectories(dir)
            If folders.Length <> 0 Then
                Dim childNode As TreeNode = Nothing
                For Each folder In folders
                    childNode = New TreeNode(folder)
                    parentNode.Nodes.Add(childNode)
                    PopulateTreeView(folder, childNode)
                Next
            End If
        Catch ex As UnauthorizedAccessException
            ' Only access errors are caught; the denied folder gets a text child node and the walk
            ' continues with its siblings.
            parentNode.Nodes.Add(dir & ": Access Denied")
        End Try
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub butGetTreeStructure_Click(sender As System.Object, e As System.EventArgs) Handles butGetTreeStructure.Click
        ' Rejects both an empty path and the "Not Selected" text set when the folder dialog is
        ' cancelled.
        If tMainPath.Text = "" Or tMainPath.Text = "Not Selected" Then Beep() : Exit Sub
        Dim Drivelist As System.Collections.ObjectModel.ReadOnlyCollection(Of System.IO.DriveInfo)
        Drivelist = My.Computer.FileSystem.Drives
        Dim fname As String
        fname = Me.tMainPath.Text  'c:\TS etc
        ' Clearing both controls first means a rerun lists each folder once rather than appending
        ' to the old scan.
        Me.TreeView1.Nodes.Clear()
        Me.ListFolders.Items.Clear()
        Me.TreeView1.Nodes.Add(fname)
        PopulateTreeView(fname, Me.TreeView1.Nodes(0))
        Beep()
        Beep()
    End Sub

    ''' <summary>
    ''' Adds s to the list named by sList only if no equal item is already there, using a linear
    ''' search, and still sets the matching current-value field, so the last value passed in wins
    ''' even when it is a duplicate; an unrecognised list name does nothing.
    ''' </summary>
    Public Sub AddToList(ByVal sList As String, ByVal s As String)
        Dim bStatus As Boolean
        If sList = "DM" Then
            bStatus = False
            For li = 0 To Me.ListDM.Items.Count - 1
                If Me.ListDM.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListDM.Items.Add(s)
            End If
            curDM = s
        End If
        If sList = "LM" Then
            bStatus = False
            For li = 0 To Me.ListLM.Items.Count - 1
                If Me.ListLM.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListLM.Items.Add(s)
            End If
            curLM = s
        End If
        If sList = "Village" Then
            bStatus = False
            For li = 0 To Me.ListVillage.Items.Count - 1
                If Me.ListVillage.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListVillage.Items.Add(s)
            End If
            curVillage = s
        End If
        If sList = "QUARETRA" Then
            bStatus = False
            For li = 0 To Me.ListQUARETRA.Items.Count - 1
                If Me.ListQUARETRA.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListQUARETRA.Items.Add(s)
            End If
            curQUARETRA = s
        End If
        If sList = "Link" Then
            bStatus = False
            For li = 0 To Me.ListLink.Items.Count - 1
                If Me.ListLink.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListLink.Items.Add(s)
            End If
            curLink = s
        End If
        If sList = "Date" Then
            bStatus = False
            For li = 0 To Me.ListDate.Items.Count - 1
                If Me.ListDate.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListDate.Items.Add(s)
            End If
            curDate = s
            ' The year is the first four characters of the Date value. For example, a value
            ' starting "2016" files the images under <RootPath>TS\Data\2016.
            curYear = Mid(s, 1, 4)
        End If
        ' The Data list keeps its own duplicate check but sets no current-value field.
        If sList = "Data" Then
            bStatus = False
            For li = 0 To Me.ListData.Items.Count - 1
                If Me.ListData.Items(li) = s Then bStatus = True : Exit For
            Next
            If bStatus = False Then
                Me.ListData.Items.Add(s)
            End If
        End If
    End Sub

    Private Sub butBuildDatabase_Click(sender As System.Object, e As System.EventArgs) Handles butBuildDatabase.Click
        Dim fname As String
        ' Dir with the Directory attribute returns the name when the folder exists and an empty
        ' string when it does not, which drives each create-or-report pair below.
        If Dir(mRootPath & "TS", FileAttribute.Directory) = "" Then
            MkDir(mRootPath & "TS")
            Me.List1.Items.Add("Created " & mRootPath & "TS")
        Else
            Me.List1.Items.Add(mRootPath & "TS Existed")
        End If
        If Dir(mRootPath & "TS\Data", FileAttribute.Directory) = "" Then
            MkDir(mRootPath & "TS\Data")
            Me.List1.Items.Add("Created " & mRootPath & "TS\Data")
        Else
            Me.List1.Items.Add(mRootPath & "TS\Data Existed")
        End If
        Dim adm As String
        Dim LocFolder As String
        Dim li As Integer
        Dim sline As String
        ' Each log is processed in ListFiles order, and the folder names used for it come from
        ' whatever the current-value fields hold once its lines are read.
        For li = 0 To Me.ListFiles.Items.Count - 1
            fname = Me.ListFiles.Items(li)
            Using srp As New System.IO.StreamReader(fname)
                sline = srp.ReadLine()
                Do Until sline Is Nothing
                    ' All spaces are removed before matching, which is why keys are tested in
                    ' their joined form, for example "LocalMunicipality=" for a line written
                    ' "Local Municipality=".
                    sline = Trim(Replace(sline, " ", ""))
                    ' InStr returns the match position, so any nonzero result counts as found and
                    ' the key may appear anywhere in the line.
                    If InStr(sline, "District=") Then
                        AddToList("DM", Trim(Replace(sline, "District=", "")))
                    End If
                    If InStr(sline, "LocalMunicipality=") Then
                        AddToList("LM", Trim(Replace(sline, "LocalMunicipality=", "")))
                    End If
                    If InStr(sline, "VillageName=") Then
                        AddToList("Village", Trim(Replace(sline, "VillageName=", "")))
                    End If
                    If InStr(sline, "LinkName=") Then
                        AddToList("Link", Trim(Replace(sline, "LinkName=", "")))
                    End If
                    If InStr(sline, "Date=") Then
                        AddToList("Date", Trim(Replace(sline, "Date=", "")))
                    End If
                    ' Every raw line of every log, with spaces removed, also goes into ListData,
                    ' alongside the one summary row added per file.
                    ListData.Items.Add(sline)
                    sline = srp.ReadLine()
                Loop
            End Using

            ' The standard is taken from the file name, and the last match sets curQUARETRA.
            If InStr(fname, "QUARETRA9E") Then AddToList("QUARETRA", "QUARETRA9E")
            If InStr(fname, "QUARETRA9B") Then AddToList("QUARETRA", "QUARETRA9B")
            If InStr(fname, "QUARETRA9C") Then AddToList("QUARETRA", "QUARETRA9C")
            If InStr(fname, "QUARETRA9D") Then AddToList("QUARETRA", "QUARETRA9D")
            If InStr(fname, "QUARETRA12") Then AddToList("QUARETRA", "QUARETRA12")
            ' LocFolder keeps the trailing backslash, so it is the log's own folder ready for
            ' "Video\Front\" to be appended.
            Dim fp As Integer = InStrRev(fname, "\")
            If fp > 0 Then
                LocFolder = Mid(fname, 1, fp)
                'check folder and files, then create the year, province, DM, LM, village and link folders
                If Dir(LocFolder & "Video\Front\" & curLink, FileAttribute.Directory) <> "" Then
                    If Dir(LocFolder & "Video\Front\" & curLink & "\" & curLink & "*.jpg", FileAttribute.Normal) <> "" Then
                        ' Each level of
                        ' <root>TS\Data\<year>\Limpopo\<district>\<municipality>\<village>\<link>\Video\Front
                        ' is checked in turn so List1 reports every folder as created or existing.
                        adm = mRootPath & "TS\Data\" & curYear
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo"
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo" & "\" & curDM
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo" & "\" & curDM & "\" & curLM
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo" & "\" & curDM & "\" & curLM & "\" & curVillage
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo" & "\" & curDM & "\" & curLM & "\" & curVillage & "\" & curLink
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo" & "\" & curDM & "\" & curLM & "\" & curVillage & "\" & curLink & "\Video"
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If
                        '
                        adm = mRootPath & "TS\Data\" & curYear & "\" & "Limpopo" & "\" & curDM & "\" & curLM & "\" & curVillage & "\" & curLink & "\Video\Front"
                        ' After this step adm holds the Video\Front target folder, which the copy
                        ' loop below pastes into.
                        If Dir(adm, FileAttribute.Directory) = "" Then
                            MkDir(adm)
                            Me.List1.Items.Add("Created " & adm)
                        Else
                            Me.List1.Items.Add(adm & " Existed")
                        End If


                        Dim fname2 As String
                        Dim fCopy As String
                        Dim fPaste As String
                        ' Restarts the image search because the folder checks above have replaced
                        ' the search left by the earlier Dir call.
                        fname2 = Dir(LocFolder & "Video\Front\" & curLink & "\" & curLink & "*.jpg", FileAttribute.Normal)
                        Do While fname2 <> ""
                            fCopy = LocFolder & "Video\Front\" & curLink & "\" & fname2
                            fPaste = adm & "\" & fname2
                            If System.IO.File.Exists(fCopy) Then
                                ' Files already at the target are left untouched, so a rerun only
                                ' copies new images; File.Copy without overwrite would raise an
                                ' exception on an existing file.
                                If System.IO.File.Exists(fPaste) Then
                                Else
                                    System.IO.File.Copy(fCopy, fPaste)
                                End If
                            End If
                            fname2 = Dir()
                        Loop

                    End If
                End If
            End If
            ' Row layout: DM,LM,Village,QUARETRA,Link,Date,log path.
            AddToList("Data", curDM & "," & curLM & "," & curVillage & "," & curQUARETRA & "," & curLink & "," & curDate & "," & fname)
            System.Windows.Forms.Application.DoEvents()


        Next
        Beep() : Exit Sub

    End Sub

    ''' <summary>
    ''' Reparses every file in ListFiles, independently of the build step's fields, and adds each
    ''' file's absolute length, |end km - start km|, to a total per standard and municipality and,
    ''' for QUARETRA9 and QUARETRA12, to one of five condition bands.
    ''' </summary>
    Private Sub ButSummary_Click(sender As System.Object, e As System.EventArgs) Handles ButSummary.Click
        Me.ListQUARETRA9.Items.Clear()
        Me.ListQUARETRA12.Items.Clear()

        Me.List1.Items.Clear()
        Dim fname As String

        Dim sline As String
        Dim rdbyte As Double

        Dim status_startkm As Boolean
        Dim status_QUARETRA As Boolean
        Dim status_DM As Boolean
        '
        Dim TMHLM As Long           '"1" (quaretra 9), "2" (quaretra 12)
        Dim gravel_quantity As Long
        Dim gravel_quality As Long
        Dim road_profile As Long
        Dim riding_quality As Long
        Dim drainage_from_road As Long
        '
        Dim kmtot(3, 5) As Double '[QUARETRA,LM]
        ' "0" (NA), "1" (quaretra 9), "2" (quaretra 12)
        Dim kmtot_PVMT(3, 5, 5) As Double ' [QUARETRA,LM,PVMT]
        '
        Dim c_StartKM As Double
        Dim c_EndKM As Double
        '
        Dim LM(5) As String
        Dim QUARETRA(3) As String
        '
        Dim tLM As Integer
        '
        'initialize kmtot, kmtot_PVMT
        For tQUARETRA = 0 To 2
            For tLM = 0 To 4
                kmtot(tQUARETRA, tLM) = 0
            Next
        Next
        For tQUARETRA = 0 To 2
            For tLM = 0 To 4
                For tPVMT = 0 To 4
                    kmtot_PVMT(tQUARETRA, tLM, tPVMT) = 0
                Next
            Next
        Next

        ' Municipality names must match the log's value exactly after trimming, including case;
        ' any other value leaves the file under index 0, "NA".
        LM(0) = "NA"
        LM(1) = "MAKHADO"
        LM(2) = "MUSINA"
        LM(3) = "MUTALE"
        LM(4) = "THULAMELA"
        Dim lmw As Long
        QUARETRA(0) = "NA"
        QUARETRA(1) = "QUARETRA9"
        QUARETRA(2) = "QUARETRA12"
        Dim tl As Integer
        '
        For li = 0 To Me.ListFiles.Items.Count - 1
            ' Every per-file value is reset here, so unlike the build step nothing carries over
            ' from the previous log.
            TMHLM = 0
            lmw = 0
            c_StartKM = 0
            c_EndKM = 0
            status_startkm = False
            status_QUARETRA = False
            status_DM = False
            ' A QUARETRA9 log without a "VCI=" line keeps 0 and falls into the lowest band.
            rdbyte = 0
            ' Ratings start at 5, so a rating missing from the log counts as the worst value in
            ' the QUARETRA12 score.
            gravel_quantity = 5
            gravel_quality = 5
            road_profile = 5
            riding_quality = 5
            drainage_from_road = 5
            '

            fname = Me.ListFiles.Items(li)
            '
            Using srp As New System.IO.StreamReader(fname)
                sline = srp.ReadLine()
                Do Until sline Is Nothing
                    ' The length keys count only at the start of a line; after a match sline holds
                    ' just the number, so the later tests on this pass see that value.
                    If Mid(sline, 1, 8) = "startkm=" Then
                        sline = Trim(Replace(sline, "startkm=", ""))
                        c_StartKM = Val(sline)
                    End If
                    If Mid(sline, 1, 6) = "endkm=" Then
                        sline = Trim(Replace(sline, "endkm=", ""))
                        c_EndKM = Val(sline)
                    End If
                    ' fQUARETRA9B, 9D and 9E write the same lengths as "Start km=" and "End km=".
                    If Mid(sline, 1, 9) = "Start km=" Then c_StartKM = Val(Mid(sline, 10))
                    If Mid(sline, 1, 7) = "End km=" Then c_EndKM = Val(Mid(sline, 8))
                    If InStr(sline, "Local Municipality=") Then
                        sline = Trim(Replace(sline, "Local Municipality=", ""))
                        ' Only indices 1 to 4 are compared, so an unmatched name leaves lmw at 0.
                        For tl = 1 To 4
                            If sline = LM(tl) Then
                                lmw = tl
                            End If
                        Next
                        status_DM = True
                    End If
                    If InStr(sline, "VCI=") Then
                        sline = Trim(Replace(sline, "VCI=", ""))
                        ' Val reads leading digits and stops at the first character it cannot use,
                        ' returning 0 when there are none.
                        rdbyte = Val(sline)
                    End If
                    '
                    If InStr(sline, "GRAVEL_QUANTITY=PLENTY") Then gravel_quantity = 1
                    If InStr(sline, "GRAVEL_QUANTITY=SUFFICIENT") Then gravel_quantity = 2
                    If InStr(sline, "GRAVEL_QUANTITY=ISOLATED_EXPOSURES") Then gravel_quantity = 3
                    If InStr(sline, "GRAVEL_QUANTITY=EXTENSIVE_EXPOSURES") Then gravel_quantity = 4
                    If InStr(sline, "GRAVEL_QUANTITY=NONE") Then gravel_quantity = 5
                    If InStr(sline, "GRAVEL_QUALITY=VERY_GOOD") Then gravel_quality = 1
                    If InStr(sline, "GRAVEL_QUALITY=GOOD") Then gravel_quality = 2
                    If InStr(sline, "GRAVEL_QUALITY=AVERAGE") Then gravel_quality = 3
                    If InStr(sline, "GRAVEL_QUALITY=POOR") Then gravel_quality = 4
                    If InStr(sline, "GRAVEL_QUALITY=VERY_POOR") Then gravel_quality = 5
                    If InStr(sline, "ROAD_PROFILE/SHAPE=VERY_GOOD(4%)") Then road_profile = 1
                    If InStr(sline, "ROAD_PROFILE/SHAPE=GOOD(2%)") Then road_profile = 2
                    If InStr(sline, "ROAD_PROFILE/SHAPE=FLAT") Then road_profile = 3
                    If InStr(sline, "ROAD_PROFILE/SHAPE=UNEVEN") Then road_profile = 4
                    If InStr(sline, "ROAD_PROFILE/SHAPE=VERY_UNEVEN") Then road_profile = 5
                    If InStr(sline, "RIDING QUALITY/SAFETY=VERY_GOOD(>100KMH)") Then riding_quality = 1
                    If InStr(sline, "RIDING QUALITY/SAFETY=GOOD(100KMH)") Then riding_quality = 2
                    If InStr(sline, "RIDING QUALITY/SAFETY=AVERAGE(80KMH)") Then riding_quality = 3
                    If InStr(sline, "RIDING QUALITY/SAFETY=POOR(60KMH)") Then riding_quality = 4
                    If InStr(sline, "RIDING QUALITY/SAFETY=VERY_POOR(40KMH)") Then riding_quality = 5
                    If InStr(sline, "DRAINAGE_FROM_THE_ROAD=WELL_ABOVE_GROUND") Then drainage_from_road = 1
                    If InStr(sline, "DRAINAGE_FROM_THE_ROAD=SLIGHTLY_ABOVE") Then drainage_from_road = 2
                    If InStr(sline, "DRAINAGE_FROM_THE_ROAD=LEVEL_WITH_GROUND") Then drainage_from_road = 3
                    If InStr(sline, "DRAINAGE_FROM_THE_ROAD=SLIGHTLY_BELOW") Then drainage_from_road = 4
                    If InStr(sline, "DRAINAGE_FROM_THE_ROAD=CANAL") Then drainage_from_road = 5

                    sline = srp.ReadLine
                Loop
            End Using
            ' Later tests overwrite earlier ones, so the "#QUARETRA12#" test has the last word
            ' when a name holds several markers.
            If InStr(fname, "QUARETRA9C") Then TMHLM = 1
            If InStr(fname, "QUARETRA09") Then TMHLM = 1
            If InStr(fname, "QUARETRA8E") Then TMHLM = 2
            ' The markers the survey forms write into their file names.
            If InStr(fname, "#QUARETRA9B#") Or InStr(fname, "#QUARETRA9D#") Or InStr(fname, "#QUARETRA9E#") Then TMHLM = 1
            If InStr(fname, "#QUARETRA12#") Then TMHLM = 2
            If TMHLM = 0 Then
                ' Files with no standard marker count only in the plain NA totals and in no
                ' condition band.
                kmtot(0, lmw) += System.Math.Abs(c_EndKM - c_StartKM)
            End If
            If TMHLM = 1 Then
                ' The condition bands are at least 85, 70 to under 85, 50 to under 70, 30 to under
                ' 50, and under 30; for example a VCI of 72 over km 10.0 to 12.5 adds 2.5 to band
                ' 1 of that municipality.
                If rdbyte > 100 Then rdbyte = 100
                'matric
                If rdbyte >= 85 Then kmtot_PVMT(1, lmw, 0) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte < 85 And rdbyte >= 70 Then kmtot_PVMT(1, lmw, 1) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte < 70 And rdbyte >= 50 Then kmtot_PVMT(1, lmw, 2) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte < 50 And rdbyte >= 30 Then kmtot_PVMT(1, lmw, 3) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte < 30 Then kmtot_PVMT(1, lmw, 4) += System.Math.Abs(c_EndKM - c_StartKM)
                kmtot(1, lmw) += System.Math.Abs(c_EndKM - c_StartKM)
                ListQUARETRA9.Items.Add(fname)
            End If
            If TMHLM = 2 Then
                Dim rdbyte12 As Double
                ' Each rating above 1 takes 5 points per step from 100; for example ratings 2, 3,
                ' 1, 2 and 4 give 100-5-10-0-5-15 = 65, which falls in band 2, while all fives
                ' give 0.
                rdbyte12 = 100 - (gravel_quantity - 1) * 5 - (gravel_quality - 1) * 5 - (road_profile - 1) * 5 - (riding_quality - 1) * 5 - (drainage_from_road - 1) * 5
                If rdbyte12 > 100 Then rdbyte12 = 100
                '
                If rdbyte12 >= 85 Then kmtot_PVMT(2, lmw, 0) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte12 < 85 And rdbyte12 >= 70 Then kmtot_PVMT(2, lmw, 1) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte12 < 70 And rdbyte12 >= 50 Then kmtot_PVMT(2, lmw, 2) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte12 < 50 And rdbyte12 >= 30 Then kmtot_PVMT(2, lmw, 3) += System.Math.Abs(c_EndKM - c_StartKM)
                If rdbyte12 < 30 Then kmtot_PVMT(2, lmw, 4) += System.Math.Abs(c_EndKM - c_StartKM)
                '
                kmtot(2, lmw) += System.Math.Abs(c_EndKM - c_StartKM)
                ListQUARETRA12.Items.Add(fname)
            End If
            ' Counts are refreshed after each file so the form shows progress, and again after the
            ' loop.
            If Me.ListQUARETRA9.Items.Count > 0 Then Me.tnQUARETRA9.Text = Me.ListQUARETRA9.Items.Count
            If Me.ListQUARETRA12.Items.Count > 0 Then Me.tnQUARETRA12.Text = Me.ListQUARETRA12.Items.Count

            System.Windows.Forms.Application.DoEvents()
        Next
        If Me.ListQUARETRA9.Items.Count > 0 Then Me.tnQUARETRA9.Text = Me.ListQUARETRA9.Items.Count
        If Me.ListQUARETRA12.Items.Count > 0 Then Me.tnQUARETRA12.Text = Me.ListQUARETRA12.Items.Count

        System.Windows.Forms.Application.DoEvents()
        'print LM, QUARETRA9, QUARETRA12
        List1.Items.Add("LM      km(NA)     km(QUARETRA9)     km(QUARETRA12)")
        For tLM = 0 To 4
            ' One row per municipality with NA, QUARETRA9 and QUARETRA12 kilometres to three
            ' decimals, for example 2.5 shown as "2.500".
            List1.Items.Add(LM(tLM) & "  " & Format(kmtot(0, tLM), "#0.000") & "  " & Format(kmtot(1, tLM), "#0.000") & "  " & Format(kmtot(2, tLM), "#0.000"))
        Next
        'print QUARETRA x LM x 5 PVMT
        For tQUARETRA = 0 To 2
            List1.Items.Add(QUARETRA(tQUARETRA))
            ' The loop variable walks the municipality index, so each row is one municipality and
            ' its five columns are the condition bands from best to worst.
            For tPVMT = 0 To 4
                List1.Items.Add(LM(tPVMT) & "  " & Format(kmtot_PVMT(tQUARETRA, tPVMT, 0), "#0.000") & "  " & Format(kmtot_PVMT(tQUARETRA, tPVMT, 1), "#0.000") & "  " & Format(kmtot_PVMT(tQUARETRA, tPVMT, 2), "#0.000") & "  " & Format(kmtot_PVMT(tQUARETRA, tPVMT, 3), "#0.000") & "  " & Format(kmtot_PVMT(tQUARETRA, tPVMT, 4), "#0.000"))
            Next

        Next
        Beep() : Exit Sub
    End Sub

    Private Sub butBuildDatabase_ContextMenuStripChanged(sender As Object, e As System.EventArgs) Handles butBuildDatabase.ContextMenuStripChanged

    End Sub
End Class
