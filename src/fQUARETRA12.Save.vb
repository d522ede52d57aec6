' Saves the inspection of the selected link when the Save button is clicked. It writes a key=value
' report file named after the link and the save status. For a completed save it also appends a
' survey-end record to the link's inventory file. It then records the link's status in
' StatusNewA.txt, or in StatusA.txt if the link is not listed there. The handler relies on
' checksave to leave the form-level oSaveStatus and ietsfalse for it to read. It also uses form
' fields such as Moisture and the flag strings filled elsewhere on the form. A separate helper
' decides a button state from the first pixel of a bitmap.
Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    Private Sub ButSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSave.Click
        ' A link text that is empty or begins with the 12 characters "Not Selected" stops the save
        ' before anything is written. Or evaluates both tests, and Mid on a short or empty string
        ' just returns fewer characters.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then MsgBox("Please select a Link") : Exit Sub

        ' With GPS, the end km written to the report and to the status list is the measured
        ' distance, not what the inspector typed.
        If bUseGPS Then tendkm.Text = ltotalafstand.Text

        ' Both flags are preset before checksave runs. The branches below therefore see
        ' oSaveStatus 1 and ietsfalse False unless checksave changes them.
        ietsfalse = False
        oSaveStatus = 1
        Dim mStatus As String = "DONE"
        checksave()
        ' Status 0 ends the handler here, so no report, inventory record or status line is
        ' written.
        If oSaveStatus = 0 Then
            mStatus = "RETRY"
        Else
            ' mStatus already starts as "DONE", so any status other than 0, 2 or 3 also saves as
            ' DONE if ietsfalse allows it.
            If oSaveStatus = 1 Then mStatus = "DONE"
            If oSaveStatus = 2 Then
                mStatus = "PART"
                ' PART and CONSTR clear ietsfalse again, so they always write files whatever
                ' checksave set. For status 1 the write depends on ietsfalse.
                ietsfalse = False
            End If
            If oSaveStatus = 3 Then
                mStatus = "CONSTR"
                ietsfalse = False
            End If

            ' Everything from here on, including the report, the inventory record, the status
            ' files and moving to the next link, happens only when ietsfalse is False.
            If ietsfalse = False Then

                Dim fnaam As String = tLink.Text
                ' Underscores in the link become '#', so the "_" before the status is the only one
                ' in the name. For link "A_B" saved as PART, the file is "A#B#QUARETRA12#_PART.txt".
                fnaam = Replace(fnaam, "_", "#")
                ' Trim is applied after the underscore replacement, so leading or trailing spaces
                ' in the link never reach the file name.
                Dim outfilename As String = Trim(fnaam) + "#QUARETRA12#_" + mStatus + ".txt"
                ' Only the bare file name is shown to the user. The data directory is added on the
                ' next line.
                toutfilename.Text = "last file saved : " + outfilename
                ' Reports go to the folder held in fMain.tDataDirectoryData, whereas the status
                ' files further down live in the application's startup folder.
                outfilename = fMain.tDataDirectoryData.Text + "\" + outfilename
                ' The writer is opened without append, so saving the same link again with the same
                ' status replaces the earlier report. The Using block closes the file even if a
                ' write fails.
                Using writer As New System.IO.StreamWriter(outfilename)
                    ' project information
                    writer.WriteLine("##########")

                    writer.WriteLine("District=" + Trim(tDistrict.Text))
                    writer.WriteLine("Local Municipality=" + Trim(tLM.Text))
                    writer.WriteLine("Link Name=" + Trim(tLink.Text))
                    writer.WriteLine("Evaluator=" + Trim(tevaluator.Text))
                    writer.WriteLine("Roadno=" + Trim(troadno.Text))
                    writer.WriteLine("Road Name=" + Trim(tRoadName.Text))
                    writer.WriteLine("Comments=" + Trim(tComments0.Text))
                    writer.WriteLine("Village Name=" + Trim(tVillageName.Text))
                    ' Date comes from the ldate label, while Time is read from the clock at the
                    ' moment of saving.
                    writer.WriteLine("Date=" + Trim(ldate.Text))
                    writer.WriteLine("Time=" + TimeOfDay)
                    ' Val reads the leading number of the text and gives 0 when there is none. For
                    ' example, "12.3456" is written as "12.346" and "abc" as "0.000".
                    writer.WriteLine("startkm=" + Format(Val(tstartkm.Text), "#0.000"))
                    ' The description fields are written untrimmed, unlike most other fields.
                    writer.WriteLine("startdesc=" + tstartdesc.Text)
                    writer.WriteLine("endkm=" + Format(Val(tendkm.Text), "#0.000"))
                    writer.WriteLine("enddesc=" + tenddesc.Text)
                    writer.WriteLine("type=" + Trim(ctype1.Text))
                    writer.WriteLine("section=" + Trim(tsection.Text))
                    writer.WriteLine("position=" + Trim(tposition.Text))
                    writer.WriteLine("segment=" + Trim(tsegment.Text))
                    writer.WriteLine("segment_start_km=" + Format(Val(tsegstartkm.Text), "#0.000"))
                    writer.WriteLine("segment_end_km=" + Format(Val(tsegendkm.Text), "#0.000"))
                    ' Road width uses one decimal, so "6.25" is written as "6.3" and "6.24" as
                    ' "6.2".
                    writer.WriteLine("Av Road Width=" + Format(Val(tRoadWidth.Text), "#0.0"))
                    ' Each rating is held as a code string. A code outside the listed cases,
                    ' including an empty one, is written as NA.
                    Select Case Moisture
                        Case "0"
                            writer.WriteLine("MOISTURE=" + "WET")
                        Case "1"
                            writer.WriteLine("MOISTURE=" + "DRY")
                        Case Else
                            writer.WriteLine("MOISTURE=" + "NA")
                    End Select
                    ' Codes 0 to 5 are written unchanged. This block differs from the others only
                    ' in that it does not translate the codes into words.
                    Select Case GeneralPerformance1
                        Case "0"
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "0")
                        Case "1"
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "1")
                        Case "2"
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "2")
                        Case "3"
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "3")
                        Case "4"
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "4")
                        Case "5"
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "5")
                        Case Else
                            writer.WriteLine("GENERAL_PERFORMANCE=" + "NA")
                    End Select
                    Select Case GravQuantity
                        Case "0"
                            writer.WriteLine("GRAVEL_QUANTITY=" + "PLENTY")
                        Case "1"
                            writer.WriteLine("GRAVEL_QUANTITY=" + "SUFFICIENT")
                        Case "2"
                            writer.WriteLine("GRAVEL_QUANTITY=" + "ISOLATED_EXPOSURES")
                        Case "3"
                            writer.WriteLine("GRAVEL_QUANTITY=" + "EXTENSIVE_EXPOSURES")
                        Case "4"
                            writer.WriteLine("GRAVEL_QUANTITY=" + "NONE")

                        Case Else
                            writer.WriteLine("GRAVEL_QUANTITY=" + "NA")
                    End Select
                    Select Case GravQuality
                        Case "0"
                            writer.WriteLine("GRAVEL_QUALITY=" + "VERY_GOOD")
                        Case "1"
                            writer.WriteLine("GRAVEL_QUALITY=" + "GOOD")
                        Case "2"
                            writer.WriteLine("GRAVEL_QUALITY=" + "AVERAGE")
                        Case "3"
                            writer.WriteLine("GRAVEL_QUALITY=" + "POOR")
                        Case "4"
                            writer.WriteLine("GRAVEL_QUALITY=" + "VERY_POOR")
                        Case Else
                            writer.WriteLine("GRAVEL_QUALITY=" + "NA")
                    End Select
                    Select Case Influencefactors
                        Case "0"
                            writer.WriteLine("INFLUENCING_FACTORS=" + "CLAY")
                        Case "1"
                            writer.WriteLine("INFLUENCING_FACTORS=" + "SAND")
                        Case "2"
                            writer.WriteLine("INFLUENCING_FACTORS=" + "GRAVEL/STONES")
                        Case Else
                            writer.WriteLine("INFLUENCING_FACTORS=" + "NA")
                    End Select
                    Select Case RoadProfile
                        Case "0"
                            writer.WriteLine("ROAD_PROFILE/SHAPE=" + "VERY_GOOD(4%)")
                        Case "1"
                            writer.WriteLine("ROAD_PROFILE/SHAPE=" + "GOOD(2%)")
                        Case "2"
                            writer.WriteLine("ROAD_PROFILE/SHAPE=" + "FLAT")
                        Case "3"
                            writer.WriteLine("ROAD_PROFILE/SHAPE=" + "UNEVEN")
                        Case "4"
                            writer.WriteLine("ROAD_PROFILE/SHAPE=" + "VERY_UNEVEN")
                        Case Else
                            writer.WriteLine("ROAD_PROFILE/SHAPE=" + "NA")
                    End Select
                    Select Case Drainage
                        Case "0"
                            writer.WriteLine("DRAINAGE_FROM_THE_ROAD=" + "WELL_ABOVE_GROUND")
                        Case "1"
                            writer.WriteLine("DRAINAGE_FROM_THE_ROAD=" + "SLIGHTLY_ABOVE")
                        Case "2"
                            writer.WriteLine("DRAINAGE_FROM_THE_ROAD=" + "LEVEL_WITH_GROUND")
                        Case "3"
                            writer.WriteLine("DRAINAGE_FROM_THE_ROAD=" + "SLIGHTLY_BELOW")
                        Case "4"
                            writer.WriteLine("DRAINAGE_FROM_THE_ROAD=" + "CANAL")
                        Case Else
                            writer.WriteLine("DRAINAGE_FROM_THE_ROAD=" + "NA")
                    End Select
                    Select Case RidingQuality
                        Case "0"
                            writer.WriteLine("RIDING QUALITY/SAFETY=" + "VERY_GOOD(>100KMH)")
                        Case "1"
                            writer.WriteLine("RIDING QUALITY/SAFETY=" + "GOOD(100KMH)")
                        Case "2"
                            writer.WriteLine("RIDING QUALITY/SAFETY=" + "AVERAGE(80KMH)")
                        Case "3"
                            writer.WriteLine("RIDING QUALITY/SAFETY=" + "POOR(60KMH)")
                        Case "4"
                            writer.WriteLine("RIDING QUALITY/SAFETY=" + "VERY_POOR(40KMH)")
                        Case Else
                            writer.WriteLine("RIDING QUALITY/SAFETY=" + "NA")
                    End Select
                    ' sRidingQualityIF holds one character per factor, in the order of the six
                    ' blocks below, and only "1" counts as YES. For "100100" corrugation and
                    ' potholes are YES and the other four are NA. A shorter string gives NA for
                    ' the missing positions, because Mid returns an empty string past the end.
                    If Mid(sRidingQualityIF, 1, 1) = "1" Then
                        writer.WriteLine("INFLUENCING_FACTORS_CORRUGATION=YES")
                    Else
                        writer.WriteLine("INFLUENCING_FACTORS_CORRUGATION=NA")
                    End If
                    If Mid(sRidingQualityIF, 2, 1) = "1" Then
                        writer.WriteLine("INFLUENCING_FACTORS_LOOSE_MATERIAL=YES")
                    Else
                        writer.WriteLine("INFLUENCING_FACTORS_LOOSE_MATERIAL=NA")
                    End If
                    If Mid(sRidingQualityIF, 3, 1) = "1" Then
                        writer.WriteLine("INFLUENCING_FACTORS_STONINESS=YES")
                    Else
                        writer.WriteLine("INFLUENCING_FACTORS_STONINESS=NA")
                    End If
                    If Mid(sRidingQualityIF, 4, 1) = "1" Then
                        writer.WriteLine("INFLUENCING_FACTORS_POTHOLES=YES")
                    Else
                        writer.WriteLine("INFLUENCING_FACTORS_POTHOLES=NA")
                    End If
                    If Mid(sRidingQualityIF, 5, 1) = "1" Then
                        writer.WriteLine("INFLUENCING_FACTORS_RUTS=YES")
                    Else
                        writer.WriteLine("INFLUENCING_FACTORS_RUTS=NA")
                    End If
                    If Mid(sRidingQualityIF, 6, 1) = "1" Then
                        writer.WriteLine("INFLUENCING_FACTORS_EROSION=YES")
                    Else
                        writer.WriteLine("INFLUENCING_FACTORS_EROSION=NA")
                    End If

                    ' sMaintenanceAction uses the same one-character-per-flag layout as the riding
                    ' quality factors. Here the six positions stand for the six maintenance
                    ' actions in the order written.
                    If Mid(sMaintenanceAction, 1, 1) = "1" Then
                        writer.WriteLine("MAINTENANCE_ACTION_LOCAL_REPAIRS=YES")
                    Else
                        writer.WriteLine("MAINTENANCE_ACTION_LOCAL_REPAIRS=NA")
                    End If
                    If Mid(sMaintenanceAction, 2, 1) = "1" Then
                        writer.WriteLine("MAINTENANCE_ACTION_BLADING=YES")
                    Else
                        writer.WriteLine("MAINTENANCE_ACTION_BLADING=NA")
                    End If
                    If Mid(sMaintenanceAction, 3, 1) = "1" Then
                        writer.WriteLine("MAINTENANCE_ACTION_HEAVY_BLADING=YES")
                    Else
                        writer.WriteLine("MAINTENANCE_ACTION_HEAVY_BLADING=NA")
                    End If
                    If Mid(sMaintenanceAction, 4, 1) = "1" Then
                        writer.WriteLine("MAINTENANCE_ACTION_REGRAVELLING=YES")
                    Else
                        writer.WriteLine("MAINTENANCE_ACTION_REGRAVELLING=NA")
                    End If
                    If Mid(sMaintenanceAction, 5, 1) = "1" Then
                        writer.WriteLine("MAINTENANCE_ACTION_RESHAPING=YES")
                    Else
                        writer.WriteLine("MAINTENANCE_ACTION_RESHAPING=NA")
                    End If
                    If Mid(sMaintenanceAction, 6, 1) = "1" Then
                        writer.WriteLine("MAINTENANCE_ACTION_DRAINS=YES")
                    Else
                        writer.WriteLine("MAINTENANCE_ACTION_DRAINS=NA")
                    End If

                    ' sIsolatedProblems follows the same six-position flag layout, one position
                    ' per problem below.
                    If Mid(sIsolatedProblems, 1, 1) = "1" Then
                        writer.WriteLine("ISOLATED_PROBLEMS_POTHOLES=YES")
                    Else
                        writer.WriteLine("ISOLATED_PROBLEMS_POTHOLES=NA")
                    End If
                    If Mid(sIsolatedProblems, 2, 1) = "1" Then
                        writer.WriteLine("ISOLATED_PROBLEMS_SUBGRADE_EXPOSURE=YES")
                    Else
                        writer.WriteLine("ISOLATED_PROBLEMS_SUBGRADE_EXPOSURE=NA")
                    End If
                    If Mid(sIsolatedProblems, 3, 1) = "1" Then
                        writer.WriteLine("ISOLATED_PROBLEMS_TRANSVERSE_EROSION=YES")
                    Else
                        writer.WriteLine("ISOLATED_PROBLEMS_TRANSVERSE_EROSION=NA")
                    End If
                    If Mid(sIsolatedProblems, 4, 1) = "1" Then
                        writer.WriteLine("ISOLATED_PROBLEMS_LONGITUDINAL_EROSION=YES")
                    Else
                        writer.WriteLine("ISOLATED_PROBLEMS_LONGITUDINAL_EROSION=NA")
                    End If
                    If Mid(sIsolatedProblems, 5, 1) = "1" Then
                        writer.WriteLine("ISOLATED_PROBLEMS_ROUGH_AREA=YES")
                    Else
                        writer.WriteLine("ISOLATED_PROBLEMS_ROUGH_AREA=NA")
                    End If
                    If Mid(sIsolatedProblems, 6, 1) = "1" Then
                        writer.WriteLine("ISOLATED_PROBLEMS_SLIPPERINESS=YES")
                    Else
                        writer.WriteLine("ISOLATED_PROBLEMS_SLIPPERINESS=NA")
                    End If

                    writer.WriteLine("COMMENTS=" + tcomments.Text)
                End Using
                ' Inside this block oSaveStatus can still be a value other than 1, 2 or 3. Such a
                ' value writes the report but skips the inventory record and the photo.
                If oSaveStatus = 1 Or oSaveStatus = 2 Or oSaveStatus = 3 Then
                    rVGI = 0
                    ' The survey-end record is written when GPS is in use, or in the main form's
                    ' debug mode even without GPS.
                    If (bUseGPS = True Or fMain.bbDebug = True) Then
                        fnaam = tLink.Text
                        fnaam = Replace(fnaam, "_", "#")
                        Dim outfilenameK As String = Trim(fnaam) + "#QUARETRA12#_INVENTORY.txt"
                        outfilenameK = fMain.tDataDirectoryData.Text + "\" + outfilenameK
                        ' Passing True opens the inventory file in append mode. Each save adds one
                        ' "Survey Ended" line after whatever the file already holds, and creates
                        ' the file if it is missing.
                        Using writer As New System.IO.StreamWriter(outfilenameK, True)
                            ' gps information
                            writer.WriteLine("Survey Ended," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text)
                            ' The on-screen log adds the full path of the report written above to
                            ' the same record. It does not show the inventory file's path.
                            lloginv.Items.Add("Survey Ended," + Format(gtime, "#0.000") + "," + Format(lat, "#0.0000000") + "," + Format(lon, "#0.0000000") + "," + Format(elev, "#0.0") + "," + ltotalafstand.Text + "---->" + outfilename)
                        End Using
                    End If
                    If (bUseCamera = True) Then
                        TakePhoto()
                    End If
                End If
                '*** save status ***
                Dim cline As String
                Dim splitline() As String
                Dim lfound As Boolean = False
                Dim lfounditem As Boolean = False
                Dim lfoundline As String = ""
                ' The status list is rewritten by renaming it to a temporary file and copying it
                ' back line by line. Only the line for this link is held back.
                Dim afilename As String = Application.StartupPath + "\StatusNewA.txt"
                Dim afilenameTMP As String = Application.StartupPath + "\StatusNew_tmp.txt"
                ' A leftover temporary file is deleted first, because File.Move throws when the
                ' destination already exists.
                If System.IO.File.Exists(afilenameTMP) Then System.IO.File.Delete(afilenameTMP)
                If System.IO.File.Exists(afilename) Then System.IO.File.Move(afilename, afilenameTMP)
                ' When StatusNewA.txt did not exist there is nothing to copy, lfound stays False,
                ' and the update falls through to StatusA.txt.
                If System.IO.File.Exists(afilenameTMP) Then
                    Dim readerA As New System.IO.StreamReader(afilenameTMP)
                    Dim writerA As New System.IO.StreamWriter(afilename)
                    Do While readerA.Peek <> -1
                        cline = readerA.ReadLine
                        ' Blank lines are dropped from StatusNewA.txt during the copy.
                        If Trim(cline) = "" Then Continue Do
                        splitline = Split(sansSpace(cline), ",")
                        ' Lines of fewer than four comma fields are kept as they are. Both sides
                        ' are compared without spaces.
                        If UBound(splitline) >= 3 AndAlso (Trim(splitline(0)) = sansSpace(tDistrict.Text) And Trim(splitline(1)) = sansSpace(tLM.Text) And Trim(splitline(2)) = sansSpace(tVillageName.Text) And Trim(splitline(3)) = sansSpace(tLink.Text)) Then
                            ' A matching line is not copied. If several lines match, all are
                            ' removed and only the last one is kept in lfoundline for the
                            ' replacement below.
                            lfound = True : lfounditem = True : lfoundline = cline
                        Else
                            writerA.WriteLine(cline)
                        End If
                    Loop
                    If lfound = True Then
                        ' The retained line is split in its space-free form, so the four trailing
                        ' fields copied from it lose any spaces they had.
                        splitline = Split(sansSpace(lfoundline), ",")
                        ' dm , lm , dorp , link , Quaretra, from, to , status , datum
                        cline = tDistrict.Text + "," + tLM.Text + "," + tVillageName.Text + "," + tLink.Text + "," + "QUARETRA12" + "," + tstartkm.Text + "," + tendkm.Text + "," + "NEW-" + mStatus + "," + ldate.Text + "," + splitline(9) + "," + splitline(10) + "," + splitline(11) + "," + splitline(12)
                        ' The updated line goes at the end of the file rather than where the old
                        ' line stood.
                        writerA.WriteLine(cline)
                    End If

                    ' Both files are closed only here, after the loop, since these reader and
                    ' writer are not in Using blocks.
                    readerA.Close()
                    writerA.Close()
                End If

                ' A link found in StatusNewA.txt is updated only there, and StatusA.txt is left
                ' untouched.
                If lfound = True Then
                Else

                    afilename = Application.StartupPath + "\StatusA.txt"
                    afilenameTMP = Application.StartupPath + "\StatusA_tmp.txt"

                    ' A new StatusA.txt starts with a header line. That header passes through the
                    ' copy below unchanged because it never matches a link.
                    If System.IO.File.Exists(afilename) = False Then
                        Dim writerO As New System.IO.StreamWriter(afilename)
                        writerO.WriteLine("DM,LM,Village,Link,QUARETRA,from,To,Status,Date,sLat,sLon,eLat,eLon")
                        writerO.Close()
                    End If


                    If System.IO.File.Exists(afilenameTMP) Then System.IO.File.Delete(afilenameTMP)
                    If System.IO.File.Exists(afilename) Then System.IO.File.Move(afilename, afilenameTMP)
                    If System.IO.File.Exists(afilenameTMP) Then
                        Dim readerA As New System.IO.StreamReader(afilenameTMP)
                        Dim writerA As New System.IO.StreamWriter(afilename)
                        ' Unlike the first list, blank lines are copied back here.
                        Do While readerA.Peek <> -1
                            cline = readerA.ReadLine
                            ' Lines of fewer than four comma fields, blank ones included, are
                            ' kept as they are.
                            splitline = Split(sansSpace(cline), ",")
                            ' dm , lm , dorp , link , Quaretra, from, to , status , datum
                            If UBound(splitline) >= 3 AndAlso (Trim(splitline(0)) = sansSpace(tDistrict.Text) And Trim(splitline(1)) = sansSpace(tLM.Text) And Trim(splitline(2)) = sansSpace(tVillageName.Text) And Trim(splitline(3)) = sansSpace(tLink.Text)) Then
                                ' Any existing line for this link is dropped and not copied.
                                lfound = True
                            Else
                                writerA.WriteLine(cline)
                            End If
                        Loop
                        ' One line for the link is always appended, with the plain status and no
                        ' "NEW-" prefix. It has nine fields, so the four coordinate columns of the
                        ' header are left out.
                        cline = tDistrict.Text + "," + tLM.Text + "," + tVillageName.Text + "," + tLink.Text + "," + "QUARETRA12" + "," + tstartkm.Text + "," + tendkm.Text + "," + mStatus + "," + ldate.Text
                        writerA.WriteLine(cline)
                        readerA.Close()
                        writerA.Close()
                    End If
                End If
                ' The distance and station counters are cleared so the next survey starts from
                ' zero. They are cleared for every save that reaches this point, PART included.
                totaldistance = 0
                afstand = 0
                nStation = 0
                nStation10 = 0
                ' DONE and CONSTR move on to the next link. PART keeps the current link on the
                ' form so the survey can continue.
                If oSaveStatus = 1 Or oSaveStatus = 3 Then ButNextLink_Click(sender, e)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns False when the red component of the bitmap's top-left pixel is 0 and True otherwise.
    ''' No other pixel or colour channel is read, so the image's colour at (0, 0) alone sets the
    ''' result.
    ''' </summary>
    Public Function checkbuttonstatus(ByVal fxprentjie As Bitmap) As Boolean
        Dim lGP As Boolean = True
        Dim lGQ As Boolean = True
        Dim lGQA As Boolean = True
        Dim lRP As Boolean = True

        If fxprentjie.GetPixel(0, 0).R = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

End Class
