' Saves the unpaved-road visual assessment for the selected link when the save button is clicked,
' as part of the fQUARETRA9E form. The handler checks that a link is chosen and the survey is
' started, then calls checksave and uses oSaveStatus to pick a status word or abort. It writes a
' results file with a numeric grid followed by key=value sections, and may append an "Survey
' Ended" line to the link's inventory file and take a photo. It then updates the link's row in
' StatusNewA.txt, or in StatusA.txt if no row matched there, and resets the distance counters and
' survey buttons for the next link.
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D


Imports System.IO
Imports System.ComponentModel
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Array

Imports AForge.Video
Imports AForge.Video.DirectShow
Imports AForge.Controls


Imports System.Data.OleDb
Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of work is: guard checks, checksave, results file, inventory line and photo,
    ''' status-file update, then the reset. An early Exit Sub leaves every file and the survey state
    ''' untouched.
    ''' </summary>
    Private Sub butSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSave.Click

        ' An empty link box and a link text whose first twelve characters are "Not Selected" both
        ' count as no link chosen.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then
            MsgBox("Please select a Link")

            Exit Sub
        End If
        ' Two separate guards cover the same case: the bsurveystarted flag and the distance
        ' label's own "Survey Not Started" text. Either one alone stops the save.
        If bsurveystarted = False Then
            MsgBox("Please Start the Survey")

            Exit Sub
        End If
        If ltotalafstand.Text = "Survey Not Started" Then
            MsgBox("Please Start the Survey")
            Exit Sub
        End If
        Dim cQuestion As String
        Dim i As Integer
        Dim j As Integer

        Dim Parse() As String
        Dim aLine As String
        Dim bFound As Boolean
        Dim FoundRecord As Boolean
        Dim aFileForNewTextFile As String
        Dim aFileToEmptyRenameToTemp As String
        Dim srCSV As StreamReader
        Dim swCSV As StreamWriter
        Dim swNCSV As StreamWriter

        Dim srRCSV As StreamReader
        Dim swRCSV As StreamWriter
        ' With GPS on, the end km box is overwritten with the measured total distance at three
        ' decimals. For example, a label of "3.2" gives "3.200". The guard above has already ruled
        ' out the "Survey Not Started" text.
        If fMain.bUseGPS Then tEndkm.Text = Format(Val(ltotalafstand.Text), "#0.000")

        ' ietsfalse and oSaveStatus are preset before checksave runs. The value of oSaveStatus
        ' afterwards chooses the status word, and 0 returns before any file is written.
        ietsfalse = False
        oSaveStatus = 1

        Dim aStatus As String
        aStatus = "DONE"

        checksave()

        If oSaveStatus = 0 Then
            aStatus = "RETRY"
            Exit Sub
        End If
        ' Status codes map as 1 DONE, 2 PART and 3 CONSTR. Any other non-zero value keeps the
        ' preset DONE. PART and CONSTR clear ietsfalse, so those two always go on to save.
        If oSaveStatus = 1 Then aStatus = "DONE"
        If oSaveStatus = 2 Then
            aStatus = "PART"
            ietsfalse = False
        End If
        If oSaveStatus = 3 Then
            aStatus = "CONSTR"
            ietsfalse = False
        End If
        ' Everything below, including the status-file updates and the reset, runs only while
        ' ietsfalse is False. With status 1, that depends on the value left after checksave.
        If ietsfalse = False Then
            ' These shared fields are cleared before each save. A radio group with nothing checked
            ' then writes an empty value instead of one left over from an earlier link.
            tTexture = ""
            tVoids = ""
            ttRoadType = ""
            tMoist = ""
            tALActive = ""
            tRouteClass = ""
            tTraffic = ""
            tGradient = ""
            tTerrain = ""
            tRQ = ""
            tRQProblem = ""
            tSkid = ""
            tSkidProblem = ""

            tSDrain = ""
            tSDrainProblem = ""
            tSHU = ""
            tSHUProblem = ""
            tEDProblem = ""

            tOPC = ""
            tOPProblems = ""

            Dim stmp As String
            stmp = tLink.Text
            ' Underscores in the link name become '#' so that '#' is the only separator in the
            ' file name. For example, link "A_12" saved with status DONE gives
            ' "A#12#QUARETRA9E#_DONE.txt".
            stmp = Replace(stmp, "_", "#")

            Dim nFileName As String = Trim(stmp) & "#QUARETRA9E#_" & aStatus & ".txt"


            tStatus.Text = "last file saved : " & nFileName
            ' The name is joined to the data directory set on fMain. StreamWriter(path) overwrites
            ' any existing file, so saving the same link again with the same status replaces the
            ' earlier results file.
            nFileName = fMain.tDataDirectoryData.Text & "\" & nFileName
            Using outputFile As New StreamWriter(nFileName)


                ' Writes 123 rows, one for each index of dbutton. Each row holds six dbutton
                ' values and then dbuttonExtent, each rounded to a whole number and followed by a
                ' comma. For example, "1,0,0,0,0,0,2," has a trailing comma.
                For i = 0 To 122
                    cQuestion = ""
                    For j = 0 To 5
                        cQuestion = cQuestion & Format(dbutton(i, j), "#0") & ","
                    Next
                    cQuestion = cQuestion & Format(dbuttonExtent(i), "#0") & ","
                    outputFile.WriteLine(cQuestion)
                Next

                ' After the grid, the file holds key=value lines grouped under "#####" section
                ' headers.
                outputFile.WriteLine("##### Visual Assessment: Unpaved Roads #####")
                outputFile.WriteLine("District=" & Trim(tDistrict.Text))
                outputFile.WriteLine("Local Municipality=" & Trim(tLM.Text))
                outputFile.WriteLine("Link Name=" & Trim(tLink.Text))
                ' Text boxes still showing their placeholder text ("Road No", "Start Description",
                ' "End Description") are saved as empty values.
                If tRoadNo.Text = "Road No" Then outputFile.WriteLine("Road No=") Else outputFile.WriteLine("Road No=" & Trim(tRoadNo.Text))
                outputFile.WriteLine("Road Name=" & Trim(tRoadName.Text))
                outputFile.WriteLine("Road Comments=" & Trim(tRoadComments.Text))
                outputFile.WriteLine("Village Name=" & Trim(tVillageName.Text))

                outputFile.WriteLine("Date=" & Trim(lDate.Text))
                ' TimeOfDay is the clock time at the moment of saving, while Date comes from the
                ' lDate label.
                outputFile.WriteLine("Time=" & TimeOfDay)
                outputFile.WriteLine("Start km=" & Format(Val(tStartkm.Text), "#0.000"))
                If tStartDesc.Text = "Start Description" Then outputFile.WriteLine("Start Description=") Else outputFile.WriteLine("Start Description=" & tStartDesc.Text)

                outputFile.WriteLine("End km=" & Format(Val(tEndkm.Text), "#0.000"))
                If tEndDesc.Text = "End Description" Then outputFile.WriteLine("End Description=") Else outputFile.WriteLine("End Description=" & tEndDesc.Text)
                ' Within each group the checks run in order, so if more than one button were
                ' checked the last one would win. If none is checked, the value cleared above
                ' stays empty.
                If rbRC1.Checked Then tRouteClass = "1"
                If rbRC2.Checked Then tRouteClass = "2"
                If rbRC3.Checked Then tRouteClass = "3"

                If rbRC4.Checked Then tRouteClass = "4"
                If rbRC5.Checked Then tRouteClass = "5"
                If rbTR1.Checked Then tTraffic = "VL"
                If rbTR2.Checked Then tTraffic = "L"
                If rbTR3.Checked Then tTraffic = "M"
                If rbTR4.Checked Then tTraffic = "H"
                If rbTR5.Checked Then tTraffic = "VH"
                If rbGR1.Checked Then tGradient = "Flat"
                If rbGR2.Checked Then tGradient = "Medium"
                If rbGR3.Checked Then tGradient = "Steep"
                If rbTE1.Checked Then tTerrain = "Flat"
                If rbTE2.Checked Then tTerrain = "Rolling"
                If rbTE3.Checked Then tTerrain = "Mount"
                If rbRT1.Checked Then ttRoadType = "Gravel"
                If rbRT2.Checked Then ttRoadType = "Earth"
                If rbRT3.Checked Then ttRoadType = "Track"
                If rbMO1.Checked Then tMoist = "Wet"
                If rbMO2.Checked Then tMoist = "Moist"
                If rbMO3.Checked Then tMoist = "Dry"

                outputFile.WriteLine("Route Class=" & tRouteClass)
                outputFile.WriteLine("Traffic=" & tTraffic)
                outputFile.WriteLine("Gradient=" & tGradient)
                outputFile.WriteLine("Terrain=" & tTerrain)
                outputFile.WriteLine("Road Type=" & ttRoadType)
                outputFile.WriteLine("Moist=" & tMoist)
                outputFile.WriteLine("Assessor=" & tAssessor.Text)
                outputFile.WriteLine("Road Width=" & tRoadWidth.Text)

                outputFile.WriteLine("##### Material Information/Gravel Properties #####")
                ' The material fields are cleared here, inside the Using block, for the same
                ' reason as the fields cleared above.
                tMQuality = ""
                tMSize = ""
                tGrading = ""
                tEPI = ""
                tLThickness = ""
                tESubgrade = ""
                tSQuality = ""
                tMQProblem = ""
                tSQProblem = ""

                If rbMQ1.Checked Then tMQuality = Trim(rbMQ1.Text)

                If rbMQ2.Checked Then tMQuality = Trim(rbMQ2.Text)
                If rbMQ3.Checked Then tMQuality = Trim(rbMQ3.Text)
                If rbMQ4.Checked Then tMQuality = Trim(rbMQ4.Text)
                If rbMQ5.Checked Then tMQuality = Trim(rbMQ5.Text)
                ' Problem lists are built by putting a comma before every checked box after the
                ' first. If the first box is unchecked, the string starts with a comma, which the
                ' next step removes. For example, with only boxes 2 and 4 checked, ",B,D" becomes
                ' "B,D".
                If cbMQ1.Checked Then tMQProblem = Trim(cbMQ1.Text)
                If cbMQ2.Checked Then tMQProblem = tMQProblem & "," & Trim(cbMQ2.Text)
                If cbMQ3.Checked Then tMQProblem = tMQProblem & "," & Trim(cbMQ3.Text)
                If cbMQ4.Checked Then tMQProblem = tMQProblem & "," & Trim(cbMQ4.Text)

                ' The empty If branch leaves a string with no checked boxes as it is. Only a
                ' leading comma is stripped.
                If tMQProblem = "" Then
                ElseIf Mid(tMQProblem, 1, 1) = "," Then
                    tMQProblem = Mid(tMQProblem, 2)
                End If
                If rbMS1.Checked Then tMSize = Trim(rbMS1.Text)
                If rbMS2.Checked Then tMSize = Trim(rbMS2.Text)
                If rbMS3.Checked Then tMSize = Trim(rbMS3.Text)
                If rbMS4.Checked Then tMSize = Trim(rbMS4.Text)
                If rbGD1.Checked Then tGrading = Trim(rbGD1.Text)
                If rbGD2.Checked Then tGrading = Trim(rbGD2.Text)
                If rbGD3.Checked Then tGrading = Trim(rbGD3.Text)
                If rbEP1.Checked Then tEPI = Trim(rbEP1.Text)
                If rbEP2.Checked Then tEPI = Trim(rbEP2.Text)
                If rbEP3.Checked Then tEPI = Trim(rbEP3.Text)
                If rbLT1.Checked Then tLThickness = Trim(rbLT1.Text)

                If rbLT2.Checked Then tLThickness = Trim(rbLT2.Text)


                If rbLT3.Checked Then tLThickness = Trim(rbLT3.Text)
                If rbLT4.Checked Then tLThickness = Trim(rbLT4.Text)
                If rbLT5.Checked Then tLThickness = Trim(rbLT5.Text)
                If rbES1.Checked Then tESubgrade = Trim(rbES1.Text)
                If rbES2.Checked Then tESubgrade = Trim(rbES2.Text)
                If rbES3.Checked Then tESubgrade = Trim(rbES3.Text)
                If rbES4.Checked Then tESubgrade = Trim(rbES4.Text)
                If rbSQ1.Checked Then tSQuality = Trim(rbSQ1.Text)
                If rbSQ2.Checked Then tSQuality = Trim(rbSQ2.Text)
                If rbSQ3.Checked Then tSQuality = Trim(rbSQ3.Text)
                If cbSQ1.Checked Then tSQProblem = Trim(cbSQ1.Text)
                If cbSQ2.Checked Then tSQProblem = tSQProblem & "," & Trim(cbSQ2.Text)
                If cbSQ3.Checked Then tSQProblem = tSQProblem & "," & Trim(cbSQ3.Text)
                If tSQProblem = "" Then
                ElseIf Mid(tSQProblem, 1, 1) = "," Then
                    tSQProblem = Mid(tSQProblem, 2)
                End If

                outputFile.WriteLine("Material Quality=" & tMQuality)
                outputFile.WriteLine("Material Quality (Problem)=" & tMQProblem)
                outputFile.WriteLine("Maximum Size=" & tMSize)
                outputFile.WriteLine("Grading=" & tGrading)
                outputFile.WriteLine("Estimated PI=" & tEPI)
                outputFile.WriteLine("Layer Thickness=" & tLThickness)
                outputFile.WriteLine("Exposed Subgrade=" & tESubgrade)
                outputFile.WriteLine("Subgrade Quality=" & tSQuality)
                outputFile.WriteLine("Subgrade Quality (Problem)=" & tSQProblem)

                outputFile.WriteLine("##### Surface Distress/Engineering Assessment #####")
                ' Each degree value is read from an LF label with Val, so non-numeric text becomes
                ' 0. The matching extent comes from dbuttonExtent at the same index (8 to 15),
                ' which is also written in the grid rows above.
                outputFile.WriteLine("Potholes (Degree)=" & Format(Val(LF8d.Text), "0"))
                outputFile.WriteLine("Potholes (Extent)=" & Format(dbuttonExtent(8), "0"))
                outputFile.WriteLine("Corrugation (Degree)=" & Format(Val(LF9d.Text), "0"))
                outputFile.WriteLine("Corrugation (Extent)=" & Format(dbuttonExtent(9), "0"))
                outputFile.WriteLine("Rutting (Degree)=" & Format(Val(LF10d.Text), "0"))
                outputFile.WriteLine("Rutting (Extent)=" & Format(dbuttonExtent(10), "0"))
                outputFile.WriteLine("Loose Material (Degree)=" & Format(Val(LF11d.Text), "0"))
                outputFile.WriteLine("Loose Material Cracks (Extent)=" & Format(dbuttonExtent(11), "0"))
                outputFile.WriteLine("Stoniness: Fixed (Degree)=" & Format(Val(LF12d.Text), "0"))
                outputFile.WriteLine("Stoniness: Fixed (Extent)=" & Format(dbuttonExtent(12), "0"))
                outputFile.WriteLine("Stoniness: Loose (Degree)=" & Format(Val(LF13d.Text), "0"))
                outputFile.WriteLine("Stoniness: Loose (Extent)=" & Format(dbuttonExtent(13), "0"))
                outputFile.WriteLine("Erosion: Transverse (Degree)=" & Format(Val(LF14d.Text), "0"))
                outputFile.WriteLine("Erosion: Transverse (Extent)=" & Format(dbuttonExtent(14), "0"))
                outputFile.WriteLine("Erosion: Longitudinal (Degree)=" & Format(Val(LF15d.Text), "0"))
                outputFile.WriteLine("Erosion: Longitudinal (Extent)=" & Format(dbuttonExtent(15), "0"))


                outputFile.WriteLine("##### Functional Assessment #####")
                ' tRQ is not reset in this group, but it was already cleared at the top of the
                ' save. The remaining functional fields are cleared here so that unchecked groups
                ' write empty values.
                tRQProblem = ""
                tTYProblem = ""
                tSAProblem = ""
                tDOProblem = ""
                tDSProblem = ""
                tTrafficibility = ""
                tSafety = ""
                tDrainageOn = ""
                tDrainageSide = ""



                If rbRQ1.Checked Then tRQ = Trim(rbRQ1.Text)
                If rbRQ2.Checked Then tRQ = Trim(rbRQ2.Text)
                If rbRQ3.Checked Then tRQ = Trim(rbRQ3.Text)
                If rbRQ4.Checked Then tRQ = Trim(rbRQ4.Text)
                If rbRQ5.Checked Then tRQ = Trim(rbRQ5.Text)
                ' This uses the same comma-joining and leading-comma stripping as the material
                ' problems. It covers seven roughness boxes, six trafficability boxes and four
                ' boxes each for safety and both drainage lists.
                If cbRQ1.Checked Then tRQProblem = Trim(cbRQ1.Text)
                If cbRQ2.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ2.Text)


                If cbRQ3.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ3.Text)
                If cbRQ4.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ4.Text)


                If cbRQ5.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ5.Text)


                If cbRQ6.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ6.Text)
                If cbRQ7.Checked Then tRQProblem = tRQProblem & "," & Trim(cbRQ7.Text)
                If tRQProblem = "" Then
                ElseIf Mid(tRQProblem, 1, 1) = "," Then
                    tRQProblem = Mid(tRQProblem, 2)
                End If


                If rbTY1.Checked Then tTrafficibility = Trim(rbTY1.Text)
                If rbTY2.Checked Then tTrafficibility = Trim(rbTY2.Text)
                If rbTY3.Checked Then tTrafficibility = Trim(rbTY3.Text)
                If rbTY4.Checked Then tTrafficibility = Trim(rbTY4.Text)
                If rbTY5.Checked Then tTrafficibility = Trim(rbTY5.Text)

                If cbTY1.Checked Then tTYProblem = Trim(cbTY1.Text)
                If cbTY2.Checked Then tTYProblem = tTYProblem & "," & Trim(cbTY2.Text)
                If cbTY3.Checked Then tTYProblem = tTYProblem & "," & Trim(cbTY3.Text)
                If cbTY4.Checked Then tTYProblem = tTYProblem & "," & Trim(cbTY4.Text)
                If cbTY5.Checked Then tTYProblem = tTYProblem & "," & Trim(cbTY5.Text)
                If cbTY6.Checked Then tTYProblem = tTYProblem & "," & Trim(cbTY6.Text)

                If tTYProblem = "" Then
                ElseIf Mid(tTYProblem, 1, 1) = "," Then
                    tTYProblem = Mid(tTYProblem, 2)
                End If


                If rbSA1.Checked Then tSafety = Trim(rbSA1.Text)
                If rbSA2.Checked Then tSafety = Trim(rbSA2.Text)
                If rbSA3.Checked Then tSafety = Trim(rbSA3.Text)
                If rbSA4.Checked Then tSafety = Trim(rbSA4.Text)
                If rbSA5.Checked Then tSafety = Trim(rbSA5.Text)
                If cbSA1.Checked Then tSAProblem = Trim(cbSA1.Text)
                If cbSA2.Checked Then tSAProblem = tSAProblem & "," & Trim(cbSA2.Text)
                If cbSA3.Checked Then tSAProblem = tSAProblem & "," & Trim(cbSA3.Text)

                If cbSA4.Checked Then tSAProblem = tSAProblem & "," & Trim(cbSA4.Text)

                If tSAProblem = "" Then
                ElseIf Mid(tSAProblem, 1, 1) = "," Then
                    tSAProblem = Mid(tSAProblem, 2)
                End If


                If rbDO1.Checked Then tDrainageOn = Trim(rbDO1.Text)
                If rbDO2.Checked Then tDrainageOn = Trim(rbDO2.Text)
                If rbDO3.Checked Then tDrainageOn = Trim(rbDO3.Text)
                If rbDO4.Checked Then tDrainageOn = Trim(rbDO4.Text)
                If rbDO5.Checked Then tDrainageOn = Trim(rbDO5.Text)
                If cbDO1.Checked Then tDOProblem = Trim(cbDO1.Text)
                If cbDO2.Checked Then tDOProblem = tDOProblem & "," & Trim(cbDO2.Text)
                If cbDO3.Checked Then tDOProblem = tDOProblem & "," & Trim(cbDO3.Text)
                If cbDO4.Checked Then tDOProblem = tDOProblem & "," & Trim(cbDO4.Text)

                If tDOProblem = "" Then
                ElseIf Mid(tDOProblem, 1, 1) = "," Then
                    tDOProblem = Mid(tDOProblem, 2)
                End If


                If rbDS1.Checked Then tDrainageSide = Trim(rbDS1.Text)
                If rbDS2.Checked Then tDrainageSide = Trim(rbDS2.Text)
                If rbDS3.Checked Then tDrainageSide = Trim(rbDS3.Text)
                If rbDS4.Checked Then tDrainageSide = Trim(rbDS4.Text)


                If rbDS5.Checked Then tDrainageSide = Trim(rbDS5.Text)
                If cbDS1.Checked Then tDSProblem = Trim(cbDS1.Text)

                If cbDS2.Checked Then tDSProblem = tDSProblem & "," & Trim(cbDS2.Text)

                If cbDS3.Checked Then tDSProblem = tDSProblem & "," & Trim(cbDS3.Text)

                If cbDS4.Checked Then tDSProblem = tDSProblem & "," & Trim(cbDS4.Text)

                If tDSProblem = "" Then
                ElseIf Mid(tDSProblem, 1, 1) = "," Then
                    tDSProblem = Mid(tDSProblem, 2)
                End If


                outputFile.WriteLine("Roughness=" & tRQ)
                outputFile.WriteLine("Roughness (Problem)=" & tRQProblem)
                outputFile.WriteLine("Trafficibility=" & tTrafficibility)
                outputFile.WriteLine("Trafficibility (Problem)=" & tTYProblem)
                outputFile.WriteLine("Safety=" & tSafety)
                outputFile.WriteLine("Safety (Problem)=" & tSAProblem)
                outputFile.WriteLine("Drainage: On the road=" & tDrainageOn)
                outputFile.WriteLine("Drainage: On the road (Problem)=" & tDOProblem)
                outputFile.WriteLine("Drainage: Side of the road=" & tDrainageSide)
                outputFile.WriteLine("Drainage: Side of the road (Problem)=" & tDSProblem)

                outputFile.WriteLine("##### Summary #####")

                ' Overall pavement condition is stored as the digit of the checked button, not its
                ' caption.
                If rbOPC1.Checked Then tOPC = "1"
                If rbOPC2.Checked Then tOPC = "2"
                If rbOPC3.Checked Then tOPC = "3"
                If rbOPC4.Checked Then tOPC = "4"
                If rbOPC5.Checked Then tOPC = "5"
                If cbOP1.Checked Then tOPProblems = Trim(cbOP1.Text)
                If cbOP2.Checked Then tOPProblems = tOPProblems & "," & Trim(cbOP2.Text)
                If cbOP3.Checked Then tOPProblems = tOPProblems & "," & Trim(cbOP3.Text)
                If cbOP4.Checked Then tOPProblems = tOPProblems & "," & Trim(cbOP4.Text)
                If tOPProblems = "" Then
                ElseIf Mid(tOPProblems, 1, 1) = "," Then
                    tOPProblems = Mid(tOPProblems, 2)
                End If
                outputFile.WriteLine("Overall Pavement Condition=" & tOPC)
                ' A comment box whose text still begins with "Enter " is treated as its
                ' placeholder and saved empty.
                If Mid(tAttentionOther.Text, 1, 6) = "Enter " Then outputFile.WriteLine("Comments=") _
                Else outputFile.WriteLine("Comments=" & tAttentionOther.Text)
                ' rVCI is written last. For statuses 1 to 3 it is reset to 0 just after the file
                ' is closed.
                outputFile.WriteLine("VCI=" & Format(rVCI, "#0"))

            End Using

            ' Any oSaveStatus other than 1, 2 or 3 skips the VCI reset, the inventory line and the
            ' photo, but still updates the status files below.
            If oSaveStatus = 1 Or oSaveStatus = 2 Or oSaveStatus = 3 Then
                rVCI = 0
                ' The inventory file uses the same '#' naming as the results file. It is opened in
                ' append mode, so each save adds one "Survey Ended" line after earlier entries.
                If bUseGPS = True Or fMain.bbDebug = True Then
                    stmp = tLink.Text
                    stmp = Replace(stmp, "_", "#")

                    Dim aFileInv As String = Trim(stmp) & "#QUARETRA9E#_INVENTORY.txt"

                    aFileInv = fMain.tDataDirectoryData.Text & "\" & aFileInv
                    Using swlogInv As New StreamWriter(aFileInv, True)


                        ' Fields are GPS time (three decimals), latitude and longitude (seven
                        ' decimals), elevation (one decimal) and the raw total-distance text. The
                        ' list box shows the same line plus the results file path.
                        swlogInv.WriteLine("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)

                        lloginv.Items.Add("Survey Ended," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & nFileName)
                    End Using
                End If


                ' The photo is taken only after the results file has been closed.
                If bUseCamera Then TakePhoto()
            End If

            Dim aLine2, aLine1 As String
            aLine2 = ""
            bFound = False
            FoundRecord = False
            ' The status file is rewritten through a temp copy. Any stale temp file is deleted,
            ' the live file is moved to the temp name, and a fresh live file is built from the
            ' temp. If StatusNewA.txt does not exist, this block is skipped and FoundRecord stays
            ' False. The temp copy stays in place until the next save deletes it.
            aFileForNewTextFile = Application.StartupPath & "\StatusNewA.txt"
            aFileToEmptyRenameToTemp = Application.StartupPath & "\StatusNewA_tmp.txt"

            If System.IO.File.Exists(aFileToEmptyRenameToTemp) = True Then
                System.IO.File.Delete(aFileToEmptyRenameToTemp)
            End If
            If System.IO.File.Exists(aFileForNewTextFile) = True Then
                System.IO.File.Move(aFileForNewTextFile, aFileToEmptyRenameToTemp)
            End If
            If System.IO.File.Exists(aFileToEmptyRenameToTemp) = True Then


                ' Rows are copied in their original order, except for blank lines, which are
                ' dropped, and matching rows, which are held back.
                srRCSV = New StreamReader(aFileToEmptyRenameToTemp)
                swRCSV = New StreamWriter(aFileForNewTextFile)
                Try
                While srRCSV.Peek <> -1
                    aLine1 = srRCSV.ReadLine()
                    If Trim(aLine1) = "" Then Continue While
                    Parse = Split(sansSpace(aLine1), ",")
                    ' A row matches on its first four fields: district, local municipality,
                    ' village and link, with spaces stripped on both sides. If several rows
                    ' match, all are dropped and only the last one is rewritten.
                    If UBound(Parse) >= 3 AndAlso (Trim(Parse(0)) = sansSpace(tDistrict.Text) And _
                       Trim(Parse(1)) = sansSpace(tLM.Text) And _
                        Trim(Parse(2)) = sansSpace(tVillageName.Text) And _
                        Trim(Parse(3)) = sansSpace(tLink.Text)) Then
                        bFound = True
                        FoundRecord = True
                        aLine2 = aLine1
                    Else
                        swRCSV.WriteLine(aLine1)
                    End If
                End While
                ' The rewritten row for the link is placed at the end of the file, not where the
                ' old row stood.
                If bFound = True Then

                    Parse = Split(sansSpace(aLine2), ",")
                    ' Columns 9 to 12 of the existing row (sLat, sLon, eLat, eLon, which the map
                    ' reads as the link's position) are kept at the end of the rewritten row,
                    ' after the date. That row must have at least thirteen comma fields or
                    ' indexing Parse(12) throws. The status gets a "NEW-" prefix here but not in
                    ' StatusA.txt.
                    aLine1 = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & ",QUARETRA9E," & tStartkm.Text & "," & tEndkm.Text & ",NEW-" & aStatus & "," & lDate.Text & "," & Parse(9) & "," & Parse(10) & "," & Parse(11) & "," & Parse(12)
                    swRCSV.WriteLine(aLine1)


                End If


                Finally
                    ' Both streams are closed even if reading or indexing throws.
                    srRCSV.Close()
                    swRCSV.Close()
                End Try
            End If
            ' A link already listed in StatusNewA.txt is updated only there, and StatusA.txt is
            ' not touched.
            If FoundRecord = True Then GoTo SkipNewDoneStuff


            aFileForNewTextFile = Application.StartupPath & "\StatusA.txt"
            aFileToEmptyRenameToTemp = Application.StartupPath & "\StatusA_tmp.txt"

            ' If StatusA.txt is missing, it is created with a 13-column header so that the move
            ' and rewrite below always have a file to work on. Rows added here carry nine fields,
            ' with no coordinates.
            If Not File.Exists(aFileForNewTextFile) Then
                swNCSV = New StreamWriter(aFileForNewTextFile)
                swNCSV.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
                swNCSV.Close()
            End If
            If System.IO.File.Exists(aFileToEmptyRenameToTemp) = True Then
                System.IO.File.Delete(aFileToEmptyRenameToTemp)
            End If
            If System.IO.File.Exists(aFileForNewTextFile) = True Then
                System.IO.File.Move(aFileForNewTextFile, aFileToEmptyRenameToTemp)
            End If
            If System.IO.File.Exists(aFileToEmptyRenameToTemp) = True Then


                srCSV = New StreamReader(aFileToEmptyRenameToTemp)
                swCSV = New StreamWriter(aFileForNewTextFile)
                Try
                ' As above, blank lines and rows matching the four key fields are dropped. The
                ' header row does not match, so it is copied through.
                While srCSV.Peek <> -1
                    aLine = srCSV.ReadLine()
                    If Trim(aLine) = "" Then Continue While
                    Parse = Split(sansSpace(aLine), ",")
                    If UBound(Parse) >= 3 AndAlso (Trim(Parse(0)) = sansSpace(tDistrict.Text) And _
                       Trim(Parse(1)) = sansSpace(tLM.Text) And _
                        Trim(Parse(2)) = sansSpace(tVillageName.Text) And _
                        Trim(Parse(3)) = sansSpace(tLink.Text)) Then
                        bFound = True
                    Else
                        swCSV.WriteLine(aLine)
                    End If
                End While
                ' A new row is written for every save that reaches this point, whether or not an
                ' old row matched. This leaves exactly one row per matching key, placed at the
                ' end.
                aLine = tDistrict.Text & "," & tLM.Text & "," & tVillageName.Text & "," & tLink.Text & ",QUARETRA9E," & tStartkm.Text & "," & tEndkm.Text & "," & aStatus & "," & lDate.Text
                swCSV.WriteLine(aLine)


                Finally
                    srCSV.Close()
                    swCSV.Close()
                End Try
            End If

SkipNewDoneStuff:

            ' The distance and station counters are cleared for every status that passes the
            ' ietsfalse gate.
            totaldistance = 0
            afstand = 0
            nstation = 0
            nstation10 = 0


            If oSaveStatus = 1 Or oSaveStatus = 3 Or oSaveStatus = 2 Then


                ' This calls the next-link handler as though its button had been clicked. The
                ' counters are then cleared again after it returns.
                ButNextLink_Click(sender, e)

                ' bfirstcoordinate is set so that the next GPS fix is handled as the first
                ' coordinate of a new survey.
                bfirstcoordinate = True

                totaldistance = 0
                afstand = 0
                nstation = 0
                nstation10 = 0




                butExit.Enabled = True
                loginvitem.Enabled = False

                ' Clearing bsurveystarted means the guard at the top rejects another save until
                ' the survey is started again. The survey and link buttons are re-enabled for
                ' that.
                bsurveystarted = False

                buttonsurveystarted.BackColor = Color.LightGreen
                buttonsurveystarted.Enabled = True
                ButPrevLink.Enabled = True
                ButNextLink.Enabled = True
                ButPrevLink.Visible = True
                ButNextLink.Visible = True

                ' The on-screen inventory log is emptied, and the form returns to the first tab
                ' for the next link.
                lloginv.Items.Clear()
                TabControl1.SelectedTab = TabPage1

            End If

        End If
    End Sub

End Class
