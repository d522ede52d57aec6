' Runs a GPS-driven road inventory survey for one link. A timer copies fMain's GPS readouts each
' tick. Once a survey is started, it adds up the distance between successive fixes and appends a
' start record to a per-link text file in fMain's data directory. Fixes that jump more than 50 m
' are skipped and counted toward aborting the survey. readconfig and rewriteconfig load and save
' the form's evaluator, road and area settings as key=value lines in configfile, using the same
' eight keys, so a saved file reads back into the same fields.
Imports System.IO
Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick first refreshes the GPS values, then handles either the first fix of a survey or a
    ''' step from the previous fix. The previous-fix fields, totaldistance and the station counters
    ''' carry state from one tick to the next.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ltyd.Text = fMain.ltyd.Text
        ' Val reads only the leading number of the text, so a blank or non-numeric label gives 0.
        gtime = Val(ltyd.Text)
        llat.Text = fMain.llat.Text
        lat = Val(llat.Text)
        llon.Text = fMain.llon.Text
        lon = Val(llon.Text)
        lelev.Text = fMain.lelev.Text
        elev = Val(lelev.Text)
        lgpsfix.BackColor = fMain.lgpsfix.BackColor
        lgpsfix.Text = fMain.lgpsfix.Text
        If bsurveystarted Then
            ' nlarge counts consecutive ticks whose step was over 50 m. After more than 200 such
            ' ticks the survey stops and the form is reset (Start Survey and EXIT enabled again),
            ' so a restart logs a new start line from zero.
            If nlarge > 200 Then 'poor gps reception
                bsurveystarted = False
                MsgBox("The GPS distance jumped more that 50m and could not recover within 30 seconds", MsgBoxStyle.Critical)
                afstand = 0
                totaldistance = 0
                clean(0)
                bfirstcoordinate = True
                Exit Sub
            End If
        End If
        If bsurveystarted Then
            ' The running total is shown in km, offset by the start km. For example, 2500 m with a
            ' start km of 1.2 shows "3.700".
            ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")
            If bfirstcoordinate Then
                Dim slink As String = tLink.Text
                ' Underscores in the link become '#' in the file name. Link "R1_2" gives
                ' "R1#2#QUARETRA9E#_INVENTORY.txt" in the data directory.
                slink = Replace(slink, "_", "#")
                Dim ssectionlog As String = Trim(slink) & "#QUARETRA9E#_INVENTORY.txt"
                ssectionlog = fMain.tDataDirectoryData.Text & "\" & ssectionlog
                ' Opening with append True adds to an existing log or creates a new one, so each
                ' restart of a link adds another start line to the same file.
                Using writer As StreamWriter = New StreamWriter(ssectionlog, True)
                    writer.WriteLine("Survey Started," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)
                    lloginv.Items.Add("Survey Started," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & ssectionlog)
                End Using
                Beep()
                If bUseCamera Then TakePhoto()
                bfirstcoordinate = False
            Else
                If fMain.bbDebug Then  'debug
                    ' In debug mode every tick counts as a 1.1 m step, whatever the GPS reads.
                    afstand = 1.1
                Else
                    afstand = fMain.getdWGS84(lat, oldlat, lon, oldlon)
                    ' Leaving here skips the update of oldlat and oldlon at the end of the method.
                    ' The next tick is therefore measured from the last accepted fix, not from the
                    ' rejected one.
                    If afstand > 50 Then
                        nlarge = nlarge + 1
                        Exit Sub
                    End If
                End If
                ' An accepted step ends any run of large jumps, so only consecutive rejections
                ' count toward the abort.
                nlarge = 0
                totaldistance += afstand
                ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")

                ' Beeps once for every 100 m of travel: nstation 3 fires when totaldistance first
                ' reaches 300.
                If totaldistance >= nstation * 100 Then
                    Beep()
                    nstation = nstation + 1
                End If
                ' Each 10 m mark triggers a log entry and an optional photo. The counter moves one
                ' step per tick, so after a step of, say, 95 to 140 m only the 100 m mark fires.
                ' The 110, 120 and later marks then fire on the following ticks.
                If totaldistance >= nstation10 * 10 Then
                    LogDistance()
                    If bUseCamera Then TakePhoto()
                    nstation10 = nstation10 + 1
                End If
            End If
            ' Also set after the first fix, so the first measured step starts from the survey's
            ' start point.
            oldlat = lat
            oldlon = lon
            oldelev = elev
            oldgtime = gtime
        End If
    End Sub
    ''' <summary>
    ''' Any line containing a key anywhere is taken, and a later line with the same key overwrites
    ''' an earlier one. Evaluator, road and shoulder values go straight into text boxes, while DM,
    ''' LM, LMs and LINK are held in Selected fields.
    ''' </summary>
    Private Sub readconfig()

        Using reader As StreamReader = New StreamReader(configfile)
            Dim line As String = reader.ReadLine
            Do While Not line Is Nothing
                If line.IndexOf("Evaluator=") > -1 Then
                    ' IndexOf is zero-based and Mid is one-based, so the value starts just after
                    ' the first '='. For "Road Width=7.4", '=' is at index 10 and Mid from
                    ' position 12 gives "7.4". The length argument runs past the end and Mid clips
                    ' it.
                    tAssessor.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Road Width=") > -1 Then
                    tRoadWidth.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Road Type=") > -1 Then
                    troadtype.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                If line.IndexOf("Shoulder Width=") > -1 Then
                    tshoulderwidth.Text = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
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
                If line.IndexOf("LINK=") > -1 Then
                    SelectedLink = Mid(line, line.IndexOf("=") + 2, line.Length - 1)
                End If
                line = reader.ReadLine
            Loop
        End Using
        ' A main-screen LM beginning with ALL means no LM restriction, as the map reads it: the form
        ' keeps its district, LM and LMs, so a link picked on the map keeps its district and LM.
        ' Otherwise, when the saved LM differs from the main screen, the main screen's LM is used,
        ' LMs and evaluator reset to "None", and the district is looked up. An unlisted LM leaves
        ' the district as it was.
        If Mid(UCase(fMain.LabelLM.Text), 1, 3) = "ALL" Then
        ElseIf SelectedLM <> fMain.LabelLM.Text Then
            tLM.Text = fMain.LabelLM.Text
            tLMs.Text = "None"
            tAssessor.Text = "None"
            ' The comparisons are exact and case-sensitive, so an LM spelled with spaces or in
            ' lower case matches none of these lines.
            If tLM.Text = "MAKHADO" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "MUTALE" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "MUSINA" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "THULAMELA" Then tDistrict.Text = "VHEMBE"
            If tLM.Text = "BLOUBERG" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "AGANANG" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "MOLEMOLE" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "POLOKWANE" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "LEPELLENKUMPI" Then tDistrict.Text = "CAPRICORN"
            If tLM.Text = "MOGALAKWENA" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "LEPHALALE" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "MODIMOLLE" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "THABAZIMBI" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "BELABELA" Then tDistrict.Text = "WATERBERG"
            If tLM.Text = "MARULENG" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERTZANEEN" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERGIYANI" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "GREATERLETABA" Then tDistrict.Text = "MOPANI"
            If tLM.Text = "FETAKGOMO" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "GREATERTUBATSE" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "MAKHUDUTHAMAGA" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "ELIASMOTSOALEDI" Then tDistrict.Text = "SEHUKHUNE"
            If tLM.Text = "GREATERMARBLEHALL" Then tDistrict.Text = "SEHUKHUNE"
        Else
            ' The saved LM matches the main screen, so the saved LMs and district are restored as
            ' they were.
            tLM.Text = SelectedLM
            tLMs.Text = SelectedLMs
            tDistrict.Text = SelectedDM
        End If

    End Sub
    ''' <summary>
    ''' Writes the eight keys that readconfig parses, taking DM, LM, LMs and LINK from the current
    ''' text boxes rather than from the Selected fields.
    ''' </summary>
    Private Sub rewriteconfig()

        ' Without the append flag the file is replaced, so every earlier line, including any key
        ' not listed here, is lost.
        Using writer As StreamWriter = New StreamWriter(configfile)
            writer.WriteLine("Evaluator=" & tAssessor.Text)
            writer.WriteLine("Road Width=" & tRoadWidth.Text)
            writer.WriteLine("Road Type=" & troadtype.Text)
            writer.WriteLine("Shoulder Width=" & tshoulderwidth.Text)
            writer.WriteLine("DM=" & tDistrict.Text)
            writer.WriteLine("LM=" & tLM.Text)
            writer.WriteLine("LMs=" & tLMs.Text)
            writer.WriteLine("LINK=" & tLink.Text)
        End Using

    End Sub
End Class
