' Sets up the form when it loads and routes clicks on a grid of degree buttons. The Load handler
' marks the form as loaded on fMain, takes the GPS flag and inventory list from fMain, sizes the
' browser pane and help button, reads configuration, then resets rVCI and runs Calculate_VCI.
' writematrix writes the dbutton and dbuttonExtent tables into listmatrix as text rows.
' DegreeButtonHandler turns each click into a function number, a button index and a direction, and
' passes them to ShowButtonDegree.
Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before any other setup step, so the flag is already true even if a later step raises
        ' an exception.
        fMain.fQUARETRA9D_Loaded = True

        ' Timer1 is switched off only when GPS and debug mode are both off; otherwise it keeps the
        ' Enabled state it already had.
        If fMain.bUseGPS = False Then
            If fMain.bbDebug = False Then
                Timer1.Enabled = False   'added 2015.07.20 bug fix
            End If
        End If

        web1.Width = Me.Width - 16
        web1.Height = 640
        web1.Left = 0
        web1.Top = 0
        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12

        ' These values replace the ones just set, so web1 ends up 580 pixels tall. With a form
        ' 1000 wide, web1 is 984 wide, and a 32-wide help button sits at 984 - 48 = 936, inset one
        ' and a half button widths from web1's right edge.
        web1.Width = Me.Width - 16
        web1.Height = 580
        web1.Left = 0
        web1.Top = 0
        pichelpbut.Left = web1.Width - (pichelpbut.Width * 1.5)
        pichelpbut.Top = 12

        ' The status text names the current step, so if readconfig fails the label still shows
        ' this message.
        tStatus.Text = "Reading Configuration"
        readconfig()

        Label60.BackColor = Color.Transparent


        ' Month and day are padded to two digits, so month 3 and day 7 become 03 and 07, giving a
        ' fixed-width year-month-day string.
        lDate.Text = Date.Now.Year & "-" & Format(Date.Now.Month, "00") & "-" & Format(Date.Now.Day, "00")

        ' The lists are cleared first so that loading the form again does not duplicate their
        ' entries.
        cInventory.Items.Clear()
        ccRoadList.Items.Clear()
        lloginv.Items.Clear()


        tStatus.Text = "Populate Inventory Items"
        ' Copies each item from fMain's inventory combo, so both combos list the same items in the
        ' same order.
        For iLoop As Integer = 0 To fMain.cInventory.Items.Count - 1
            cInventory.Items.Add(fMain.cInventory.Items(iLoop))
        Next
        ' Needs at least one copied item; if fMain's list is empty, Items(0) raises an
        ' out-of-range exception and the rest of Load does not run.
        cInventory.Text = cInventory.Items(0)


        ' Keeps a form-level copy of the GPS flag, read from fMain at load time only.
        bUseGPS = fMain.bUseGPS

        If bUseCamera = True Then ButPhoto.Visible = True Else ButPhoto.Visible = False
        Timer2.Enabled = True

        ' rVCI is zeroed so that Calculate_VCI starts from zero rather than from a value left over
        ' from an earlier load.
        rVCI = 0
        Calculate_VCI()
    End Sub

    ''' <summary>
    ''' Fills listmatrix with one text row per function, holding its six dbutton values and its
    ''' dbuttonExtent value.
    ''' </summary>
    Sub writematrix()
        listmatrix.Items.Clear()
        Dim strx As String
        ' Rows cover function indices 0 through 122, so dbutton and dbuttonExtent must have at
        ' least 123 entries in that dimension.
        For iFun As Integer = 0 To 122
            strx = "F " & CStr(iFun) & vbTab
            For iB As Integer = 0 To 5
                ' Each entry is printed as its Val result and followed by a tab. A row reads like
                ' "F 5", tab, six numbers, tab, "e=2".
                strx = strx & Val(dbutton(iFun, iB)) & vbTab
            Next
            strx = strx & "e=" & Val(dbuttonExtent(iFun))
            listmatrix.Items.Add(strx)
        Next

    End Sub
    Sub assignbuttoncolor(ByVal nfunction As Integer, ByVal nbutton As Integer)
        'n function and n button are control array index. 
    End Sub
    ''' <summary>
    ''' One handler serves all sixty degree buttons. The button name gives the function number
    ''' (bcbsd is 8, bcld is 9, bfNN is NN), and the trailing digit gives the button index 0 to 5.
    ''' </summary>
    Sub DegreeButtonHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
         bcbsd0.Click, bcbsd1.Click, bcbsd2.Click, bcbsd3.Click, bcbsd4.Click, bcbsd5.Click _
        , bcld0.Click, bcld1.Click, bcld2.Click, bcld3.Click, bcld4.Click, bcld5.Click _
    , bf10d0.Click, bf10d1.Click, bf10d2.Click, bf10d3.Click, bf10d4.Click, bf10d5.Click _
      , bf11d0.Click, bf11d1.Click, bf11d2.Click, bf11d3.Click, bf11d4.Click, bf11d5.Click _
     , bf12d0.Click, bf12d1.Click, bf12d2.Click, bf12d3.Click, bf12d4.Click, bf12d5.Click _
      , bf13d0.Click, bf13d1.Click, bf13d2.Click, bf13d3.Click, bf13d4.Click, bf13d5.Click _
      , bf14d0.Click, bf14d1.Click, bf14d2.Click, bf14d3.Click, bf14d4.Click, bf14d5.Click _
       , bf15d0.Click, bf15d1.Click, bf15d2.Click, bf15d3.Click, bf15d4.Click, bf15d5.Click _
    , bf16d0.Click, bf16d1.Click, bf16d2.Click, bf16d3.Click, bf16d4.Click, bf16d5.Click _
     , bf17d0.Click, bf17d1.Click, bf17d2.Click, bf17d3.Click, bf17d4.Click, bf17d5.Click


        Beep()
        Dim nDir As Integer
        ' Left gives +1 and right gives -1. Any other mouse button leaves nDir at 0, and that 0 is
        ' still passed on to ShowButtonDegree.
        If e.Button = Windows.Forms.MouseButtons.Left Then nDir = 1
        If e.Button = Windows.Forms.MouseButtons.Right Then nDir = -1

        ' Every test runs, but a click comes from a single control, so only one ShowButtonDegree
        ' call is made. For example, a left click on bf12d3 calls ShowButtonDegree(12, 3, 1).
        If sender Is bcbsd0 Then ShowButtonDegree(8, 0, nDir)
        If sender Is bcbsd1 Then ShowButtonDegree(8, 1, nDir)
        If sender Is bcbsd2 Then ShowButtonDegree(8, 2, nDir)
        If sender Is bcbsd3 Then ShowButtonDegree(8, 3, nDir)
        If sender Is bcbsd4 Then ShowButtonDegree(8, 4, nDir)
        If sender Is bcbsd5 Then ShowButtonDegree(8, 5, nDir)

        If sender Is bcld0 Then ShowButtonDegree(9, 0, nDir)
        If sender Is bcld1 Then ShowButtonDegree(9, 1, nDir)
        If sender Is bcld2 Then ShowButtonDegree(9, 2, nDir)
        If sender Is bcld3 Then ShowButtonDegree(9, 3, nDir)
        If sender Is bcld4 Then ShowButtonDegree(9, 4, nDir)
        If sender Is bcld5 Then ShowButtonDegree(9, 5, nDir)

        If sender Is bf10d0 Then ShowButtonDegree(10, 0, nDir)
        If sender Is bf10d1 Then ShowButtonDegree(10, 1, nDir)
        If sender Is bf10d2 Then ShowButtonDegree(10, 2, nDir)
        If sender Is bf10d3 Then ShowButtonDegree(10, 3, nDir)
        If sender Is bf10d4 Then ShowButtonDegree(10, 4, nDir)
        If sender Is bf10d5 Then ShowButtonDegree(10, 5, nDir)

        If sender Is bf11d0 Then ShowButtonDegree(11, 0, nDir)
        If sender Is bf11d1 Then ShowButtonDegree(11, 1, nDir)
        If sender Is bf11d2 Then ShowButtonDegree(11, 2, nDir)
        If sender Is bf11d3 Then ShowButtonDegree(11, 3, nDir)
        If sender Is bf11d4 Then ShowButtonDegree(11, 4, nDir)
        If sender Is bf11d5 Then ShowButtonDegree(11, 5, nDir)

        If sender Is bf12d0 Then ShowButtonDegree(12, 0, nDir)
        If sender Is bf12d1 Then ShowButtonDegree(12, 1, nDir)
        If sender Is bf12d2 Then ShowButtonDegree(12, 2, nDir)
        If sender Is bf12d3 Then ShowButtonDegree(12, 3, nDir)
        If sender Is bf12d4 Then ShowButtonDegree(12, 4, nDir)
        If sender Is bf12d5 Then ShowButtonDegree(12, 5, nDir)

        If sender Is bf13d0 Then ShowButtonDegree(13, 0, nDir)
        If sender Is bf13d1 Then ShowButtonDegree(13, 1, nDir)
        If sender Is bf13d2 Then ShowButtonDegree(13, 2, nDir)
        If sender Is bf13d3 Then ShowButtonDegree(13, 3, nDir)
        If sender Is bf13d4 Then ShowButtonDegree(13, 4, nDir)
        If sender Is bf13d5 Then ShowButtonDegree(13, 5, nDir)

        If sender Is bf14d0 Then ShowButtonDegree(14, 0, nDir)
        If sender Is bf14d1 Then ShowButtonDegree(14, 1, nDir)
        If sender Is bf14d2 Then ShowButtonDegree(14, 2, nDir)
        If sender Is bf14d3 Then ShowButtonDegree(14, 3, nDir)
        If sender Is bf14d4 Then ShowButtonDegree(14, 4, nDir)
        If sender Is bf14d5 Then ShowButtonDegree(14, 5, nDir)

        If sender Is bf15d0 Then ShowButtonDegree(15, 0, nDir)
        If sender Is bf15d1 Then ShowButtonDegree(15, 1, nDir)
        If sender Is bf15d2 Then ShowButtonDegree(15, 2, nDir)
        If sender Is bf15d3 Then ShowButtonDegree(15, 3, nDir)
        If sender Is bf15d4 Then ShowButtonDegree(15, 4, nDir)
        If sender Is bf15d5 Then ShowButtonDegree(15, 5, nDir)

        If sender Is bf16d0 Then ShowButtonDegree(16, 0, nDir)
        If sender Is bf16d1 Then ShowButtonDegree(16, 1, nDir)
        If sender Is bf16d2 Then ShowButtonDegree(16, 2, nDir)
        If sender Is bf16d3 Then ShowButtonDegree(16, 3, nDir)
        If sender Is bf16d4 Then ShowButtonDegree(16, 4, nDir)
        If sender Is bf16d5 Then ShowButtonDegree(16, 5, nDir)

        If sender Is bf17d0 Then ShowButtonDegree(17, 0, nDir)
        If sender Is bf17d1 Then ShowButtonDegree(17, 1, nDir)
        If sender Is bf17d2 Then ShowButtonDegree(17, 2, nDir)
        If sender Is bf17d3 Then ShowButtonDegree(17, 3, nDir)
        If sender Is bf17d4 Then ShowButtonDegree(17, 4, nDir)
        If sender Is bf17d5 Then ShowButtonDegree(17, 5, nDir)

    End Sub

End Class
