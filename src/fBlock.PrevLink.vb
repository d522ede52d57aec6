' Drives the block form's grid of degree buttons. The grid is held in dbutton(row, column) and
' dbuttonExtent(row), with rows 0 to 22 and 50 to 53 and columns 0 to 5; cells reach the display
' through ShowButtonDegree and ShowButtonExtent. ButPrevLink_Click steps the selection in fMainGUI
' back to the previous numbered link of the same road. It then looks that link up in StatusA.txt
' and, if a survey exists, reloads the saved values into the grid before calling Calculate_VCI and
' writematrix. Form_Load sets up the layout and inventory list, writematrix lists the grid in
' listmatrix, and DegreeButtonHandler turns each button click into a grid cell and a strength.
Option Strict Off
Option Explicit On

Imports ArcViewShapeFileDLLNET.ShapeFile
Imports VB = Microsoft.VisualBasic
Imports System.io

Partial Public Class fBlock
    Inherits System.Windows.Forms.Form
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Moves to the nearest lower-numbered link of the current road, clears the form, and reloads
    ''' the first saved survey file for that link when StatusA.txt marks it DONE or PART.
    ''' </summary>
    Private Sub ButPrevLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPrevLink.Click
        Dim i As Integer
        Dim nLink As Long, nIndex As Long
        Dim sPartLink As String
        Dim sTestlink As String
        Dim nInvID As Long
        Dim sLinkPre As String
        Dim nLinkPostTarget As String
        Dim sLinkPostTarget As String
        Dim sTestLinkPostTarget As String
        Dim nLinkN As Integer
        Dim nTargetLinkN As Integer
        Dim bFound As Boolean = False
        Dim j As Integer

        Dim nLinkTarget As Long
        Dim nCurrentLink As Long
        Dim sSelectedRoadLink As String
        Dim sCompareLink As String
        Dim sListLines As String
        Dim sDBL1 As String
        Dim nLinkCurrent As Integer
        Dim sPostSearch As String
        Dim sStatusFile As String
        Dim sStatusLine As String
        Dim bAlreadyTreated As Boolean
        Dim sVillageUnit As String
        Dim sInventoryLine As String
        Dim nInventoryID As Long
        Dim nLinkStart As Integer
        Dim nLinkEnd As Integer
        Dim nLinkLength As Integer
        Dim nSelectedInventoryID As Long
        Dim sLinkFile As String
        Dim sDirName As String
        Dim sLinkFileUsed As String
        Dim sInventoryPattern As String
        Dim sLinkDirectory As String
        Dim sParsing() As String
        Dim bcancelcurrentlink As Boolean = False
        Dim nIndexColon As Integer
        Dim sDataDirectory As String
        Dim nIndexSlash As Integer
        Dim sLinkFileListDir As String


        ' Holds the selected row of fMainGUI.Links only until the guards pass; it is then reused
        ' for the numeric suffix of the link name.
        nLinkTarget = fMainGUI.nSelectedLink

        ' Zero or negative means nothing has been selected in fMainGUI yet, and Links would have
        ' no valid row to read.
        If fMainGUI.nSelectedLink <= 0 Then
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & fMainGUI.nSelectedLink)
            Exit Sub
        End If

        ' "Not Selected" is the text tLink shows when no link has been chosen.
        If tLink.Text = "Not Selected" Then
            MsgBox("No Link Selected.  Please use the GUI to import a proper shp file : " & tLink.Text)
            Exit Sub
        End If

        ' Column 0 of Links is the index into gps_Link for that link row.
        nLinkCurrent = fMainGUI.Links(nLinkTarget, 0)


        sLinkPostTarget = fMainGUI.gps_Link(nLinkCurrent)


        ' Fill the road link list for the current GPS road link
        ListLinks.Items.Clear()
        ListBox3.Items.Clear()

        ' Link names have the form road_number, and everything below depends on where the first
        ' underscore sits.
        nIndex = InStr(tLink.Text, "_")

        ' InStr returns 0 when there is no underscore and 1 or 2 when the road prefix has fewer
        ' than two characters, so "D1_007" passes while "_007" and "A_007" are rejected.
        If nIndex <= 2 Then   ' must allow for prefixes such as D1_ and D2_
            MsgBox("Invalid Link Name (No underscore).  Please use the GUI to import a proper shp file : " & nIndex)
            Exit Sub
        End If
        ' For "D1_007", nIndex is 3, so the prefix is "D1", the suffix is "007", and nLinkTarget
        ' becomes 7.
        sLinkPre = Mid(tLink.Text, 1, nIndex - 1)       ' name of the road
        nLinkPostTarget = Mid(tLink.Text, nIndex + 1)   ' name of the road link
        nLinkTarget = Val(nLinkPostTarget)              ' numeric value of the road link

        ' Collects every link whose gps_Link name has the same road prefix, which gives the
        ' candidate list the search below walks through.
        For nLink = 1 To fMainGUI.nLinks
            nCurrentLink = fMainGUI.Links(nLink, 0)     ' index in gps array

            nIndex = InStr(fMainGUI.gps_Link(nCurrentLink), "_")
            ' Names with no underscore, or one in the first position, have no road prefix and are
            ' left out.
            If nIndex > 1 Then
                sTestlink = Mid(fMainGUI.gps_Link(nCurrentLink), 1, nIndex - 1)   ' road name
                If sLinkPre = sTestlink Then
                    ' The number stored before the space is the row in fMainGUI.Links, not the
                    ' gps_Link index, and the search loop parses it back out.
                    ListLinks.Items.Add(nLink & " " & fMainGUI.gps_Link(nCurrentLink))
                End If
            End If
        Next nLink

        ' Step 1 : find the previous link in the list
        sTestLinkPostTarget = tLink.Text

        ' Counts downward from one below the current number, so gaps are skipped: if 006 is
        ' missing, 005 is tried next. A current number of 1 or less runs no iterations, which ends
        ' in "No more links".
        For nLinkN = nLinkTarget - 1 To 1 Step -1

            ' The candidate is padded to three digits, so only links named like "D1_006" can
            ' match; a link named "D1_6" would not.
            sTestLinkPostTarget = sLinkPre & "_" & Format(nLinkN, "000")

            For i = 0 To ListLinks.Items.Count - 1
                ' Splits each "row name" item at its first space, taking the row number from the
                ' left part and the link name from the right.
                nIndex = InStr(ListLinks.Items(i), " ")
                sTestlink = Mid(ListLinks.Items(i), nIndex + 1)
                nCurrentLink = Val(Mid(ListLinks.Items(i), 1, nIndex - 1))

                ' ListBox3 gets a trace of every item compared, in search order, and the trace is
                ' cleared at the start of each click.
                ListBox3.Items.Add("----" & sTestlink & " " & nCurrentLink)

                If sTestlink = sTestLinkPostTarget Then
                    bFound = True
                    Exit For
                End If

            Next i

            If bFound Then
                Exit For
            End If

        Next nLinkN

        ' When a match is found, nCurrentLink still holds the Links row parsed from the matching
        ' item, because both loops exit right after it is set.
        If bFound Then
            ' The form is cleared before the new link is shown, so if no saved file is found
            ' below, the new link is left with an empty grid.
            clean(0)
            tLink.Text = sTestLinkPostTarget
            tStartkm.Text = "0.000"
            If nCurrentLink > 0 Then
                ' Column 2 of Links is divided by 1000 and shown with three decimals; for example,
                ' 1234 becomes "1.234".
                tEndkm.Text = Format((fMainGUI.Links(nCurrentLink, 2) / 1000), "#0.000")
            End If

            ' Makes fMainGUI follow the new selection, so the next click steps back from this
            ' link.
            fMainGUI.nSelectedLink = nCurrentLink
            fMainGUI.LSelectedLink.Text = tLink.Text

        Else
            MsgBox("No more links for this road")
            Exit Sub
        End If

        ' Find another file for the vilage unit with the same road name and link name
        sCompareLink = tLink.Text
        ' Saved file names use "#" where link names use "_", so "D1_006" becomes "D1#006" for the
        ' file pattern below.
        sCompareLink = Replace(sCompareLink, "_", "#")

        ' StatusA.txt sits beside the executable and holds one comma-separated record per survey.
        sStatusFile = Application.StartupPath & "\StatusA.txt"
        sStatusLine = ""
        bAlreadyTreated = False
        sVillageUnit = ""
        sDataDirectory = ""
        sLinkFileListDir = ""

        ' If the status file does not exist, no saved values are looked up and the form stays
        ' cleared.
        If File.Exists(sStatusFile) Then

            Using MyReadFS As New StreamReader(sStatusFile)
                Do While MyReadFS.Peek() <> -1
                    sStatusLine = MyReadFS.ReadLine()
                    sParsing = Split(sansSpace(sStatusLine), ",")
                    If UBound(sParsing) < 8 Then Continue Do

                    ' Lines with fewer than nine comma-separated fields, blank ones included, are
                    ' skipped. Field 4 is the survey type, 7 the state, 2 the village, 3 the link,
                    ' and 8 the village unit used as the data subfolder.
                    If (Trim(sParsing(4)) = "TMHBP") And (Trim(sParsing(7)) = "DONE") _
                        And (Trim(sParsing(2)) = sansSpace(tVillageName.Text)) And (Trim(sParsing(3)) = sansSpace(tLink.Text)) Then
                        bAlreadyTreated = True
                        sVillageUnit = sParsing(8)

                        Exit Do
                    End If

                Loop
            End Using

            ' This second pass runs only when no DONE record was found, so a DONE record wins over
            ' a PART record for the same village and link wherever each appears in the file.
            If Not bAlreadyTreated Then
                Using MyReadFS As New StreamReader(sStatusFile)
                    Do While MyReadFS.Peek() <> -1
                        sStatusLine = MyReadFS.ReadLine()
                        sParsing = Split(sansSpace(sStatusLine), ",")
                        If UBound(sParsing) < 8 Then Continue Do

                        If (Trim(sParsing(4)) = "TMHBP") And (Trim(sParsing(7)) = "PART") _
                            And (Trim(sParsing(2)) = sansSpace(tVillageName.Text)) And (Trim(sParsing(3)) = sansSpace(tLink.Text)) Then
                            bAlreadyTreated = True
                            sVillageUnit = sParsing(8)

                            Exit Do
                        End If

                    Loop
                End Using
            End If
        End If

        ' sVillageUnit, taken from field 8 of the matching record, selects the subfolder under the
        ' data directory.
        If bAlreadyTreated Then
            ' probe here into the data directory for the same link file and read all the inventory items found for that link

            nIndex = InStr(fMain.tDataDirectoryData.Text, "\data", CompareMethod.Binary)
            ' The base path is everything before the first "\data" in fMain's data-directory text,
            ' and the match is case-sensitive because of CompareMethod.Binary. Without that
            ' marker, nothing is loaded.
            If nIndex > 0 Then
                sDataDirectory = Mid(fMain.tDataDirectoryData.Text, 1, nIndex - 1)


                ' For example, a base of "C:\survey" with unit "U1" and link "D1#006" gives the
                ' pattern "C:\survey\data\U1\D1#006#TMHBP#*.txt".
                sLinkFileListDir = sDataDirectory & "\data\" & sVillageUnit
                sDirName = sLinkFileListDir & "\" & Trim(sCompareLink) & "#TMHBP#*.txt"

                ' Dir returns the first file matching the pattern, or an empty string when there
                ' is none; each Dir() call with no argument returns the next match.
                sLinkFileUsed = Dir(sDirName, FileAttribute.Normal)

                While sLinkFileUsed <> ""

                    ' Inventory files share the name pattern but are skipped, because only a
                    ' condition file is read into the grid.
                    If sLinkFileUsed.Contains("INVENTORY") Then
                        sLinkFileUsed = Dir()
                        Continue While
                    End If

                    ' ReadInitialValuesFromFile fills dbutton and dbuttonExtent, and the loops
                    ' below then redraw every set cell.
                    ReadInitialValuesFromFile(sLinkFileListDir & "\" & sLinkFileUsed)


                    ' Rows 0 to 22 have both degree cells and an extent. Strength 0 is passed so
                    ' that the stored value is only redisplayed.
                    For j = 0 To 22

                        For i = 0 To 5

                            If dbutton(j, i) <> 0 Then
                                ShowButtonDegree(j, i, 0) ' update selected button display
                            End If

                        Next i

                        If dbuttonExtent(j) <> 0 Then
                            ShowButtonExtent(j, dbuttonExtent(j))
                        End If
                    Next j

                    ' Rows 50 to 53 have degree cells but no extent.
                    For j = 50 To 53

                        For i = 0 To 5

                            If dbutton(j, i) <> 0 Then
                                ShowButtonDegree(j, i, 0) ' update selected button display
                            End If

                        Next i

                    Next j

                    ' The grid is recomputed and listed only after every stored value has been
                    ' shown.
                    Calculate_VCI()
                    writematrix()

                    ' The loop stops after the first non-inventory file, so only one saved file is
                    ' loaded even if several match; which one comes first depends on the order Dir
                    ' returns them.
                    Exit While

                End While
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sets up the layout, the date label and the inventory choices, then computes VCI on the empty
    ''' grid.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        web1.Width = Me.Width - 16
        web1.Height = 640

        web1.Left = 0
        web1.Top = 0

        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12

        ' This second sizing pass overrides the first, so the final height of web1 is 580. The
        ' help button sits one and a half button widths in from the right edge of web1.
        web1.Width = Me.Width - 16
        web1.Height = 580

        web1.Left = 0
        web1.Top = 0

        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12


        Label60.BackColor = Color.Transparent

        ' Builds a year-month-day string with zero padding; for example, the fifth of March gives
        ' "yyyy-03-05" with the current year.
        lDate.Text = Date.Now.Year & "-" & Format(Date.Now.Month, "00") & "-" & Format(Date.Now.Day, "00")

        cInventory.Items.Clear()
        ccRoadList.Items.Clear()
        lloginv.Items.Clear()

        tStatus.Text = "Populate Inventory Items"

        ' Copies the inventory items from fMain, so this form offers the same choices.
        For i = 0 To fMain.cInventory.Items.Count - 1
            cInventory.Items.Add(fMain.cInventory.Items(i))
        Next i

        ' Items(0) requires fMain.cInventory to hold at least one item when this form loads.
        cInventory.Text = cInventory.Items(0)
        ' The GPS setting is taken from fMain, while the camera flag bUseCamera only controls
        ' whether ButPhoto is shown.
        bUseGPS = fMain.bUseGPS

        If bUseCamera Then
            ButPhoto.Visible = True
        Else
            ButPhoto.Visible = False
        End If


        ' Timer2 starts here, once the lists and flags above are ready.
        Timer2.Enabled = True

        ' rVCI is reset before Calculate_VCI, so the first value shown reflects the grid as it
        ' stands at load time.
        rVCI = 0

        Call Calculate_VCI()

    End Sub

    ' display degree button before actually writing into the text file
    Sub writematrix()
        ' Each listmatrix line has the form "F row", then six tab-separated cell values, then the
        ' extent. For example, row 3 with only column 1 set gives "F 3", six values 0 1 0 0 0 0,
        ' and "e=0".
        Dim i As Integer
        Dim j As Integer
        Dim snew As String
        ' fill empty
        listmatrix.Items.Clear()

        ' Rows 0 to 22 are listed with their real extent from dbuttonExtent.
        For j = 0 To 22

            snew = "F " & j & vbTab
            For i = 0 To 5
                snew = snew & Val(dbutton(j, i)) & vbTab
            Next i
            snew = snew & "e=" & Val(dbuttonExtent(j))

            listmatrix.Items.Add(snew)

        Next j

        ' Rows 50 to 52 are listed with a fixed "e=0", since no extent is kept for those rows.
        For j = 50 To 52

            snew = "F " & j & vbTab
            For i = 0 To 5
                snew = snew & Val(dbutton(j, i)) & vbTab
            Next i
            snew = snew & "e=0"

            listmatrix.Items.Add(snew)

        Next j

    End Sub

    ''' <summary>
    ''' Gives butsfd1 the image file named below, whatever arguments are passed.
    ''' </summary>
    Sub assignbuttoncolor(ByVal nfunction As Integer, ByVal nbutton As Integer)

        ' dynamicloc is joined to the file name without a separator, so it must already end with a
        ' path separator.
        butsfd1.Image = Bitmap.FromFile(dynamicloc + "degree_1_geeloranje.bmp")

    End Sub

    ''' <summary>
    ''' Every degree button on the form is routed here. The button's prefix picks the grid row and
    ''' its d0 to d5 suffix picks the column passed to ShowButtonDegree.
    ''' </summary>
    Sub DegreeButtonHandler(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
     butsfd0.Click, butsfd1.Click, butsfd2.Click, butsfd3.Click, butsfd4.Click, butsfd5.Click, _
     butscd0.Click, butscd1.Click, butscd2.Click, butscd3.Click, butscd4.Click, butscd5.Click, _
     butsald0.Click, butsald1.Click, butsald2.Click, butsald3.Click, butsald4.Click, butsald5.Click, _
     butsbcd0.Click, butsbcd1.Click, butsbcd2.Click, butsbcd3.Click, butsbcd4.Click, butsbcd5.Click, _
     butsbfd0.Click, butsbfd1.Click, butsbfd2.Click, butsbfd3.Click, butsbfd4.Click, butsbfd5.Click, _
     bcbsd0.Click, bcbsd1.Click, bcbsd2.Click, bcbsd3.Click, bcbsd4.Click, bcbsd5.Click, _
     bcld0.Click, bcld1.Click, bcld2.Click, bcld3.Click, bcld4.Click, bcld5.Click, _
     bf10d0.Click, bf10d1.Click, bf10d2.Click, bf10d3.Click, bf10d4.Click, bf10d5.Click, _
     bf11d0.Click, bf11d1.Click, bf11d2.Click, bf11d3.Click, bf11d4.Click, bf11d5.Click, _
     bf12d0.Click, bf12d1.Click, bf12d2.Click, bf12d3.Click, bf12d4.Click, bf12d5.Click, _
     bf13d0.Click, bf13d1.Click, bf13d2.Click, bf13d3.Click, bf13d4.Click, bf13d5.Click, _
     bf14d0.Click, bf14d1.Click, bf14d2.Click, bf14d3.Click, bf14d4.Click, bf14d5.Click, _
     bf15d0.Click, bf15d1.Click, bf15d2.Click, bf15d3.Click, bf15d4.Click, bf15d5.Click, _
     bf16d0.Click, bf16d1.Click, bf16d2.Click, bf16d3.Click, bf16d4.Click, bf16d5.Click, _
     bf17d0.Click, bf17d1.Click, bf17d2.Click, bf17d3.Click, bf17d4.Click, bf17d5.Click, _
      bf50d0.Click, bf50d1.Click, bf50d2.Click, bf50d3.Click, bf50d4.Click, bf50d5.Click, _
     bf51d0.Click, bf51d1.Click, bf51d2.Click, bf51d3.Click, bf51d4.Click, bf51d5.Click, _
     bf52d0.Click, bf52d1.Click, bf52d2.Click, bf52d3.Click, bf52d4.Click, bf52d5.Click, _
     bf53d0.Click, bf53d1.Click, bf53d2.Click, bf53d3.Click, bf53d4.Click, bf53d5.Click

        Beep()
        Dim nStrength As Integer

        ' A left button gives strength +1 and a right button gives -1. Any other button leaves
        ' nStrength at its default of 0, which ShowButtonDegree receives as a call that only
        ' redisplays the cell.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            nStrength = 1
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            nStrength = -1
        End If

        ' The butsfd, butscd, butsald, butsbcd and butsbfd groups map to rows 3 to 7, and bcbsd
        ' and bcld map to rows 8 and 9.
        If sender Is butsfd0 Then ShowButtonDegree(3, 0, nStrength)
        If sender Is butsfd1 Then ShowButtonDegree(3, 1, nStrength)
        If sender Is butsfd2 Then ShowButtonDegree(3, 2, nStrength)
        If sender Is butsfd3 Then ShowButtonDegree(3, 3, nStrength)
        If sender Is butsfd4 Then ShowButtonDegree(3, 4, nStrength)
        If sender Is butsfd5 Then ShowButtonDegree(3, 5, nStrength)

        If sender Is butscd0 Then ShowButtonDegree(4, 0, nStrength)
        If sender Is butscd1 Then ShowButtonDegree(4, 1, nStrength)
        If sender Is butscd2 Then ShowButtonDegree(4, 2, nStrength)
        If sender Is butscd3 Then ShowButtonDegree(4, 3, nStrength)
        If sender Is butscd4 Then ShowButtonDegree(4, 4, nStrength)
        If sender Is butscd5 Then ShowButtonDegree(4, 5, nStrength)

        If sender Is butsald0 Then ShowButtonDegree(5, 0, nStrength)
        If sender Is butsald1 Then ShowButtonDegree(5, 1, nStrength)
        If sender Is butsald2 Then ShowButtonDegree(5, 2, nStrength)
        If sender Is butsald3 Then ShowButtonDegree(5, 3, nStrength)
        If sender Is butsald4 Then ShowButtonDegree(5, 4, nStrength)
        If sender Is butsald5 Then ShowButtonDegree(5, 5, nStrength)

        If sender Is butsbcd0 Then ShowButtonDegree(6, 0, nStrength)
        If sender Is butsbcd1 Then ShowButtonDegree(6, 1, nStrength)
        If sender Is butsbcd2 Then ShowButtonDegree(6, 2, nStrength)
        If sender Is butsbcd3 Then ShowButtonDegree(6, 3, nStrength)
        If sender Is butsbcd4 Then ShowButtonDegree(6, 4, nStrength)
        If sender Is butsbcd5 Then ShowButtonDegree(6, 5, nStrength)

        If sender Is butsbfd0 Then ShowButtonDegree(7, 0, nStrength)
        If sender Is butsbfd1 Then ShowButtonDegree(7, 1, nStrength)
        If sender Is butsbfd2 Then ShowButtonDegree(7, 2, nStrength)
        If sender Is butsbfd3 Then ShowButtonDegree(7, 3, nStrength)
        If sender Is butsbfd4 Then ShowButtonDegree(7, 4, nStrength)
        If sender Is butsbfd5 Then ShowButtonDegree(7, 5, nStrength)

        If sender Is bcbsd0 Then ShowButtonDegree(8, 0, nStrength)
        If sender Is bcbsd1 Then ShowButtonDegree(8, 1, nStrength)
        If sender Is bcbsd2 Then ShowButtonDegree(8, 2, nStrength)
        If sender Is bcbsd3 Then ShowButtonDegree(8, 3, nStrength)
        If sender Is bcbsd4 Then ShowButtonDegree(8, 4, nStrength)
        If sender Is bcbsd5 Then ShowButtonDegree(8, 5, nStrength)

        If sender Is bcld0 Then ShowButtonDegree(9, 0, nStrength)
        If sender Is bcld1 Then ShowButtonDegree(9, 1, nStrength)
        If sender Is bcld2 Then ShowButtonDegree(9, 2, nStrength)
        If sender Is bcld3 Then ShowButtonDegree(9, 3, nStrength)
        If sender Is bcld4 Then ShowButtonDegree(9, 4, nStrength)
        If sender Is bcld5 Then ShowButtonDegree(9, 5, nStrength)

        ' The bfNN groups map to row NN directly: 10 to 17 here, and 50 to 53 further down.
        If sender Is bf10d0 Then ShowButtonDegree(10, 0, nStrength)
        If sender Is bf10d1 Then ShowButtonDegree(10, 1, nStrength)
        If sender Is bf10d2 Then ShowButtonDegree(10, 2, nStrength)
        If sender Is bf10d3 Then ShowButtonDegree(10, 3, nStrength)
        If sender Is bf10d4 Then ShowButtonDegree(10, 4, nStrength)
        If sender Is bf10d5 Then ShowButtonDegree(10, 5, nStrength)

        If sender Is bf11d0 Then ShowButtonDegree(11, 0, nStrength)
        If sender Is bf11d1 Then ShowButtonDegree(11, 1, nStrength)
        If sender Is bf11d2 Then ShowButtonDegree(11, 2, nStrength)
        If sender Is bf11d3 Then ShowButtonDegree(11, 3, nStrength)
        If sender Is bf11d4 Then ShowButtonDegree(11, 4, nStrength)
        If sender Is bf11d5 Then ShowButtonDegree(11, 5, nStrength)

        If sender Is bf12d0 Then ShowButtonDegree(12, 0, nStrength)
        If sender Is bf12d1 Then ShowButtonDegree(12, 1, nStrength)
        If sender Is bf12d2 Then ShowButtonDegree(12, 2, nStrength)
        If sender Is bf12d3 Then ShowButtonDegree(12, 3, nStrength)
        If sender Is bf12d4 Then ShowButtonDegree(12, 4, nStrength)
        If sender Is bf12d5 Then ShowButtonDegree(12, 5, nStrength)

        If sender Is bf13d0 Then ShowButtonDegree(13, 0, nStrength)
        If sender Is bf13d1 Then ShowButtonDegree(13, 1, nStrength)
        If sender Is bf13d2 Then ShowButtonDegree(13, 2, nStrength)
        If sender Is bf13d3 Then ShowButtonDegree(13, 3, nStrength)
        If sender Is bf13d4 Then ShowButtonDegree(13, 4, nStrength)
        If sender Is bf13d5 Then ShowButtonDegree(13, 5, nStrength)

        If sender Is bf14d0 Then ShowButtonDegree(14, 0, nStrength)
        If sender Is bf14d1 Then ShowButtonDegree(14, 1, nStrength)
        If sender Is bf14d2 Then ShowButtonDegree(14, 2, nStrength)
        If sender Is bf14d3 Then ShowButtonDegree(14, 3, nStrength)
        If sender Is bf14d4 Then ShowButtonDegree(14, 4, nStrength)
        If sender Is bf14d5 Then ShowButtonDegree(14, 5, nStrength)

        If sender Is bf15d0 Then ShowButtonDegree(15, 0, nStrength)
        If sender Is bf15d1 Then ShowButtonDegree(15, 1, nStrength)
        If sender Is bf15d2 Then ShowButtonDegree(15, 2, nStrength)
        If sender Is bf15d3 Then ShowButtonDegree(15, 3, nStrength)
        If sender Is bf15d4 Then ShowButtonDegree(15, 4, nStrength)
        If sender Is bf15d5 Then ShowButtonDegree(15, 5, nStrength)

        If sender Is bf16d0 Then ShowButtonDegree(16, 0, nStrength)
        If sender Is bf16d1 Then ShowButtonDegree(16, 1, nStrength)
        If sender Is bf16d2 Then ShowButtonDegree(16, 2, nStrength)
        If sender Is bf16d3 Then ShowButtonDegree(16, 3, nStrength)
        If sender Is bf16d4 Then ShowButtonDegree(16, 4, nStrength)
        If sender Is bf16d5 Then ShowButtonDegree(16, 5, nStrength)

        If sender Is bf17d0 Then ShowButtonDegree(17, 0, nStrength)
        If sender Is bf17d1 Then ShowButtonDegree(17, 1, nStrength)
        If sender Is bf17d2 Then ShowButtonDegree(17, 2, nStrength)
        If sender Is bf17d3 Then ShowButtonDegree(17, 3, nStrength)
        If sender Is bf17d4 Then ShowButtonDegree(17, 4, nStrength)
        If sender Is bf17d5 Then ShowButtonDegree(17, 5, nStrength)

        ' Rows 50 to 53 take clicks like the other rows, but writematrix lists only rows 50 to 52.
        If sender Is bf50d0 Then ShowButtonDegree(50, 0, nStrength)
        If sender Is bf50d1 Then ShowButtonDegree(50, 1, nStrength)
        If sender Is bf50d2 Then ShowButtonDegree(50, 2, nStrength)
        If sender Is bf50d3 Then ShowButtonDegree(50, 3, nStrength)
        If sender Is bf50d4 Then ShowButtonDegree(50, 4, nStrength)
        If sender Is bf50d5 Then ShowButtonDegree(50, 5, nStrength)

        If sender Is bf51d0 Then ShowButtonDegree(51, 0, nStrength)
        If sender Is bf51d1 Then ShowButtonDegree(51, 1, nStrength)
        If sender Is bf51d2 Then ShowButtonDegree(51, 2, nStrength)
        If sender Is bf51d3 Then ShowButtonDegree(51, 3, nStrength)
        If sender Is bf51d4 Then ShowButtonDegree(51, 4, nStrength)
        If sender Is bf51d5 Then ShowButtonDegree(51, 5, nStrength)

        If sender Is bf52d0 Then ShowButtonDegree(52, 0, nStrength)
        If sender Is bf52d1 Then ShowButtonDegree(52, 1, nStrength)
        If sender Is bf52d2 Then ShowButtonDegree(52, 2, nStrength)
        If sender Is bf52d3 Then ShowButtonDegree(52, 3, nStrength)
        If sender Is bf52d4 Then ShowButtonDegree(52, 4, nStrength)
        If sender Is bf52d5 Then ShowButtonDegree(52, 5, nStrength)

        If sender Is bf53d0 Then ShowButtonDegree(53, 0, nStrength)
        If sender Is bf53d1 Then ShowButtonDegree(53, 1, nStrength)
        If sender Is bf53d2 Then ShowButtonDegree(53, 2, nStrength)
        If sender Is bf53d3 Then ShowButtonDegree(53, 3, nStrength)
        If sender Is bf53d4 Then ShowButtonDegree(53, 4, nStrength)
        If sender Is bf53d5 Then ShowButtonDegree(53, 5, nStrength)

    End Sub

End Class
