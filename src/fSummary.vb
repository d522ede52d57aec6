''' <summary>
''' Summarises the QUARETRA rows of StatusA.txt as kilometres and link counts, grouped by village or
''' by date. On load the file is parsed once. Totals build up in arrays whose row index equals the
''' entry's position in ListVillages or ListDates, and both tables are written into ListReportRaw
''' with a dashed line between them. ShowReport runs from the Show button and from either radio
''' button, and copies one half of ListReportRaw into ListReport with headers and a total row from
''' sums. Export writes whatever ListReport currently holds to a file named after ExportType and
''' today's date.
''' </summary>
Public Class fSummary
    Dim sline As String
    Private ss() As String
    ''' <summary>
    ''' Row i holds totals for the village at index i of ListVillages, as km and count pairs for 9B
    ''' (columns 0,1), 9D (2,3) and 9E (4,5), so at most 1001 villages fit.
    ''' </summary>
    Dim sumVillages(1000, 6) As Single
    ''' <summary>
    ''' Same layout as sumVillages, with row i matching index i of ListDates.
    ''' </summary>
    Dim sumDates(1000, 6) As Single
    ''' <summary>
    ''' Row 0 sums the village path and row 1 the date path; every counted row adds to both under
    ''' the same conditions.
    ''' </summary>
    Dim sums(2, 6) As Single
    ''' <summary>
    ''' Goes into the export file name; ShowReport sets it to DATE or VILLAGE NAME.
    ''' </summary>
    Dim ExportType As String = "ALL"
    Dim skm, ekm, tkm As Single

    ''' <summary>
    ''' Removes whitespace anywhere in the string, not just at the ends, so "New Town" becomes
    ''' "NewTown" and names compare without spacing differences.
    ''' </summary>
    Public Function sansSpace(ByVal s As String) As String
        s = Replace(s, vbTab, "")
        s = Replace(s, vbCr, "")
        s = Replace(s, vbLf, "")
        Return Replace(s, " ", "")
    End Function


    Private Sub fSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myfile As String
        Dim FirstTime_A, FirstTime_A2, FirstTime_A1 As Boolean
        Dim i, j As Long
        FirstTime_A = False : FirstTime_A1 = False : FirstTime_A2 = False


        For i = 0 To 999
            For j = 0 To 5
                sumVillages(i, j) = 0
            Next j
        Next i

        For i = 0 To 999
            For j = 0 To 5
                sumDates(i, j) = 0
            Next j
        Next i

        For i = 0 To 1
            For j = 0 To 5
                sums(i, j) = 0
            Next j
        Next i


        ListReport.Items.Clear()
        ListVillages.Items.Clear()
        ListDates.Items.Clear()
        myfile = Application.StartupPath + "\" + "StatusA.txt"
        ' When the file is missing, every list stays empty and ShowReport shows only headers and
        ' zero totals.
        If System.IO.File.Exists(myfile) = True Then
            Dim objReaderA = New System.IO.StreamReader(myfile)
            ' Marks the first non-blank line as a header to be skipped.
            FirstTime_A = True
            Do While objReaderA.Peek <> -1
                sline = objReaderA.ReadLine()
                If Trim(sline) = "" Then
                ElseIf FirstTime_A = True Then
                    FirstTime_A = False
                Else
                    ' The extra commas make Split return at least 15 fields, so ss(8) exists even
                    ' on short lines.
                    sline = sansSpace(sline) & ",,,,,,,,,,,,,,"
                    ss = Split(sansSpace(sline), ",")

                    ' Only rows whose type field contains QUARETRA are counted.
                    If InStr(ss(4), "QUARETRA") = 0 Then
                        Continue Do

                    End If

                    ' The same date written with slashes or with dashes becomes one ListDates
                    ' entry.
                    ss(8) = Replace(ss(8), "/", "-")

                    sline = ""
                    For i = 0 To 3
                        ' Mid pads or cuts each field to exactly 9 characters before formatting,
                        ' e.g. "ABC" becomes "ABC" plus six spaces.
                        sline += String.Format("{0, -9}", Mid(ss(i) & "         ", 1, 9)) & " "
                    Next i
                    ' The type field is cut to 6 characters, so "QUARETRA9B" shows as "QUARET".
                    sline += String.Format("{0, 6}", Mid(ss(4) & "       ", 1, 6))
                    sline += String.Format("{0, 7}", Mid(ss(5) & "       ", 1, 7))
                    sline += String.Format("{0, 7}", Mid(ss(6) & "       ", 1, 7))
                    sline += String.Format("{0, 7}", Mid(ss(7) & "       ", 1, 7))
                    sline += String.Format("{0, -10}", Mid(ss(8) & "          ", 1, 10)) & " "

                    ' This detail list stays in ListReport only until ShowReport clears it;
                    ' exporting before then saves these rows under the ALL name.
                    ListReport.Items.Add(sline)

                    ' Values above 5 are divided by 1000. For example, fields 0 and 1200 give
                    ' 1200, stored as 1.2, while 2.5 and 4 give 1.5, kept as is.
                    tkm = Math.Abs(Val(ss(6)) - Val(ss(5)))
                    If tkm > 5 Then tkm /= 1000

                    ' Linear search by village name. A type holding several codes adds to each
                    ' matching pair, and a QUARETRA type with none of them adds only zeros.
                    For i = 0 To ListVillages.Items.Count - 1
                        If ss(2) = ListVillages.Items(i) Then
                            If InStr(ss(4), "9B") <> 0 Then
                                sumVillages(i, 0) += tkm
                                sums(0, 0) += tkm
                                sumVillages(i, 1) += 1
                                sums(0, 1) += 1
                            End If

                            If InStr(ss(4), "9D") <> 0 Then
                                sumVillages(i, 2) += tkm
                                sums(0, 2) += tkm
                                sumVillages(i, 3) += 1
                                sums(0, 3) += 1
                            End If

                            If InStr(ss(4), "9E") <> 0 Then
                                sumVillages(i, 4) += tkm
                                sums(0, 4) += tkm
                                sumVillages(i, 5) += 1
                                sums(0, 5) += 1
                            End If

                            ' Skips the append below, since the village already has a row.
                            GoTo BY_DATE
                        End If


                    Next i
                    'add the Village not present in the list yet!

                    ListVillages.Items.Add(ss(2))
                    ' The new village takes the next row, keeping array rows aligned with list
                    ' positions.
                    i = ListVillages.Items.Count - 1
                    If InStr(ss(4), "9B") <> 0 Then
                        sumVillages(i, 0) += tkm
                        sums(0, 0) += tkm
                        sumVillages(i, 1) += 1
                        sums(0, 1) += 1
                    End If
                    If InStr(ss(4), "9D") <> 0 Then
                        sumVillages(i, 2) += tkm
                        sums(0, 2) += tkm
                        sumVillages(i, 3) += 1
                        sums(0, 3) += 1
                    End If

                    If InStr(ss(4), "9E") <> 0 Then
                        sumVillages(i, 4) += tkm
                        sums(0, 4) += tkm
                        sumVillages(i, 5) += 1
                        sums(0, 5) += 1

                    End If

BY_DATE:
                    ' Same lookup-or-append scheme as for villages, keyed on the normalised date.
                    For i = 0 To ListDates.Items.Count - 1
                        If ss(8) = ListDates.Items(i) Then

                            If InStr(ss(4), "9B") <> 0 Then
                                sumDates(i, 0) += tkm
                                sums(1, 0) += tkm
                                sumDates(i, 1) += 1
                                sums(1, 1) += 1
                            End If
                            If InStr(ss(4), "9D") <> 0 Then
                                sumDates(i, 2) += tkm
                                sums(1, 2) += tkm
                                sumDates(i, 3) += 1
                                sums(1, 3) += 1
                            End If

                            If InStr(ss(4), "9E") <> 0 Then
                                sumDates(i, 4) += tkm
                                sums(1, 4) += tkm
                                sumDates(i, 5) += 1
                                sums(1, 5) += 1
                            End If

                            GoTo END_INSERT

                        End If
                    Next i
                    'add the survey date that wasn't present already
                    ListDates.Items.Add(ss(8))
                    i = ListDates.Items.Count - 1
                    If InStr(ss(4), "9B") <> 0 Then
                        sumDates(i, 0) += tkm
                        sums(1, 0) += tkm
                        sumDates(i, 1) += 1
                        sums(1, 1) += 1
                    End If

                    If InStr(ss(4), "9D") <> 0 Then
                        sumDates(i, 2) += tkm
                        sums(1, 2) += tkm
                        sumDates(i, 3) += 1
                        sums(1, 3) += 1
                    End If

                    If InStr(ss(4), "9E") <> 0 Then
                        sumDates(i, 4) += tkm
                        sums(1, 4) += tkm
                        sumDates(i, 5) += 1
                        sums(1, 5) += 1
                    End If
END_INSERT:
                End If
            Loop
            objReaderA.Close()
            ' Village rows come first, then the dashed separator, then date rows; ShowReport
            ' relies on this order.
            ListReportRaw.Items.Clear()
            For i = 0 To ListVillages.Items.Count - 1
                sline = String.Format("{0,-15}", ListVillages.Items(i))
                sline += String.Format("{0,7:0.0}", sumVillages(i, 0))
                sline += String.Format("{0,7:0}", sumVillages(i, 1))
                sline += String.Format("{0,7:0.0}", sumVillages(i, 2))
                sline += String.Format("{0,7:0}", sumVillages(i, 3))
                sline += String.Format("{0,7:0.0}", sumVillages(i, 4))
                sline += String.Format("{0,7:0}", sumVillages(i, 5))
                ListReportRaw.Items.Add(sline)
            Next i

            ' ShowReport stops at any line beginning with five dashes, so this line marks the
            ' split.
            ListReportRaw.Items.Add("------------------------------------------------------------------------")

            For i = 0 To ListDates.Items.Count - 1
                sline = String.Format("{0,-15}", ListDates.Items(i))
                sline += String.Format("{0,7:0.0}", sumDates(i, 0))
                sline += String.Format("{0,7:0}", sumDates(i, 1))
                sline += String.Format("{0,7:0.0}", sumDates(i, 2))
                sline += String.Format("{0,7:0}", sumDates(i, 3))
                sline += String.Format("{0,7:0.0}", sumDates(i, 4))
                sline += String.Format("{0,7:0}", sumDates(i, 5))

                ListReportRaw.Items.Add(sline)
            Next i


        End If
        ExportType = "ALL"

    End Sub

    ''' <summary>
    ''' Rebuilds ListReport from ListReportRaw for the selected grouping, so it needs Load to have
    ''' filled ListReportRaw and sums first.
    ''' </summary>
    Public Sub ShowReport()
        Dim sdash As String
        Dim i As Integer

        sdash = "---------------------------------------------------------"
        ListReportSorted.Items.Clear()
        ListReport.Items.Clear()

        ListReport.Items.Add(String.Format("{0,-15}{1,7}{2,7}{3,7}{4,7}{5,7}{6,7}", "", "", "QUARETRA9B", "", "QUARETRA9D", "", "QUARETRA9E"))

        If rbDate.Checked Then
            ExportType = "DATE"
            ListReport.Items.Add(String.Format("{0,-15}{1,7}{2,7}{3,7}{4,7}{5,7}{6,7}", "Date", "km", "#Links", "km", "#Links", "km", "#Links"))
            ListReport.Items.Add(sdash)
            ' Scans backwards from the end to the separator, so dates are listed in reverse order
            ' of first appearance.
            For i = ListReportRaw.Items.Count - 1 To 0 Step -1
                sline = ListReportRaw.Items(i)
                If Mid(sline, 1, 5) = "-----" Then Exit For
                ListReportSorted.Items.Add(sline)
            Next
            For i = 0 To ListReportSorted.Items.Count - 1
                sline = ListReportSorted.Items(i)
                ListReport.Items.Add(sline)
            Next

            ListReport.Items.Add(sdash)
            sline = String.Format("{0,-15}", "Total")
            ' Date totals come from row 1 of sums.
            sline += String.Format("{0,7:0.0}", sums(1, 0))
            sline += String.Format("{0,7:0}", sums(1, 1))
            sline += String.Format("{0,7:0.0}", sums(1, 2))
            sline += String.Format("{0,7:0}", sums(1, 3))
            sline += String.Format("{0,7:0.0}", sums(1, 4))
            sline += String.Format("{0,7:0}", sums(1, 5))
            ListReport.Items.Add(sline)
        Else
            ExportType = "VILLAGE NAME"
            ListReport.Items.Add(String.Format("{0,-15}{1,7}{2,7}{3,7}{4,7}{5,7}{6,7}", "Village", "km", "#Links", "km", "#Links", "km", "#Links"))
            ListReport.Items.Add(sdash)
            ' Reads forward from the top until the separator, keeping villages in order of first
            ' appearance.
            For i = 0 To ListReportRaw.Items.Count - 1
                sline = ListReportRaw.Items(i)
                If Mid(sline, 1, 5) = "-----" Then Exit For
                ListReportSorted.Items.Add(sline)
            Next
            For i = 0 To ListReportSorted.Items.Count - 1
                sline = ListReportSorted.Items(i)
                ListReport.Items.Add(sline)
            Next
            ListReport.Items.Add(sdash)
            sline = String.Format("{0,-15}", "Total")
            ' Village totals come from row 0 of sums.
            sline += String.Format("{0,7:0.0}", sums(0, 0))
            sline += String.Format("{0,7:0}", sums(0, 1))
            sline += String.Format("{0,7:0.0}", sums(0, 2))
            sline += String.Format("{0,7:0}", sums(0, 3))
            sline += String.Format("{0,7:0.0}", sums(0, 4))
            sline += String.Format("{0,7:0}", sums(0, 5))
            ListReport.Items.Add(sline)

        End If
    End Sub


    Private Sub butShow_Click(sender As Object, e As EventArgs) Handles butShow.Click
        ShowReport()

    End Sub

    Private Sub butExport_Click(sender As Object, e As EventArgs) Handles butExport.Click
        ' Produces names such as Summary-DATE- followed by the year and two-digit month and day,
        ' then .txt.
        SaveFileDialog1.FileName = "Summary-" & ExportType & "-" & Date.Now.Year & "-" & Format(Date.Now.Month, "00") & "-" & Format(Date.Now.Day, "00") & ".txt"
        SaveFileDialog1.Title = "Please Select a File"
        SaveFileDialog1.InitialDirectory = Application.StartupPath + "\Reports"
        SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs only after the user confirms a file name in the dialog, and writes ListReport line by
    ''' line.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim sw As New System.IO.StreamWriter(SaveFileDialog1.FileName.ToString)
        Dim i As Integer
        For i = 0 To ListReport.Items.Count - 1
            sline = ListReport.Items(i)
            sw.WriteLine(sline)
        Next i
        ' Dispose flushes and closes the file before the confirmation message.
        sw.Dispose()
        MsgBox("Report Saved to:" + vbCrLf + SaveFileDialog1.FileName.ToString)
    End Sub

    ''' <summary>
    ''' Handles both radio buttons. A switch raises the event on both, so ShowReport runs twice, but
    ''' it clears its lists first and gives the same output.
    ''' </summary>
    Private Sub rbDate_CheckedChanged(sender As Object, e As EventArgs) Handles rbVillage.CheckedChanged, rbDate.CheckedChanged
        ShowReport()
    End Sub
End Class
