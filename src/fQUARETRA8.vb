''' <summary>
''' Counts traffic by hand over a twelve-minute window and stores the counts in fifteen-second
''' slots. Clicking one of the four vehicle-class pictures adds one to that class's text box for the
''' checked movement radio button; with Ctrl held it takes one away instead, but never below zero.
''' Timer1_Tick works out which slot the clock is in. On the first tick of a new slot it copies all
''' 24 text boxes into DataMatrix for the slot that has just ended and marks that slot used. It then
''' calls butReset_Click, which rebuilds the report list from the whole matrix and sets the boxes
''' back to zero, so each stored slot holds only the vehicles counted during it. ButSave_Click
''' writes the site fields and the report rows to a text file.
''' </summary>
Public Class fQUARETRA8
    ''' <summary>
    ''' Sounds the tone through the console beep, which takes the same frequency and duration.
    ''' </summary>
    Private Function Beep(ByVal soundFrequency As Integer, ByVal soundDuration As Integer) As Integer
        ' Console.Beep returns only after the tone ends, so a 500 ms tone holds the form for that
        ' long; every caller here ignores the returned 1.
        Console.Beep(soundFrequency, soundDuration)
        Return 1
    End Function

    ''' <summary>
    ''' Dimensions are minute 1-12, 15-second slot 1-4 and column 0-24. Column 0 is the "used" flag.
    ''' Columns 1-24 are the counts, taken four classes (LV, HV, Bus, MBus) at a time for FL, FF,
    ''' FR, BL, BF and BR, in the same order as the report header. Minute 0, slot 4 takes the counts
    ''' made before the window starts; the report leaves it out.
    ''' </summary>
    Dim DataMatrix(13, 5, 25) As Long
    ''' <summary>
    ''' Start of the counting window, used by both Timer1_Tick and butReset_Click; with 11 and 15
    ''' the stored slots run from 11:15:00 to 11:27:00.
    ''' </summary>
    Dim startHour As Integer = 11
    Dim startMinute As Integer = 15
    Dim MinuteInterval = 1

    ''' <summary>
    ''' Ctrl-click removes one light vehicle and plays a long tone, and a plain click adds one and
    ''' plays a short tone. The change goes to each movement whose radio button is checked. Val
    ''' reads blank or non-numeric text as 0, so a blank box becomes "1" after a plain click.
    ''' </summary>
    Private Sub PicLV_Click(sender As Object, e As EventArgs) Handles PicLV.Click

        If My.Computer.Keyboard.CtrlKeyDown Then
            Beep(2093, 500)
            If rbFL.Checked = True Then
                tLV_FL.Text = CStr(Val(tLV_FL.Text) - 1)
                ' Subtracting first and then clamping keeps the box at zero: "0" becomes "-1" and
                ' then "0" again.
                If Val(tLV_FL.Text) < 0 Then tLV_FL.Text = "0"
            End If
            If rbFF.Checked = True Then
                tLV_FF.Text = CStr(Val(tLV_FF.Text) - 1)
                If Val(tLV_FF.Text) < 0 Then tLV_FF.Text = "0"
            End If
            If rbFR.Checked = True Then
                tLV_FR.Text = CStr(Val(tLV_FR.Text) - 1)
                If Val(tLV_FR.Text) < 0 Then tLV_FR.Text = "0"
            End If
            If rbBL.Checked = True Then
                tLV_BL.Text = CStr(Val(tLV_BL.Text) - 1)
                If Val(tLV_BL.Text) < 0 Then tLV_BL.Text = "0"
            End If
            If rbBF.Checked = True Then
                tLV_BF.Text = CStr(Val(tLV_BF.Text) - 1)
                If Val(tLV_BF.Text) < 0 Then tLV_BF.Text = "0"
            End If
            If rbBR.Checked = True Then
                tLV_BR.Text = CStr(Val(tLV_BR.Text) - 1)
                If Val(tLV_BR.Text) < 0 Then tLV_BR.Text = "0"
            End If
        Else
            If rbFL.Checked = True Then tLV_FL.Text = CStr(Val(tLV_FL.Text) + 1)
            If rbFF.Checked = True Then tLV_FF.Text = CStr(Val(tLV_FF.Text) + 1)
            If rbFR.Checked = True Then tLV_FR.Text = CStr(Val(tLV_FR.Text) + 1)
            If rbBL.Checked = True Then tLV_BL.Text = CStr(Val(tLV_BL.Text) + 1)
            If rbBF.Checked = True Then tLV_BF.Text = CStr(Val(tLV_BF.Text) + 1)
            If rbBR.Checked = True Then tLV_BR.Text = CStr(Val(tLV_BR.Text) + 1)
            Beep(2093, 200)
        End If

    End Sub

    ''' <summary>
    ''' Same steps as PicLV_Click, for the tHV_ boxes and with a pitch of their own, so the class
    ''' can be told by ear.
    ''' </summary>
    Private Sub PicHV_Click(sender As Object, e As EventArgs) Handles PicHV.Click

        If My.Computer.Keyboard.CtrlKeyDown Then
            Beep(1047, 500)
            If rbFL.Checked = True Then
                tHV_FL.Text = CStr(Val(tHV_FL.Text) - 1)
                If Val(tHV_FL.Text) < 0 Then tHV_FL.Text = "0"
            End If
            If rbFF.Checked = True Then
                tHV_FF.Text = CStr(Val(tHV_FF.Text) - 1)
                If Val(tHV_FF.Text) < 0 Then tHV_FF.Text = "0"
            End If
            If rbFR.Checked = True Then
                tHV_FR.Text = CStr(Val(tHV_FR.Text) - 1)
                If Val(tHV_FR.Text) < 0 Then tHV_FR.Text = "0"
            End If
            If rbBL.Checked = True Then
                tHV_BL.Text = CStr(Val(tHV_BL.Text) - 1)
                If Val(tHV_BL.Text) < 0 Then tHV_BL.Text = "0"
            End If
            If rbBF.Checked = True Then
                tHV_BF.Text = CStr(Val(tHV_BF.Text) - 1)
                If Val(tHV_BF.Text) < 0 Then tHV_BF.Text = "0"
            End If
            If rbBR.Checked = True Then
                tHV_BR.Text = CStr(Val(tHV_BR.Text) - 1)
                If Val(tHV_BR.Text) < 0 Then tHV_BR.Text = "0"
            End If
        Else
            If rbFL.Checked = True Then tHV_FL.Text = CStr(Val(tHV_FL.Text) + 1)
            If rbFF.Checked = True Then tHV_FF.Text = CStr(Val(tHV_FF.Text) + 1)
            If rbFR.Checked = True Then tHV_FR.Text = CStr(Val(tHV_FR.Text) + 1)
            If rbBL.Checked = True Then tHV_BL.Text = CStr(Val(tHV_BL.Text) + 1)
            If rbBF.Checked = True Then tHV_BF.Text = CStr(Val(tHV_BF.Text) + 1)
            If rbBR.Checked = True Then tHV_BR.Text = CStr(Val(tHV_BR.Text) + 1)
            Beep(1047, 200)
        End If

    End Sub

    ''' <summary>
    ''' Same steps as PicLV_Click, for the tBus_ boxes, with a lower pitch than the HV tones.
    ''' </summary>
    Private Sub PicBus_Click(sender As Object, e As EventArgs) Handles PicBus.Click

        If My.Computer.Keyboard.CtrlKeyDown Then
            Beep(523, 500)
            If rbFL.Checked = True Then
                tBus_FL.Text = CStr(Val(tBus_FL.Text) - 1)
                If Val(tBus_FL.Text) < 0 Then tBus_FL.Text = "0"
            End If
            If rbFF.Checked = True Then
                tBus_FF.Text = CStr(Val(tBus_FF.Text) - 1)
                If Val(tBus_FF.Text) < 0 Then tBus_FF.Text = "0"
            End If
            If rbFR.Checked = True Then
                tBus_FR.Text = CStr(Val(tBus_FR.Text) - 1)
                If Val(tBus_FR.Text) < 0 Then tBus_FR.Text = "0"
            End If
            If rbBL.Checked = True Then
                tBus_BL.Text = CStr(Val(tBus_BL.Text) - 1)
                If Val(tBus_BL.Text) < 0 Then tBus_BL.Text = "0"
            End If
            If rbBF.Checked = True Then
                tBus_BF.Text = CStr(Val(tBus_BF.Text) - 1)
                If Val(tBus_BF.Text) < 0 Then tBus_BF.Text = "0"
            End If
            If rbBR.Checked = True Then
                tBus_BR.Text = CStr(Val(tBus_BR.Text) - 1)
                If Val(tBus_BR.Text) < 0 Then tBus_BR.Text = "0"
            End If
        Else
            If rbFL.Checked = True Then tBus_FL.Text = CStr(Val(tBus_FL.Text) + 1)
            If rbFF.Checked = True Then tBus_FF.Text = CStr(Val(tBus_FF.Text) + 1)
            If rbFR.Checked = True Then tBus_FR.Text = CStr(Val(tBus_FR.Text) + 1)
            If rbBL.Checked = True Then tBus_BL.Text = CStr(Val(tBus_BL.Text) + 1)
            If rbBF.Checked = True Then tBus_BF.Text = CStr(Val(tBus_BF.Text) + 1)
            If rbBR.Checked = True Then tBus_BR.Text = CStr(Val(tBus_BR.Text) + 1)
            Beep(523, 200)
        End If

    End Sub

    ''' <summary>
    ''' Same steps as PicLV_Click, for the tMBus_ boxes, with the lowest of the four class pitches.
    ''' </summary>
    Private Sub PicMBus_Click(sender As Object, e As EventArgs) Handles PicMBus.Click

        If My.Computer.Keyboard.CtrlKeyDown Then
            Beep(294, 500)
            If rbFL.Checked = True Then
                tMBus_FL.Text = CStr(Val(tMBus_FL.Text) - 1)
                If Val(tMBus_FL.Text) < 0 Then tMBus_FL.Text = "0"
            End If
            If rbFF.Checked = True Then
                tMBus_FF.Text = CStr(Val(tMBus_FF.Text) - 1)
                If Val(tMBus_FF.Text) < 0 Then tMBus_FF.Text = "0"
            End If
            If rbFR.Checked = True Then
                tMBus_FR.Text = CStr(Val(tMBus_FR.Text) - 1)
                If Val(tMBus_FR.Text) < 0 Then tMBus_FR.Text = "0"
            End If
            If rbBL.Checked = True Then
                tMBus_BL.Text = CStr(Val(tMBus_BL.Text) - 1)
                If Val(tMBus_BL.Text) < 0 Then tMBus_BL.Text = "0"
            End If
            If rbBF.Checked = True Then
                tMBus_BF.Text = CStr(Val(tMBus_BF.Text) - 1)
                If Val(tMBus_BF.Text) < 0 Then tMBus_BF.Text = "0"
            End If
            If rbBR.Checked = True Then
                tMBus_BR.Text = CStr(Val(tMBus_BR.Text) - 1)
                If Val(tMBus_BR.Text) < 0 Then tMBus_BR.Text = "0"
            End If
        Else
            If rbFL.Checked = True Then tMBus_FL.Text = CStr(Val(tMBus_FL.Text) + 1)
            If rbFF.Checked = True Then tMBus_FF.Text = CStr(Val(tMBus_FF.Text) + 1)
            If rbFR.Checked = True Then tMBus_FR.Text = CStr(Val(tMBus_FR.Text) + 1)
            If rbBL.Checked = True Then tMBus_BL.Text = CStr(Val(tMBus_BL.Text) + 1)
            If rbBF.Checked = True Then tMBus_BF.Text = CStr(Val(tMBus_BF.Text) + 1)
            If rbBR.Checked = True Then tMBus_BR.Text = CStr(Val(tMBus_BR.Text) + 1)
            Beep(294, 200)
        End If

    End Sub

    ''' <summary>
    ''' Pads a number to at least two digits for the time labels, so 5 gives "05" and 45 stays "45".
    ''' </summary>
    Private Function f2(ByVal s As Integer) As String
        Return Format(s, "00")
    End Function
    ''' <summary>
    ''' Rebuilds the report from every slot in DataMatrix and then zeroes the 24 count boxes.
    ''' Timer1_Tick calls it right after it stores a slot. Pressing the button between ticks also
    ''' zeroes the boxes, and the counts entered since the last stored slot are then gone, because
    ''' only the timer copies them into the matrix.
    ''' </summary>
    Private Sub butReset_Click(sender As Object, e As EventArgs) Handles butReset.Click
        Dim stemp As String
        Dim fromSec As Integer, toSec As Integer
        Dim fromMin As Integer, toMin As Integer

        Beep(200, 200)    'Random sound to signal type of data

        stemp = ""
        ' Clearing first makes every call show exactly one copy of the header and the 48 rows.
        ListReport.Items.Clear()

        ' The column order must match DataMatrix columns 0-24 as Timer1_Tick fills them: the Used
        ' flag, then four classes for each of FL, FF, FR, BL, BF and BR.
        ListReport.Items.Add("From     To" + Chr(9) + Chr(9) +
                            "Used" + Chr(9) +
                            "LV-FL" + Chr(9) +
                            "HV-FL" + Chr(9) +
                            "Bus-FL" + Chr(9) +
                            "MBus-FL" + Chr(9) +
                            "LV-FF" + Chr(9) +
                            "HV-FF" + Chr(9) +
                            "Bus-FF" + Chr(9) +
                            "MBus-FF" + Chr(9) +
                            "LV-FR" + Chr(9) +
                            "HV-FR" + Chr(9) +
                            "Bus-FR" + Chr(9) +
                            "MBus-FR" + Chr(9) +
                            "LV-BL" + Chr(9) +
                            "HV-BL" + Chr(9) +
                            "Bus-BL" + Chr(9) +
                            "MBus-BL" + Chr(9) +
                            "LV-BF" + Chr(9) +
                            "HV-BF" + Chr(9) +
                            "Bus-BF" + Chr(9) +
                            "MBus-BF" + Chr(9) +
                            "LV-BR" + Chr(9) +
                            "HV-BR" + Chr(9) +
                            "Bus-BR" + Chr(9) +
                            "MBus-BR")
        ListReport.Items.Add("------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------")

        'Go through each row

        For i1 = 1 To 12
            ' Each outer pass is one minute of the window; with startMinute 15, i1 = 3 labels
            ' minute 17.
            fromMin = startMinute + (i1 - 1)
            toMin = fromMin  'Reset back to 15 minute interval
            For i2 = 1 To 4
                ' Only the fourth slot ends in the next minute, so i1 = 1, i2 = 4 is labelled
                ' 11:15:45 11:16:00.
                If i2 = 4 Then toMin = toMin + 1   'Force 1 minute at end of 15 minutes
                ' The slots cover seconds 0-15, 15-30, 30-45 and 45-60; the last one's end is
                ' printed as :00 of the next minute.
                fromSec = (i2 - 1) * 15
                If i2 < 4 Then
                    toSec = i2 * 15
                Else
                    toSec = 0
                End If
                stemp = f2(startHour) + ":" + f2(fromMin) + ":" + f2(fromSec) + " " +
                        f2(startHour) + ":" + f2(toMin) + ":" + f2(toSec) + Chr(9)
                ' Column 0 is printed too, so a row shows 1 in Used once its slot has been stored
                ' and 0 while it is still empty.
                For i3 = 0 To 24
                    stemp = stemp + CStr(DataMatrix(i1, i2, i3)) + Chr(9)
                Next i3
                ListReport.Items.Add(stemp)
            Next i2
            ListReport.Items.Add("------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------")
        Next i1

        ' Runs after the report is built, so the values just stored by Timer1_Tick are already in
        ' the matrix when the boxes go back to zero.
        tLV_FL.Text = "0"
        tHV_FL.Text = "0"
        tBus_FL.Text = "0"
        tMBus_FL.Text = "0"
        tLV_FF.Text = "0"
        tHV_FF.Text = "0"
        tBus_FF.Text = "0"
        tMBus_FF.Text = "0"
        tLV_FR.Text = "0"
        tHV_FR.Text = "0"
        tBus_FR.Text = "0"
        tMBus_FR.Text = "0"
        tLV_BL.Text = "0"
        tHV_BL.Text = "0"
        tBus_BL.Text = "0"
        tMBus_BL.Text = "0"
        tLV_BF.Text = "0"
        tHV_BF.Text = "0"
        tBus_BF.Text = "0"
        tMBus_BF.Text = "0"
        tLV_BR.Text = "0"
        tHV_BR.Text = "0"
        tBus_BR.Text = "0"
        tMBus_BR.Text = "0"

    End Sub

    ''' <summary>
    ''' Clears every Used flag so that each slot of the window can be written once more, then fills
    ''' in today's date and day of the week.
    ''' </summary>
    Private Sub fQUARETRA8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Dow As String

        For i1 = 0 To 12
            For i2 = 0 To 4
                For i3 = 0 To 24
                    DataMatrix(i1, i2, i3) = 0
                Next i3
            Next i2
        Next i1

        showBarGraphLV()

        'TC_DM: DM
        'TC_LM: LM
        'TC_vill: VILL
        tTC_Date.Text = Now.Date     'TC_Date: Date
        ' Sunday is the starting value, so the Select only needs the other six days, and the names
        ' stay in English whatever the culture is.
        Dow = "Sunday"
        Select Case Today.DayOfWeek
            Case DayOfWeek.Monday
                Dow = "Monday"
            Case DayOfWeek.Tuesday
                Dow = "Tuesday"
            Case DayOfWeek.Wednesday
                Dow = "Wednesday"
            Case DayOfWeek.Thursday
                Dow = "Thursday"
            Case DayOfWeek.Friday
                Dow = "Friday"
            Case DayOfWeek.Saturday
                Dow = "Saturday"
        End Select
        tTC_DOW.Text = Dow             'TC_DOW: Day of Week
        'TC_Description:  Site Description
        'TC_km: Road/km/..
        'TC_Operator: Operator
        'TC_Direction
        'TC_GPS:  GPS

    End Sub

    Sub showBarGraphLV()


    End Sub

    ''' <summary>
    ''' Runs once per timer interval; at least one tick has to fall in each slot, or that slot is
    ''' never stored.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim CurMin As Integer
        Dim CurSec As Integer
        Dim Hour As Integer
        Dim Min As Integer
        Dim locSec As Integer

        ' Val of the ToString gives back the same whole number, from 0-23, 0-59 and 0-59.
        Hour = Val(Now.Hour.ToString)
        Min = Val(Now.Minute.ToString)
        locSec = Val(Now.Second.ToString)

        ' For example, at 11:20:37 with startMinute 15, CurMin is 6. Before the start minute
        ' CurMin is 0 or less. The hour is counted too, so other hours fall outside 1-12.
        CurMin = (Hour - startHour) * 60 + (Min - startMinute) + 1
        ' Maps seconds to a slot: 0-14 gives 1, 15-29 gives 2, 30-44 gives 3 and 45-59 gives 4, so
        ' 37 seconds gives Int(2.47) + 1 = 3.
        CurSec = Int(locSec / 15) + 1
        ' Shows the unpadded clock time next to the minute and slot just worked out, so the
        ' operator can see whether the window has begun.
        tCurTime.Text = Now.Hour.ToString + ":" + Now.Minute.ToString + ":" + Now.Second.ToString + "   =  " + CStr(CurMin) + "," + CStr(CurSec)

        ' Minute 13, slot 1 is let in because slot 4 of minute 12 (11:26:45-11:27:00) can only be
        ' stored on a tick in the next slot, which is 11:27:00-11:27:14.
        If (CurMin >= 1 And CurMin <= 12) Or (CurMin = 13 And CurSec = 1) Then
            If CurSec >= 1 And CurSec <= 4 Then
                ' The first tick of a slot stores the slot that has just ended.
                CurSec = CurSec - 1
                ' Going back from slot 1 wraps to slot 4 of the minute before. At 11:20:37 the
                ' minute is 6 and the slot is 3, so slot 2 of minute 6 (11:20:15-11:20:30) is
                ' stored.
                If CurSec = 0 Then
                    CurSec = 4
                    CurMin = CurMin - 1
                End If
                ' Once set, the flag is only cleared again by fQUARETRA8_Load. A slot is therefore
                ' never written twice while the form is open, even in later hours.
                If DataMatrix(CurMin, CurSec, 0) = 0 Then
                    ' The flag is set before the copy, so later ticks in the same slot skip this
                    ' block and the boxes keep counting towards the next slot.
                    DataMatrix(CurMin, CurSec, 0) = 1
                    ' Val reads each box, so a blank or non-numeric box is stored as 0.
                    DataMatrix(CurMin, CurSec, 1) = Val(tLV_FL.Text)
                    DataMatrix(CurMin, CurSec, 2) = Val(tHV_FL.Text)
                    DataMatrix(CurMin, CurSec, 3) = Val(tBus_FL.Text)
                    DataMatrix(CurMin, CurSec, 4) = Val(tMBus_FL.Text)
                    DataMatrix(CurMin, CurSec, 5) = Val(tLV_FF.Text)
                    DataMatrix(CurMin, CurSec, 6) = Val(tHV_FF.Text)
                    DataMatrix(CurMin, CurSec, 7) = Val(tBus_FF.Text)
                    DataMatrix(CurMin, CurSec, 8) = Val(tMBus_FF.Text)
                    DataMatrix(CurMin, CurSec, 9) = Val(tLV_FR.Text)
                    DataMatrix(CurMin, CurSec, 10) = Val(tHV_FR.Text)
                    DataMatrix(CurMin, CurSec, 11) = Val(tBus_FR.Text)
                    DataMatrix(CurMin, CurSec, 12) = Val(tMBus_FR.Text)
                    DataMatrix(CurMin, CurSec, 13) = Val(tLV_BL.Text)
                    DataMatrix(CurMin, CurSec, 14) = Val(tHV_BL.Text)
                    DataMatrix(CurMin, CurSec, 15) = Val(tBus_BL.Text)
                    DataMatrix(CurMin, CurSec, 16) = Val(tMBus_BL.Text)
                    DataMatrix(CurMin, CurSec, 17) = Val(tLV_BF.Text)
                    DataMatrix(CurMin, CurSec, 18) = Val(tHV_BF.Text)
                    DataMatrix(CurMin, CurSec, 19) = Val(tBus_BF.Text)
                    DataMatrix(CurMin, CurSec, 20) = Val(tMBus_BF.Text)
                    DataMatrix(CurMin, CurSec, 21) = Val(tLV_BR.Text)
                    DataMatrix(CurMin, CurSec, 22) = Val(tHV_BR.Text)
                    DataMatrix(CurMin, CurSec, 23) = Val(tBus_BR.Text)
                    DataMatrix(CurMin, CurSec, 24) = Val(tMBus_BR.Text)

                    ' Must come after the copies: it shows the new row in the report and zeroes
                    ' the boxes, so the next slot starts counting from zero.
                    butReset_Click(sender, e)
                    showBarGraphLV()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every CheckedChanged handler paints all six buttons white and then colours only the checked
    ''' one, green for the front movements and red for the back ones. The handler of a button that
    ''' has just been cleared repaints but does not beep, so one change gives one tone.
    ''' </summary>
    Private Sub rbFL_CheckedChanged(sender As Object, e As EventArgs) Handles rbFL.CheckedChanged
        rbFL.BackColor = Color.White
        rbFF.BackColor = Color.White
        rbFR.BackColor = Color.White
        rbBL.BackColor = Color.White
        rbBF.BackColor = Color.White
        rbBR.BackColor = Color.White
        If rbFL.Checked Then
            rbFL.BackColor = Color.Green
            Beep(400, 100)
        End If
    End Sub

    ''' <summary>
    ''' Same as rbFL_CheckedChanged, but it colours rbFF green.
    ''' </summary>
    Private Sub rbFF_CheckedChanged(sender As Object, e As EventArgs) Handles rbFF.CheckedChanged
        rbFL.BackColor = Color.White
        rbFF.BackColor = Color.White
        rbFR.BackColor = Color.White
        rbBL.BackColor = Color.White
        rbBF.BackColor = Color.White
        rbBR.BackColor = Color.White
        If rbFF.Checked Then
            rbFF.BackColor = Color.Green
            Beep(400, 100)
        End If
    End Sub

    ''' <summary>
    ''' Same as rbFL_CheckedChanged, but it colours rbFR green.
    ''' </summary>
    Private Sub rbFR_CheckedChanged(sender As Object, e As EventArgs) Handles rbFR.CheckedChanged
        rbFL.BackColor = Color.White
        rbFF.BackColor = Color.White
        rbFR.BackColor = Color.White
        rbBL.BackColor = Color.White
        rbBF.BackColor = Color.White
        rbBR.BackColor = Color.White
        If rbFR.Checked Then
            rbFR.BackColor = Color.Green
            Beep(400, 100)
        End If
    End Sub

    ''' <summary>
    ''' Back movement, so the checked button turns red instead of green.
    ''' </summary>
    Private Sub rbBL_CheckedChanged(sender As Object, e As EventArgs) Handles rbBL.CheckedChanged
        rbFL.BackColor = Color.White
        rbFF.BackColor = Color.White
        rbFR.BackColor = Color.White
        rbBL.BackColor = Color.White
        rbBF.BackColor = Color.White
        rbBR.BackColor = Color.White
        If rbBL.Checked Then
            rbBL.BackColor = Color.Red
            Beep(400, 100)
        End If
    End Sub

    ''' <summary>
    ''' Back movement, coloured red like rbBL.
    ''' </summary>
    Private Sub rbBF_CheckedChanged(sender As Object, e As EventArgs) Handles rbBF.CheckedChanged
        rbFL.BackColor = Color.White
        rbFF.BackColor = Color.White
        rbFR.BackColor = Color.White
        rbBL.BackColor = Color.White
        rbBF.BackColor = Color.White
        rbBR.BackColor = Color.White
        If rbBF.Checked Then
            rbBF.BackColor = Color.Red
            Beep(400, 100)
        End If
    End Sub

    ''' <summary>
    ''' Back movement, coloured red like rbBL.
    ''' </summary>
    Private Sub rbBR_CheckedChanged(sender As Object, e As EventArgs) Handles rbBR.CheckedChanged
        rbFL.BackColor = Color.White
        rbFF.BackColor = Color.White
        rbFR.BackColor = Color.White
        rbBL.BackColor = Color.White
        rbBF.BackColor = Color.White
        rbBR.BackColor = Color.White
        If rbBR.Checked Then
            rbBR.BackColor = Color.Red
            Beep(400, 100)
        End If
    End Sub

    ''' <summary>
    ''' Only an image on the clipboard is taken; text or files on the clipboard also lead to the
    ''' empty message.
    ''' </summary>
    Private Sub butTR_GetSketch_Clip_Click(sender As Object, e As EventArgs) Handles butTR_GetSketch_Clip.Click
        If (My.Computer.Clipboard.ContainsImage) Then
            TR_PicLocation.Image = My.Computer.Clipboard.GetImage
        Else
            MsgBox("Clipboard is Empty")
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a JPEG, GIF or bitmap sketch and shows it in TR_PicLocation; if the file
    ''' cannot be read, a message appears and the picture stays as it was.
    ''' </summary>
    Private Sub butTR_GetSketch_Click(sender As Object, e As EventArgs) Handles butTR_GetSketch.Click
        Dim myStream As System.IO.Stream = Nothing
        Dim openFileDialog1 As New OpenFileDialog
        openFileDialog1.InitialDirectory = "c:\Visuals\BMS\Bridges\Sketches\"
        openFileDialog1.Filter = "jpegs|*.jpg|gifs|*.gif|Bitmaps|*.bmp"
        ' The filter index starts at 1, so the JPEG entry is selected first.
        openFileDialog1.FilterIndex = 1
        ' Puts the process's current directory back after the dialog closes, so file paths used
        ' later are not changed by where the user browsed.
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                'Display the image the user chose
                TR_PicLocation.Image = Image.FromFile(openFileDialog1.FileName)
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                'Check this again to insure the file was opened.
                If myStream IsNot Nothing Then
                    myStream.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub butPaintTR_Click(sender As Object, e As EventArgs) Handles butPaintTR.Click
        ' Shell starts Paint and returns at once; nothing waits for it to close. Where there is no
        ' Paint (under Mono), the error is shown instead of ending the program.
        Try
            Shell("MSPaint", vbNormalFocus)
        Catch Ex As Exception
            MsgBox("Cannot start Paint. Original error: " & Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the sketch and resets the background; Invalidate asks the control to repaint so the
    ''' old picture disappears at once.
    ''' </summary>
    Private Sub butClearTRPic_Click(sender As Object, e As EventArgs) Handles butClearTRPic.Click
        TR_PicLocation.Image = Nothing
        TR_PicLocation.BackColor() = Color.Empty
        TR_PicLocation.Invalidate()
    End Sub

    Private Sub butTC_GetFromGPS_Click(sender As Object, e As EventArgs) Handles butTC_GetFromGPS.Click
        Dim latD As Double
        Dim lonD As Double

        ' The text is read from fMain's labels before bUseGPS is checked; Val gives 0 for text
        ' that is not a number.
        latD = Math.Abs(Val(fMain.llat.Text))
        lonD = Math.Abs(Val(fMain.llon.Text))

        If fMain.bUseGPS = True Then
            ' Math.Abs drops the sign, so only magnitudes are written, each with seven decimals: a
            ' latitude of -25.5 is written as "25.5000000".
            tTC_GPS.Text = Format(latD, "#0.0000000") & "," & Format(lonD, "#0.0000000")
        Else
            MsgBox("GPS Unit not connected")
        End If

    End Sub

    ''' <summary>
    ''' Writes the site information and the rows of the count report to
    ''' &lt;data&gt;\&lt;road&gt;#QUARETRA8#&lt;date&gt;.txt.
    ''' </summary>
    Private Sub ButSave_Click(sender As Object, e As EventArgs) Handles ButSave.Click
        ' The file name joins the data directory from fMain, the road name and today's date. A
        ' second save on the same day for the same road uses the same name, and StreamWriter then
        ' overwrites that file.
        Dim sFile As String = fMain.tDataDirectoryData.Text & "\" & tTC_Road.Text & "#QUARETRA8#" & Format(Now, "yyyy-MM-dd") & ".txt"

        ' Using closes the file even when a write fails, so a partly written file is not left
        ' open.
        Using sw As New System.IO.StreamWriter(sFile)
            sw.WriteLine("District Municipality=" & tTC_DM.Text)
            sw.WriteLine("Local Municipality=" & tTC_LM.Text)
            sw.WriteLine("Village=" & tTC_Village.Text)
            sw.WriteLine("Road=" & tTC_Road.Text)
            sw.WriteLine("km Position=" & tTC_km.Text)
            sw.WriteLine("Description=" & tTC_Description.Text)
            sw.WriteLine("Operator=" & tTC_Operator.Text)
            sw.WriteLine("Direction=" & tTC_Direction.Text)
            sw.WriteLine("GPS=" & tTC_GPS.Text)
            sw.WriteLine("Date=" & tTC_Date.Text)
            sw.WriteLine("Day of Week=" & tTC_DOW.Text)
            ' The report rows go out exactly as shown, tab-separated with their header and dash
            ' lines; if no report has been built yet, only the site lines are written.
            For Each sRow As String In ListReport.Items
                sw.WriteLine(sRow)
            Next
        End Using
        ' Shows the full path so the user can find the file.
        MsgBox("Traffic count saved to: " & sFile)
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub
End Class
