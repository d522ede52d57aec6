' Finds and loads saved QUARETRA12 data for the link chosen on this form and for the link before
' it on the same road, fills the road list from a text file, and moves between numbered links of
' one road. A link is chosen from the map dialog or by the Next and Prev buttons. Each route
' writes tLink, tVillageName and the end distance, then calls GetExistingData and
' GetPreviousEndDistance in that order. Both look up the link in StatusA.txt beside the
' executable, which gives a folder under the data root taken from fMain.tDataDirectoryData, and
' then read the first matching data file that is not an inventory file. The form and the dialog
' share the selected row through fMainGUI.nSelectedLink, which indexes fMainGUI.Links.
Option Strict Off
Option Explicit On

Imports ArcViewShapeFileDLLNET
Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports System.Management


Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the saved QUARETRA12 file of the link ten numbers back on the same road and loads its
    ''' values as the previous values.
    ''' </summary>
    Public Sub GetPreviousEndDistance()
        Dim nlink As Integer
        Dim lenlink As Integer
        Dim SLinkPrior As String
        Dim datafolder As String
        Dim dataPath As String
        Dim smdbname As String
        Dim sline As String
        Dim s As String
        Dim txsplit() As String
        Dim bFoundValidData As Boolean
        Dim sfile As String
        Dim slink As String
        Dim pos As Integer
        Dim QUARETRA7_RoadName As String
        Dim QUARETRA7_LMName As String
        Dim QUARETRA7DataDirectory_StatusFile As String

        ' Spaces, tabs and line breaks are stripped so the link name can match status fields,
        ' which go through the same function.
        slink = sansSpace(tLink.Text)

        ' InStrRev finds the last underscore, so only the text after it counts as the link number;
        ' with no underscore this gives 0 and nothing is loaded.
        nlink = InStrRev(slink, "_")
        If (nlink > 0) Then
            ' Only the first two characters after the underscore are read as a number, so the
            ' third digit is ignored.
            lenlink = CInt(Val(Mid(slink, nlink + 1, 2)))
            If (lenlink > 1) Then
                ' The prior name is that number minus one, written with two digits, plus a
                ' trailing 0: "ABC_030" gives "ABC_020", and "ABC_035" also gives "ABC_020".
                ' "ABC_010" and "ABC_005" fail the guard above and load nothing.
                SLinkPrior = Mid(slink, 1, nlink) & Format(lenlink - 1, "00") & "0"

                ' The status file is read from the startup folder, not from the data directory; if
                ' it is missing, bFoundValidData stays False and nothing is read.
                QUARETRA7DataDirectory_StatusFile = Application.StartupPath & "\StatusA.txt"
                s = ""

                bFoundValidData = False

                QUARETRA7_LMName = ""
                datafolder = ""
                dataPath = ""

                If (File.Exists(QUARETRA7DataDirectory_StatusFile)) Then
                    ' The file is scanned twice, first for DONE rows and then for PART rows, so a
                    ' DONE row wins even when a PART row for the same link comes earlier. Within
                    ' each pass the first matching row is used.
                    Using sr As New StreamReader(QUARETRA7DataDirectory_StatusFile)
                        Do While sr.Peek() <> -1
                            s = sr.ReadLine()
                            txsplit = Split(sansSpace(s), ",")
                            If UBound(txsplit) < 8 Then Continue Do
                            ' Lines with fewer than nine fields, blank ones included, are skipped.
                            ' Field 2 is the village, 3 the link, 4 the form, 7 the state and 8
                            ' the folder under \data.
                            If (Trim(txsplit(4)) = "QUARETRA12" And Trim(txsplit(7)) = "DONE" And Trim(txsplit(2)) = sansSpace(tVillageName.Text) And Trim(txsplit(3)) = SLinkPrior) Then
                                bFoundValidData = True

                                QUARETRA7_RoadName = txsplit(6)
                                QUARETRA7_LMName = txsplit(8)

                                ' Jumping out of the Using block still disposes the reader, so the
                                ' status file is closed before the data folder is searched.
                                GoTo ex_status
                            End If
                        Loop
                    End Using

                    ' This pass is reached only when no DONE row matched, because a match jumps
                    ' past it.
                    Using sr As New StreamReader(QUARETRA7DataDirectory_StatusFile)
                        Do While sr.Peek() <> -1
                            s = sr.ReadLine()
                            txsplit = Split(sansSpace(s), ",")
                            If UBound(txsplit) < 8 Then Continue Do
                            If (Trim(txsplit(4)) = "QUARETRA12" And Trim(txsplit(7)) = "PART" And Trim(txsplit(2)) = sansSpace(tVillageName.Text) And Trim(txsplit(3)) = SLinkPrior) Then
                                bFoundValidData = True

                                QUARETRA7_RoadName = txsplit(6)
                                QUARETRA7_LMName = txsplit(8)

                                GoTo ex_status
                            End If
                        Loop
                    End Using
                End If

ex_status:
                If (bFoundValidData = True) Then
                    sline = SLinkPrior
                    ' Data file names use # in place of _, so "ABC_020" becomes "ABC#020".
                    sline = Replace(sline, "_", "#")
                    ' The data root is the text before the first "\data" in the main form's
                    ' directory box; if that box has no "\data", the lookup is dropped.
                    pos = InStr(fMain.tDataDirectoryData.Text, "\data")
                    If (pos > 0) Then
                        datafolder = Mid(fMain.tDataDirectoryData.Text, 1, pos - 1)

                        ' The folder from field 8 of the status row goes under \data: root "R"
                        ' with folder "LM1" gives "R\data\LM1".
                        dataPath = datafolder + "\data\" & QUARETRA7_LMName
                        smdbname = dataPath + "\" + Trim(sline) + "#QUARETRA12#*.txt"

                        ' Dir with a pattern returns the first matching name, and each later call
                        ' to Dir() with no argument returns the next match, ending with an empty
                        ' string.
                        sfile = Dir(smdbname, FileAttribute.Normal)

                        ' Names containing INVENTORY are skipped and the first other match is
                        ' kept; if every match is an inventory file, sfile ends empty and nothing
                        ' is read.
                        Do While sfile <> ""
                            If (sfile.Contains("INVENTORY")) Then
                                sfile = Dir()
                            Else
                                GoTo ex_existingdata
                            End If
                        Loop

ex_existingdata:
                        If (sfile <> "") Then
                            ' Loads the file through ReadPrevValuesFromFile, not through the
                            ' ReadInitialValuesFromFile call used for the current link.
                            ReadPrevValuesFromFile(dataPath + "\" + sfile)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds croadlist from the ROADLIST file named by croadlistname and checks each line.
    ''' Rejected lines go to write_error with a five-digit line number, and each accepted road gets
    ''' a tag showing its QUARETRA12 status.
    ''' </summary>
    Sub PopulateRoadList()
        Dim scharacter As Integer
        Dim i As Integer
        Dim validstart As Boolean
        Dim sline As String
        Dim fileline As String
        Dim curt As Integer
        Dim curRoad As String
        Dim bFoundBracket As Boolean
        Dim snewline As String
        Dim fullstopCounter As Integer
        Dim wDone As String
        Dim wPart As String
        Dim wConstr As String
        Dim suffix As String
        Dim firsttime As Boolean
        Dim parray() As String

        ' While klaargeload is False the method returns at once and the existing list is not
        ' cleared.
        If klaargeload = False Then Exit Sub
        Dim linenum As Long ' Used in an error message

        linenum = 0

        tStatus.Text = "Populate Road List Items"
        ' For a list name "NORTH" the path is StartupPath\ROADLIST_#NORTH.txt.
        fRoadList = Application.StartupPath + "\ROADLIST_" + "#" + croadlistname.Text + ".txt"
        ' The combo is emptied before the file is opened, so entries from an earlier list never
        ' mix with the new ones.
        croadlist.Items.Clear()

        firsttime = True


        Using sr As StreamReader = New StreamReader(fRoadList)
            fileline = sr.ReadLine()
            Do While Not fileline Is Nothing
                linenum = linenum + 1
                validstart = False

                If Trim(fileline) = "" Then
                    Call write_error(Format(linenum, "00000") & ": Empty line", 0)
                    GoTo nextline
                End If

                ' count the commas
                fullstopCounter = 0

                ' Exactly three commas are required, which means exactly four fields: name, start,
                ' end and type.
                For i = 1 To fileline.Length
                    If Mid(fileline, i, 1) = "," Then fullstopCounter += 1
                Next

                If fullstopCounter <> 3 Then
                    Call write_error(Format(linenum, "00000") & ":Invalid Line : Not Enough Parameters" & fileline, 0)
                    GoTo nextline
                End If

                parray = Split(fileline, ",")
                If Trim(parray(0)) = "" Then
                    Call write_error(Format(linenum, "00000") & ": No Roadname", 0)
                    GoTo nextline
                End If

                If InStr(parray(0), "_") = 0 Then
                    Call write_error(Format(linenum, "00000") & ": Roadname does not contain underscore : " & parray(0), 0)
                    GoTo nextline
                End If

                ' A distance that parses to 0.999 marks a value missing in the MDB, and the line
                ' is rejected. End and start are tested separately so the message names the
                ' missing one.
                If Val(parray(2)) = 0.999 Then
                    Call write_error(Format(linenum, "00000") & ": End Distance Missing in MDB", 0)
                    GoTo nextline
                End If

                If Val(parray(1)) = 0.999 Then
                    Call write_error(Format(linenum, "00000") & ": Start Distance Missing in MDB", 0)
                    GoTo nextline
                End If


                '    RoadList Items: BEITBRI0000, 929, 989, Split

                For scharacter = 1 To 2
                    ' A distance passes if any one of its characters is a digit or a full stop
                    ' (ASCII 46 or 48 to 57); other characters may sit beside it, so "12km" passes
                    ' and "km" fails.
                    validstart = False
                    sline = Trim(parray(scharacter))

                    For i = 1 To sline.Length
                        curt = Asc(Mid(sline, i, 1))
                        If curt = 46 Then
                            'valid
                            validstart = True
                        End If
                        If curt >= 48 And curt <= 57 Then

                            validstart = True
                        End If

                    Next

                    If validstart = False Then
                        If scharacter = 1 Then
                            Call write_error(Format(linenum, "00000") & ": Start Distance Invalid : " & parray(scharacter), 0)
                            GoTo nextline
                        End If

                        If scharacter = 2 Then
                            Call write_error(Format(linenum, "00000") & ": End Distance Invalid : " & parray(scharacter), 0)
                            GoTo nextline
                        End If
                    End If
                Next


                bFoundBracket = False
                ' The type is the text after the last comma and must equal "Fixed" or "Split"
                ' exactly, so "split" or "Split " is rejected.
                If (Mid(fileline, InStrRev(fileline, ",") + 1) = "Fixed") Then
                    bFoundBracket = True
                End If
                If (Mid(fileline, InStrRev(fileline, ",") + 1) = "Split") Then
                    bFoundBracket = True
                End If

                If bFoundBracket = False Then
                    Call write_error(Format(linenum, "00000") & ": Last Parameter Not Equal To 'Fixed' Or 'Split' : " & fileline, 0)
                    GoTo nextline
                End If


                ' The road name is the text before the first comma.
                snewline = Mid(fileline, 1, InStr(fileline, ",") - 1)

                If firsttime = False Then
                    ' A divider goes between accepted lines whose names differ before the
                    ' underscore, so each road's links stay grouped. Rejected lines never update
                    ' curRoad, and the earlier check guarantees both names contain an underscore.
                    If (Mid(snewline, 1, InStr(snewline, "_") - 1) <> Mid(curRoad, 1, InStr(curRoad, "_") - 1)) Then
                        croadlist.Items.Add("-------------------")
                    End If
                End If
                curRoad = snewline

                ' Only the copy used for status file names gets # in place of _; the text shown in
                ' the list keeps its underscores.
                parray(0) = Replace(parray(0), "_", "#")
                wDone = parray(0) & "#QUARETRA12#_Done.txt"
                wPart = parray(0) & "#QUARETRA12#_Part.txt"
                wConstr = parray(0) & "#QUARETRA12#_Constr.txt"
                ' Status files are looked for directly in the main form's data directory, not in
                ' the per-folder paths that GetExistingData searches.
                suffix = " [NOT DONE]"
                ' The checks run Constr, Part, Done, each overriding the last, so Done beats Part,
                ' Part beats Constr, and no file leaves NOT DONE. For "ABC_010" the files are
                ' "ABC#010#QUARETRA12#_Done.txt" and so on.
                If File.Exists(fMain.tDataDirectoryData.Text & "\" + wConstr) Then
                    suffix = " [Constr]"
                End If
                If File.Exists(fMain.tDataDirectoryData.Text & "\" + wPart) Then
                    suffix = " [Part]"
                End If
                If File.Exists(fMain.tDataDirectoryData.Text & "\" + wDone) Then
                    suffix = " [Done]"
                End If

                ' Dropping the last field removes the type, and commas become spaces, so
                ' "BEITBRI_000,929,989,Split" with no status file shows as "BEITBRI_000 929 989
                ' [NOT DONE]".
                fileline = Mid(fileline, 1, InStrRev(fileline, ",") - 1)

                croadlist.Items.Add(Replace(fileline, ",", " ") & suffix)

                ' Set only after a line is accepted, so the divider test starts from the first
                ' valid line.
                firsttime = False

nextline:
                ' Every rejection jumps here, so reading goes on with the next line instead of
                ' stopping.
                fileline = sr.ReadLine()
            Loop
        End Using

        ' DoEvents lets the form handle pending messages so the new list and status text are
        ' drawn.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    Private Sub ButPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButPrint.Click
        fPrint.ShowDialog()
    End Sub

    Function sansSpace(ByVal s As String) As String
        ' Every tab, carriage return, line feed and space is removed, wherever it is, not only at
        ' the ends: " A B" becomes "AB".
        s = Replace(s, vbTab, "")
        s = Replace(s, vbCr, "")
        s = Replace(s, vbLf, "")
        sansSpace = Replace(s, " ", "")
    End Function

    Private Sub butGUI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butGUI.Click
        Dim nlink As Long
        Dim slm As String
        Dim nnn As Integer
        nlink = -1
        ' bCancel is reset before the modal dialog opens, so a True value afterwards comes from
        ' this dialog session, and the form is then left as it was.
        bCancel = False
        fMainGUI.ShowDialog()

        If bCancel Then
            Exit Sub
        End If

        nlink = fMainGUI.nSelectedLink

        ' clean runs only after a selection is confirmed, so cancelling keeps the current entries.
        clean()

        ' Labels starting with "No Link " or "No Place" become "Not Selected", the value the Next
        ' and Prev buttons refuse.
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

        tstartkm.Text = "0.000"
        If nlink > 0 Then
            ' Column 2 of Links is divided by 1000 for display: 1234 gives "1.234". With no
            ' selected row, the end box keeps whatever clean left there.
            tendkm.Text = Format(fMainGUI.Links(nlink, 2) / 1000, "#0.000")
        End If

        slm = sansSpace(fMainGUI.labLM.Text)
        nnn = InStr(slm, "LINKS.shp")
        If nnn > 0 Then
            ' When the label holds "LINKS.shp", the character just before it is cut as well:
            ' "AREA-ROAD1_LINKS.shp" becomes "AREA-ROAD1".
            slm = Mid(slm, 1, nnn - 2)
        End If

        nnn = InStr(slm, "-")
        If nnn > 0 Then

            ' Only the text after the first hyphen is kept, so "AREA-ROAD1" gives "ROAD1" for tLM.
            slm = Trim(Mid(slm, nnn + 1))
        End If
        tLM.Text = slm

        ' The current link's values load before the prior link's, and both lookups read the tLink
        ' and tVillageName values set above.
        GetExistingData()

        GetPreviousEndDistance()
        ButNextLink.Enabled = True
        ButPrevLink.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads the saved QUARETRA12 values of the current link and village, if the status file lists them
    ''' as DONE or PART.
    ''' </summary>
    Sub GetExistingData()
        Dim pos As Integer
        Dim datafolder As String
        Dim dataPath As String
        Dim smdbname As String
        Dim sline As String
        Dim s As String
        Dim txsplit() As String
        Dim bFoundValidData As Boolean
        Dim sfile As String
        Dim QUARETRA7_RoadName As String
        Dim QUARETRA7DataDirectory_StatusFile As String


        ' Uses the same two-pass DONE-then-PART lookup as GetPreviousEndDistance, but keyed on the
        ' current link. Field 8 is held in QUARETRA7_RoadName and used as the folder name.
        QUARETRA7DataDirectory_StatusFile = Application.StartupPath & "\StatusA.txt"
        s = ""

        bFoundValidData = False

        QUARETRA7_RoadName = ""
        datafolder = ""
        dataPath = ""

        If (File.Exists(QUARETRA7DataDirectory_StatusFile)) Then
            Using sr As New StreamReader(QUARETRA7DataDirectory_StatusFile)
                Do While sr.Peek() <> -1
                    s = sr.ReadLine()
                    txsplit = Split(sansSpace(s), ",")
                    If UBound(txsplit) < 8 Then Continue Do
                    If (Trim(txsplit(4)) = "QUARETRA12" And Trim(txsplit(7)) = "DONE" And Trim(txsplit(2)) = sansSpace(tVillageName.Text) And Trim(txsplit(3)) = sansSpace(tLink.Text)) Then
                        bFoundValidData = True

                        QUARETRA7_RoadName = txsplit(8)

                        GoTo ex_status
                    End If
                Loop
            End Using

            Using sr As New StreamReader(QUARETRA7DataDirectory_StatusFile)
                Do While sr.Peek() <> -1
                    s = sr.ReadLine()
                    txsplit = Split(sansSpace(s), ",")
                    If UBound(txsplit) < 8 Then Continue Do
                    If (Trim(txsplit(4)) = "QUARETRA12" And Trim(txsplit(7)) = "PART" And Trim(txsplit(2)) = sansSpace(tVillageName.Text) And Trim(txsplit(3)) = sansSpace(tLink.Text)) Then
                        bFoundValidData = True

                        QUARETRA7_RoadName = txsplit(8)

                        GoTo ex_status
                    End If
                Loop
            End Using
        End If

ex_status:
        If (bFoundValidData = True) Then
            pos = InStr(fMain.tDataDirectoryData.Text, "\data")
            ' The file pattern uses the link text with only underscores replaced and the ends
            ' trimmed, while the status match strips all whitespace.
            sline = Replace(tLink.Text, "_", "#")
            If (pos > 0) Then
                datafolder = Mid(fMain.tDataDirectoryData.Text, 1, pos - 1)


                dataPath = datafolder + "\data\" & QUARETRA7_RoadName

                smdbname = dataPath + "\" + Trim(sline) + "#QUARETRA12#*.txt"

                sfile = Dir(smdbname, FileAttribute.Normal)

                Do While sfile <> ""
                    If (sfile.Contains("INVENTORY")) Then
                        sfile = Dir()
                    Else
                        GoTo ex_existingdata
                    End If
                Loop

ex_existingdata:
                If (sfile <> "") Then
                    ReadInitialValuesFromFile(dataPath + "\" + sfile)

                    ' Calculate_VGI runs only when a data file was found and read.
                    Call Calculate_VGI()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves to the next higher-numbered link of the same road that exists in the loaded shapefile,
    ''' skipping numbers that are absent.
    ''' </summary>
    Private Sub ButNextLink_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButNextLink.Click
        Dim slink As String
        Dim newLink As String
        Dim slinkgpsname As String
        Dim ilink As Long

        Dim currentLink As Long
        Dim foundLink As Boolean
        Dim curSelectedLink As Long
        Dim shortsLink As String
        Dim shortnewLink As String
        Dim jj As Integer
        Dim nlinkin As Integer
        Dim nnn As Integer

        currentLink = fMainGUI.nSelectedLink
        foundLink = False

        If fMainGUI.nSelectedLink <= 0 Then
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)
            Exit Sub
        End If
        If tLink.Text = "Not Selected" Then

            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)
            Exit Sub
        End If
        ' Column 0 of the selected row indexes gps_Link, which holds the link names from the
        ' shapefile.
        curSelectedLink = fMainGUI.Links(currentLink, 0)
        slinkgpsname = fMainGUI.gps_Link(curSelectedLink)

        Me.ListLinks.Items.Clear()
        Me.ListBox3.Items.Clear()

        nnn = InStr(tLink.Text, "_")
        ' The underscore must be at position 3 or later, so a one-character prefix is refused just
        ' like a missing underscore.
        If nnn <= 2 Then
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & nnn)
            Exit Sub
        End If

        shortsLink = Mid(tLink.Text, 1, nnn - 1)
        slink = Mid(tLink.Text, nnn + 1)
        ' Val reads the leading digits of the suffix, so "ABC_010" gives 10.
        nlinkin = Val(slink)

        For ilink = 1 To fMainGUI.nLinks
            curSelectedLink = fMainGUI.Links(ilink, 0)
            nnn = InStr(fMainGUI.gps_Link(curSelectedLink), "_")
            If nnn > 1 Then
                shortnewLink = Mid(fMainGUI.gps_Link(curSelectedLink), 1, nnn - 1)
                If shortsLink = shortnewLink Then
                    ' Each entry is stored as "row name", where row is the index into Links, not
                    ' Links(row, 0).
                    Me.ListLinks.Items.Add(ilink & " " & fMainGUI.gps_Link(curSelectedLink))
                End If
            End If
        Next

        newLink = tLink.Text
        ' Candidates run from the current number plus one up to 999, with three digits each. From
        ' "ABC_010" with only ABC_013 loaded, ABC_011 and ABC_012 miss and ABC_013 is chosen; the
        ' first hit leaves both loops.
        For ilink = nlinkin + 1 To 999
            newLink = shortsLink & "_" & Format(ilink, "000")

            For jj = 0 To Me.ListLinks.Items.Count - 1
                nnn = InStr(Me.ListLinks.Items.Item(jj), " ")
                shortnewLink = Mid(Me.ListLinks.Items.Item(jj), nnn + 1)
                ' Each entry's row index overwrites curSelectedLink, so after a hit it points at
                ' the matching row of Links.
                curSelectedLink = Val(Mid(Me.ListLinks.Items.Item(jj), 1, nnn - 1))
                ' ListBox3 gets one line for every comparison made during the search.
                Me.ListBox3.Items.Add("----" & shortnewLink & " " & curSelectedLink)

                If shortnewLink = newLink Then
                    foundLink = True
                    GoTo foundtheLink
                End If
            Next
        Next


foundtheLink:

        If foundLink = True Then

            clean()
            tLink.Text = newLink
            tstartkm.Text = "0.000"
            If curSelectedLink > 0 Then
                tendkm.Text = Format(fMainGUI.Links(curSelectedLink, 2) / 1000, "#0.000")
            End If

            ' The dialog's selection moves to the new row so the next Next or Prev starts from it.
            fMainGUI.nSelectedLink = curSelectedLink
            fMainGUI.LSelectedLink.Text = tLink.Text
        Else
            ' When nothing matches up to 999, the form is not cleared and no data is reloaded.
            MsgBox("No more links for this road")
            Exit Sub
        End If
        GetExistingData()
        GetPreviousEndDistance()
    End Sub

    ''' <summary>
    ''' Works like ButNextLink but searches downward for the nearest lower-numbered link of the same
    ''' road.
    ''' </summary>
    Private Sub ButPrevLink_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButPrevLink.Click
        Dim slink As String
        Dim newLink As String
        Dim slinkgpsname As String
        Dim ilink As Long

        Dim currentLink As Long
        Dim foundLink As Boolean
        Dim curSelectedLink As Long
        Dim shortsLink As String
        Dim shortnewLink As String
        Dim jj As Integer
        Dim nlinkin As Integer
        Dim nnn As Integer

        currentLink = fMainGUI.nSelectedLink
        foundLink = False

        If fMainGUI.nSelectedLink <= 0 Then
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)
            Exit Sub
        End If
        If tLink.Text = "Not Selected" Then

            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)
            Exit Sub
        End If
        curSelectedLink = fMainGUI.Links(currentLink, 0)
        slinkgpsname = fMainGUI.gps_Link(curSelectedLink)

        ListLinks.Items.Clear()
        ListBox3.Items.Clear()

        nnn = InStr(tLink.Text, "_")
        If nnn <= 2 Then
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & nnn)
            Exit Sub
        End If

        shortsLink = Mid(tLink.Text, 1, nnn - 1)
        slink = Mid(tLink.Text, nnn + 1)
        nlinkin = Val(slink)

        For ilink = 1 To fMainGUI.nLinks
            curSelectedLink = fMainGUI.Links(ilink, 0)
            nnn = InStr(fMainGUI.gps_Link(curSelectedLink), "_")
            If nnn > 1 Then
                shortnewLink = Mid(fMainGUI.gps_Link(curSelectedLink), 1, nnn - 1)
                If shortsLink = shortnewLink Then
                    Me.ListLinks.Items.Add(ilink & " " & fMainGUI.gps_Link(curSelectedLink))
                End If
            End If
        Next

        newLink = tLink.Text
        ' From "ABC_010" the candidates run from ABC_009 down to ABC_001, so link 000 is never
        ' reached; with a current number of 1 or less the loop is empty and the no-more-links
        ' message appears.
        For ilink = nlinkin - 1 To 1 Step -1
            newLink = shortsLink & "_" & Format(ilink, "000")

            For jj = 0 To Me.ListLinks.Items.Count - 1
                nnn = InStr(Me.ListLinks.Items.Item(jj), " ")
                shortnewLink = Mid(Me.ListLinks.Items.Item(jj), nnn + 1)
                curSelectedLink = Val(Mid(Me.ListLinks.Items.Item(jj), 1, nnn - 1))
                Me.ListBox3.Items.Add("----" & shortnewLink & " " & curSelectedLink)

                If shortnewLink = newLink Then
                    foundLink = True
                    GoTo foundtheLink
                End If
            Next
        Next


foundtheLink:

        If foundLink = True Then

            clean()
            tLink.Text = newLink
            tstartkm.Text = "0.000"
            If curSelectedLink > 0 Then
                tendkm.Text = Format(fMainGUI.Links(curSelectedLink, 2) / 1000, "#0.000")
            End If

            fMainGUI.nSelectedLink = curSelectedLink
            fMainGUI.LSelectedLink.Text = tLink.Text
        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If
        GetExistingData()
        GetPreviousEndDistance()

    End Sub

    ''' <summary>
    ''' Builds a picture name from the link name and a distance: "ABC_010" and 12.5 give
    ''' "ABC_010_0012.500.jpg", and a blank link name becomes "Link".
    ''' </summary>
    Private Function makejpgname(ByVal slink As String, x As Double) As String
        Dim sdist As String

        makejpgname = "Link_0000.000.jpg"

        If Trim(slink) = "" Then slink = "Link"

        sdist = Format(x, "0000.000")

        makejpgname = slink & "_" & sdist & ".jpg"
    End Function

End Class
