' On each timer tick, copies GPS time, position, elevation and fix status from the main form and,
' while a survey runs, accumulates distance between successive fixes. The first survey tick
' appends a start record to an inventory file. Later ticks add the distance since the previous
' fix, beeping every 100 m and logging, with an optional photo, every 10 m. Steps over 50 m are
' rejected and counted.
Imports System.IO.Ports
Imports System.IO


Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ltyd.Text = My.Forms.fMain.ltyd.Text
        gtime = Val(ltyd.Text)
        llat.Text = My.Forms.fMain.llat.Text
        lat = Val(llat.Text)
        llon.Text = My.Forms.fMain.llon.Text
        lon = Val(llon.Text)
        lelev.Text = My.Forms.fMain.lelev.Text
        elev = Val(lelev.Text)
        lgpsfix.BackColor = My.Forms.fMain.lgpsfix.BackColor
        lgpsfix.Text = My.Forms.fMain.lgpsfix.Text


        If bsurveystarted = True Then
            ' More than 200 consecutive rejected steps stop the survey and reset distance state,
            ' so the next start writes a new start record.
            If nlarge > 200 Then
                bsurveystarted = False
                MsgBox("The GPS distance jumped more that 50m and could not recover within 30 seconds", MsgBoxStyle.Critical)
                afstand = 0
                totaldistance = 0
                clean(0)
                bfirstcoordinate = True
                Exit Sub
            End If
        End If

        If bsurveystarted = True Then
            ' Shown kilometres are metres/1000 plus the start value; 2500 m from start 1.2 gives
            ' "3.700".
            ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")
            If bfirstcoordinate = True Then
                Dim Path As String
                Dim slink As String
                slink = tLink.Text
                ' Underscores become '#', so link "N1_A" gives "N1#A#QUARETRA9B#_INVENTORY.txt".
                slink = Replace(slink, "_", "#")
                Path = Trim(slink) & "#QUARETRA9B#" & "_INVENTORY.txt"
                Path = My.Forms.fMain.tDataDirectoryData.Text & "\" & Path
                Using sw As New StreamWriter(Path, True)
                    sw.WriteLine("Survey Started," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text)

                    lloginv.Items.Add("Survey Started," & Format(gtime, "#0.000") & "," & Format(lat, "#0.0000000") & "," & Format(lon, "#0.0000000") & "," & Format(elev, "#0.0") & "," & ltotalafstand.Text & "---->" & Path)
                End Using
                Beep()
                If bUseCamera = True Then
                    TakePhoto()
                End If
                bfirstcoordinate = False
            Else

                If My.Forms.fMain.bbDebug = True Then
                    ' Debug mode counts every tick as a 1.1 m step, with no jump check.
                    afstand = 1.1
                Else
                    afstand = My.Forms.fMain.getdWGS84(lat, oldlat, lon, oldlon)
                    If afstand > 50 Then   ' GPS distance jumped too far
                        nlarge = nlarge + 1
                        ' Leaving here skips the old-position update, so the next step is measured
                        ' from the last accepted fix.
                        Exit Sub
                    End If

                End If
                nlarge = 0
                totaldistance = totaldistance + afstand
                ltotalafstand.Text = Format(totaldistance / 1000 + Val(tStartkm.Text), "#0.000")
                ' Only one threshold advances per tick; if a step crosses several, the later ticks
                ' catch up one at a time.
                If totaldistance >= (100 * nstation) Then
                    Beep()
                    nstation = nstation + 1
                End If

                If totaldistance >= (10 * nstation10) Then

                    LogDistance()
                    If bUseCamera = True Then
                        TakePhoto()
                    End If
                    nstation10 = nstation10 + 1

                End If
            End If

            ' Runs only for the start tick or an accepted step.
            oldlat = lat
            oldlon = lon
            oldelev = elev
            oldgtime = gtime

        End If
    End Sub


End Class
