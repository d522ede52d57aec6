' Loads the form's fields from a text file of "key=value" lines, and can seed a new section from a
' previous file's end point. ReadInitialValuesFromFile works purely by line order. It skips the
' first line, then takes the text after the first "=" on each following line. Each value goes to a
' fixed control or form field, and coded answers become single-digit strings or flag strings.
' ReadPrevValuesFromFile instead scans every line and matches keys by name, copying the end km and
' end description into the start fields. Both show the file name in the status text before opening
' it, and both dispose the reader in a Finally block, so read errors reach the caller.
Imports System.IO
Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each line's key is ignored; only the order of the reads decides where a value goes, so
    ''' adding or removing a read anywhere shifts every later field. After a successful read it
    ''' refreshes the buttons and zeroes the distance and station counters. If any read throws, the
    ''' reader is still disposed but that reset is skipped.
    ''' </summary>
    Public Sub ReadInitialValuesFromFile(ByVal infilename As String)
        tStatus.Text = "Reading from : " & infilename
        Dim sVal As String
        Dim sPart As String
        Dim nValue As Integer

        ' The reader is created before the Try, so a missing or unreadable file throws here with
        ' nothing to dispose, after the status text already names the file.
        Dim sr As New System.IO.StreamReader(infilename)
        Try
            ' The first line is read and discarded; the values start on the second line.
            sVal = sr.ReadLine
            ' Now the first lines
            sVal = sr.ReadLine
            ' This pattern is used for every field. InStr gives the 1-based position of the first
            ' "=", and Mid from the next character returns the rest of the line, so
            ' "District=North" yields "North". A line without "=" gives 0 and an empty value. Past
            ' the end of file ReadLine returns Nothing and InStr on Nothing also gives 0, so a
            ' short file leaves the remaining fields blank.
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ' Spaces around the value are trimmed, so "District = North" still gives "North".
            tDistrict.Text = Trim(sPart)

            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tLM.Text = Trim(sPart)

            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tLink.Text = Trim(sPart)

            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tevaluator.Text = Trim(sPart)

            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            troadno.Text = Trim(sPart)

            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tRoadName.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tComments0.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ' This line is always read, to keep later fields aligned, but the village name is only
            ' set when the file name contains "PART". Otherwise the value is dropped and the text
            ' box keeps what it had.
            If InStr(infilename, "PART") <> 0 Then
                tVillageName.Text = Trim(sPart)
            End If
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ldate.Text = Trim(sPart)

            ' Now ignore 2 lines
            sVal = sr.ReadLine
            ' Of these two reads only the first is discarded; the line read here is the one parsed
            ' below for the start km.
            sVal = sr.ReadLine
            ' Now read the fields we want
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ' Val reads the leading number and Format fixes three decimals, so "12.5" becomes
            ' "12.500"; an empty or non-numeric value becomes "0.000".
            tstartkm.Text = Format(Val(sPart), "#0.000")


            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tstartdesc.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tendkm.Text = Format(Val(sPart), "#0.000")
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tenddesc.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ctype1.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tsection.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tposition.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tsegment.Text = Trim(sPart)
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ' Segment start and end km use the same three-decimal formatting as the section start
            ' and end km.
            tsegstartkm.Text = Format(Val(sPart), "#0.000")
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            tsegendkm.Text = Format(Val(sPart), "#0.000")
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ' Road width keeps one decimal, so "7" becomes "7.0".
            tRoadWidth.Text = Format(Val(sPart), "#0.0")
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                ' Only the first character after "=" is kept, so "WET" and "W" both map to "0".
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            ' "/" is the fallback for any unrecognised or missing answer; matches are
            ' case-sensitive, so "w" also gives "/".
            Moisture = "/"
            If sPart = "W" Then ' Wet
                Moisture = "0"
            End If
            If sPart = "D" Then ' Dry
                Moisture = "1"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            ' General performance is stored as the raw single character, with no code mapping; a
            ' blank character trims to an empty string.
            GeneralPerformance1 = Trim(sPart)

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                ' Two-letter prefixes identify the quantity answer, so "SUFFICIENT" is cut to "SU"
                ' and gives "1".
                sPart = Mid(sVal, nValue + 1, 2)
            Else
                sPart = ""
            End If
            GravQuantity = "/"
            If sPart = "PL" Then ' PLENTY
                GravQuantity = "0"
            End If
            If sPart = "SU" Then ' SUFFICIENT
                GravQuantity = "1"
            End If
            If sPart = "IS" Then ' INSUFFICIENT
                GravQuantity = "2"
            End If
            If sPart = "EX" Then ' EXCESSIVE
                GravQuantity = "3"
            End If
            If sPart = "NO" Then ' NONE
                GravQuantity = "4"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            ' Six spaces are appended so Mid always returns six characters. A short answer such as
            ' "GOOD" becomes "GOOD  ", which is why the codes below include trailing spaces;
            ' without the padding "GOOD" would match nothing and fall back to "/".
            sVal = sVal & "      "
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 6)
            Else
                sPart = ""
            End If
            GravQuality = "/"
            If sPart = "VERY_G" Then ' VERY GOOD
                GravQuality = "0"
            End If
            If sPart = "GOOD  " Then ' GOOD
                GravQuality = "1"
            End If
            If sPart = "AVERAG" Then ' AVERAGE
                GravQuality = "2"
            End If
            If sPart = "POOR  " Then ' POOR
                GravQuality = "3"
            End If
            If sPart = "VERY_P" Then ' VERY POOR
                GravQuality = "4"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            ' Only the initial letter is tested: C, S and G map to "0", "1" and "2", and anything
            ' else leaves "/".
            Influencefactors = "/"
            If sPart = "C" Then ' Cutting 
                Influencefactors = "0"
            End If
            If sPart = "S" Then ' Side Slope
                Influencefactors = "1"
            End If
            If sPart = "G" Then ' Ground Level
                Influencefactors = "2"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            sVal = sVal & "      "
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 6)
            Else
                sPart = ""
            End If
            RoadProfile = "/"
            ' Only six characters are compared, so any answer beginning "GOOD(2" matches, whatever
            ' follows the bracket.
            If sPart = "VERY_G" Then
                RoadProfile = "0"
            End If
            If sPart = "GOOD(2" Then
                RoadProfile = "1"
            End If
            If sPart = "FLAT  " Then ' Flat
                RoadProfile = "2"
            End If
            If sPart = "UNEVEN" Then ' Uneven
                RoadProfile = "3"
            End If
            If sPart = "VERY_U" Then ' Very Uneven
                RoadProfile = "4"
            End If


            ' NEXT LINE
            sVal = sr.ReadLine
            ' Here ten characters are compared, so fourteen spaces are appended to pad an answer
            ' like "CANAL" to "CANAL     ". The trailing colon always falls beyond the ten
            ' characters taken.
            sVal = sVal & "              :"
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 10)
            Else
                sPart = ""
            End If
            Drainage = "/"
            If sPart = "WELL_ABOVE" Then ' Well above ground level
                Drainage = "0"
            End If
            If sPart = "SLIGHTLY_A" Then ' Slightly above ground Level
                Drainage = "1"
            End If
            If sPart = "LEVEL_WITH" Then ' Level with ground level
                Drainage = "2"
            End If
            If sPart = "SLIGHTLY_B" Then ' Slightly Below ground Level
                Drainage = "3"
            End If
            If sPart = "CANAL     " Then ' Canal
                Drainage = "4"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            sVal = sVal & "      "
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 6)
            Else
                sPart = ""
            End If
            RidingQuality = "/"
            If sPart = "VERY_G" Then ' VERY GOOD
                RidingQuality = "0"
            End If
            ' Riding quality uses the bracketed prefixes "GOOD(1" and "POOR(6", which differ from
            ' those tested for road profile, so the two lines' answers are not interchangeable.
            If sPart = "GOOD(1" Then ' GOOD
                RidingQuality = "1"
            End If
            If sPart = "AVERAG" Then ' AVERAGE
                RidingQuality = "2"
            End If
            If sPart = "POOR(6" Then ' POOR
                RidingQuality = "3"
            End If
            If sPart = "VERY_P" Then ' VERY POOR
                RidingQuality = "4"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            ' Each of the next six lines sets one position of sRidingQualityIF. "Y" gives "1", and
            ' any other answer, including lowercase "y" or a missing line, gives "0".
            If sPart = "Y" Then
                ' The Mid statement overwrites a character in place and never lengthens the
                ' string, so sRidingQualityIF must already hold at least six characters for every
                ' flag to be stored.
                Mid(sRidingQualityIF, 1, 1) = "1"
            Else
                Mid(sRidingQualityIF, 1, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sRidingQualityIF, 2, 1) = "1"
            Else
                Mid(sRidingQualityIF, 2, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sRidingQualityIF, 3, 1) = "1"
            Else
                Mid(sRidingQualityIF, 3, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sRidingQualityIF, 4, 1) = "1"
            Else
                Mid(sRidingQualityIF, 4, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sRidingQualityIF, 5, 1) = "1"
            Else
                Mid(sRidingQualityIF, 5, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sRidingQualityIF, 6, 1) = "1"
            Else
                Mid(sRidingQualityIF, 6, 1) = "0"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                ' The next six lines fill positions 1 to 6 of sMaintenanceAction by the same rule;
                ' answers Y, N, N, Y, N, N leave "100100" in its first six characters.
                Mid(sMaintenanceAction, 1, 1) = "1"
            Else
                Mid(sMaintenanceAction, 1, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sMaintenanceAction, 2, 1) = "1"
            Else
                Mid(sMaintenanceAction, 2, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sMaintenanceAction, 3, 1) = "1"
            Else
                Mid(sMaintenanceAction, 3, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sMaintenanceAction, 4, 1) = "1"
            Else
                Mid(sMaintenanceAction, 4, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sMaintenanceAction, 5, 1) = "1"
            Else
                Mid(sMaintenanceAction, 5, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sMaintenanceAction, 6, 1) = "1"
            Else
                Mid(sMaintenanceAction, 6, 1) = "0"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                ' Six more lines fill sIsolatedProblems positions 1 to 6, again with only "Y"
                ' giving "1".
                Mid(sIsolatedProblems, 1, 1) = "1"
            Else
                Mid(sIsolatedProblems, 1, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sIsolatedProblems, 2, 1) = "1"
            Else
                Mid(sIsolatedProblems, 2, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sIsolatedProblems, 3, 1) = "1"
            Else
                Mid(sIsolatedProblems, 3, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sIsolatedProblems, 4, 1) = "1"
            Else
                Mid(sIsolatedProblems, 4, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sIsolatedProblems, 5, 1) = "1"
            Else
                Mid(sIsolatedProblems, 5, 1) = "0"
            End If
            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1, 1)
            Else
                sPart = ""
            End If
            If sPart = "Y" Then
                Mid(sIsolatedProblems, 6, 1) = "1"
            Else
                Mid(sIsolatedProblems, 6, 1) = "0"
            End If

            ' NEXT LINE
            sVal = sr.ReadLine
            nValue = InStr(sVal, "=")
            If nValue > 0 Then
                sPart = Mid(sVal, nValue + 1)
            Else
                sPart = ""
            End If
            ' The comments line is the last one read, and any lines after it are ignored. Its
            ' value runs to the end of the line, so a comment may itself contain "=".
            tcomments.Text = Trim(sPart)
        Finally
            ' Runs on success or error so the file is released; exceptions are not caught here and
            ' pass to the caller.
            If sr IsNot Nothing Then CType(sr, IDisposable).Dispose()
        End Try

        ' Reached only when every read above succeeded, so the buttons are refreshed only after
        ' all fields are filled.
        SetAllButtons()
        ' The distance accumulators and station counters start from zero for the newly loaded
        ' section.
        totaldistance = 0.0
        afstand = 0.0
        nStation = 0
        nStation10 = 0

    End Sub
    ''' <summary>
    ''' Scans the whole file rather than reading by position, and copies the "endkm" and "enddesc"
    ''' values into the start km and start description so a new section begins where the previous
    ''' file finished. Only those two fields change; the counters reset by ReadInitialValuesFromFile
    ''' are left as they are.
    ''' </summary>
    Public Sub ReadPrevValuesFromFile(ByVal infilename As String)
        tStatus.Text = "Reading from : " & infilename
        Dim sval As String
        Dim sPart As String
        Dim nValue As Integer
        Dim sr As New System.IO.StreamReader(infilename)
        Try
            ' Peek returns -1 at end of stream, so every line is visited; when a key appears more
            ' than once, the last occurrence wins.
            Do While sr.Peek <> -1 ' pick up the values stored in the header
                sval = sr.ReadLine
                nValue = InStr(sval, "=")
                If nValue > 0 Then
                    ' The key is everything before the first "=", compared exactly with no
                    ' trimming and case-sensitively, so "endkm =5" or "EndKm=5" is not recognised.
                    sPart = Mid(sval, 1, nValue - 1)
                    ' Unlike the initial read, the value is copied as is, with no Trim or
                    ' three-decimal formatting, so "endkm=12.5" puts "12.5" in the start km box.
                    If sPart = "endkm" Then tstartkm.Text = Mid(sval, nValue + 1)
                    If sPart = "enddesc" Then tstartdesc.Text = Mid(sval, nValue + 1)
                End If
            Loop
        Finally
            ' Releases the file even when a read fails.
            If sr IsNot Nothing Then CType(sr, IDisposable).Dispose()
        End Try
    End Sub

End Class
