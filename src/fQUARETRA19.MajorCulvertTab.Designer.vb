Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'tCP_Ph04
        '
        Me.tCP_Ph04.Location = New System.Drawing.Point(1122, 127)
        Me.tCP_Ph04.Name = "tCP_Ph04"
        Me.tCP_Ph04.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph04.TabIndex = 38
        Me.tCP_Ph04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph03
        '
        Me.tCP_Ph03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph03.Location = New System.Drawing.Point(1122, 100)
        Me.tCP_Ph03.Name = "tCP_Ph03"
        Me.tCP_Ph03.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph03.TabIndex = 28
        Me.tCP_Ph03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph02
        '
        Me.tCP_Ph02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph02.Location = New System.Drawing.Point(1122, 72)
        Me.tCP_Ph02.Name = "tCP_Ph02"
        Me.tCP_Ph02.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph02.TabIndex = 18
        Me.tCP_Ph02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph01
        '
        Me.tCP_Ph01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph01.Location = New System.Drawing.Point(1122, 45)
        Me.tCP_Ph01.Name = "tCP_Ph01"
        Me.tCP_Ph01.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph01.TabIndex = 8
        Me.tCP_Ph01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS12
        '
        Me.tCP_MS12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS12.Location = New System.Drawing.Point(670, 347)
        Me.tCP_MS12.Name = "tCP_MS12"
        Me.tCP_MS12.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS12.TabIndex = 116
        Me.tCP_MS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS11
        '
        Me.tCP_MS11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS11.Location = New System.Drawing.Point(670, 319)
        Me.tCP_MS11.Name = "tCP_MS11"
        Me.tCP_MS11.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS11.TabIndex = 106
        Me.tCP_MS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS10
        '
        Me.tCP_MS10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS10.Location = New System.Drawing.Point(670, 293)
        Me.tCP_MS10.Name = "tCP_MS10"
        Me.tCP_MS10.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS10.TabIndex = 96
        Me.tCP_MS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS09
        '
        Me.tCP_MS09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS09.Location = New System.Drawing.Point(670, 265)
        Me.tCP_MS09.Name = "tCP_MS09"
        Me.tCP_MS09.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS09.TabIndex = 86
        Me.tCP_MS09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS08
        '
        Me.tCP_MS08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS08.Location = New System.Drawing.Point(670, 237)
        Me.tCP_MS08.Name = "tCP_MS08"
        Me.tCP_MS08.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS08.TabIndex = 76
        Me.tCP_MS08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS07
        '
        Me.tCP_MS07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS07.Location = New System.Drawing.Point(670, 210)
        Me.tCP_MS07.Name = "tCP_MS07"
        Me.tCP_MS07.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS07.TabIndex = 66
        Me.tCP_MS07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS06
        '
        Me.tCP_MS06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS06.Location = New System.Drawing.Point(670, 183)
        Me.tCP_MS06.Name = "tCP_MS06"
        Me.tCP_MS06.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS06.TabIndex = 56
        Me.tCP_MS06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS05
        '
        Me.tCP_MS05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS05.Location = New System.Drawing.Point(670, 155)
        Me.tCP_MS05.Name = "tCP_MS05"
        Me.tCP_MS05.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS05.TabIndex = 46
        Me.tCP_MS05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS04
        '
        Me.tCP_MS04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS04.Location = New System.Drawing.Point(670, 127)
        Me.tCP_MS04.Name = "tCP_MS04"
        Me.tCP_MS04.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS04.TabIndex = 36
        Me.tCP_MS04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS03
        '
        Me.tCP_MS03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS03.Location = New System.Drawing.Point(670, 100)
        Me.tCP_MS03.Name = "tCP_MS03"
        Me.tCP_MS03.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS03.TabIndex = 26
        Me.tCP_MS03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS02
        '
        Me.tCP_MS02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS02.Location = New System.Drawing.Point(670, 72)
        Me.tCP_MS02.Name = "tCP_MS02"
        Me.tCP_MS02.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS02.TabIndex = 16
        Me.tCP_MS02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MS01
        '
        Me.tCP_MS01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MS01.Location = New System.Drawing.Point(670, 45)
        Me.tCP_MS01.Name = "tCP_MS01"
        Me.tCP_MS01.Size = New System.Drawing.Size(43, 23)
        Me.tCP_MS01.TabIndex = 6
        Me.tCP_MS01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN012
        '
        Me.tCP_UN012.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN012.Location = New System.Drawing.Point(576, 347)
        Me.tCP_UN012.Name = "tCP_UN012"
        Me.tCP_UN012.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN012.TabIndex = 114
        Me.tCP_UN012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN011
        '
        Me.tCP_UN011.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN011.Location = New System.Drawing.Point(576, 319)
        Me.tCP_UN011.Name = "tCP_UN011"
        Me.tCP_UN011.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN011.TabIndex = 104
        Me.tCP_UN011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN010
        '
        Me.tCP_UN010.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN010.Location = New System.Drawing.Point(576, 293)
        Me.tCP_UN010.Name = "tCP_UN010"
        Me.tCP_UN010.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN010.TabIndex = 94
        Me.tCP_UN010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN09
        '
        Me.tCP_UN09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN09.Location = New System.Drawing.Point(576, 265)
        Me.tCP_UN09.Name = "tCP_UN09"
        Me.tCP_UN09.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN09.TabIndex = 84
        Me.tCP_UN09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN08
        '
        Me.tCP_UN08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN08.Location = New System.Drawing.Point(576, 237)
        Me.tCP_UN08.Name = "tCP_UN08"
        Me.tCP_UN08.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN08.TabIndex = 74
        Me.tCP_UN08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN07
        '
        Me.tCP_UN07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN07.Location = New System.Drawing.Point(576, 210)
        Me.tCP_UN07.Name = "tCP_UN07"
        Me.tCP_UN07.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN07.TabIndex = 64
        Me.tCP_UN07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN06
        '
        Me.tCP_UN06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN06.Location = New System.Drawing.Point(576, 183)
        Me.tCP_UN06.Name = "tCP_UN06"
        Me.tCP_UN06.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN06.TabIndex = 54
        Me.tCP_UN06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN05
        '
        Me.tCP_UN05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN05.Location = New System.Drawing.Point(576, 155)
        Me.tCP_UN05.Name = "tCP_UN05"
        Me.tCP_UN05.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN05.TabIndex = 44
        Me.tCP_UN05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN04
        '
        Me.tCP_UN04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN04.Location = New System.Drawing.Point(576, 127)
        Me.tCP_UN04.Name = "tCP_UN04"
        Me.tCP_UN04.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN04.TabIndex = 34
        Me.tCP_UN04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN03
        '
        Me.tCP_UN03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN03.Location = New System.Drawing.Point(576, 100)
        Me.tCP_UN03.Name = "tCP_UN03"
        Me.tCP_UN03.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN03.TabIndex = 24
        Me.tCP_UN03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN02
        '
        Me.tCP_UN02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN02.Location = New System.Drawing.Point(576, 72)
        Me.tCP_UN02.Name = "tCP_UN02"
        Me.tCP_UN02.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN02.TabIndex = 14
        Me.tCP_UN02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UN01
        '
        Me.tCP_UN01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UN01.Location = New System.Drawing.Point(576, 45)
        Me.tCP_UN01.Name = "tCP_UN01"
        Me.tCP_UN01.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UN01.TabIndex = 4
        Me.tCP_UN01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q012
        '
        Me.tCP_Q012.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q012.Location = New System.Drawing.Point(513, 347)
        Me.tCP_Q012.Name = "tCP_Q012"
        Me.tCP_Q012.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q012.TabIndex = 113
        Me.tCP_Q012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q011
        '
        Me.tCP_Q011.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q011.Location = New System.Drawing.Point(513, 319)
        Me.tCP_Q011.Name = "tCP_Q011"
        Me.tCP_Q011.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q011.TabIndex = 103
        Me.tCP_Q011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q010
        '
        Me.tCP_Q010.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q010.Location = New System.Drawing.Point(513, 293)
        Me.tCP_Q010.Name = "tCP_Q010"
        Me.tCP_Q010.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q010.TabIndex = 93
        Me.tCP_Q010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q09
        '
        Me.tCP_Q09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q09.Location = New System.Drawing.Point(513, 265)
        Me.tCP_Q09.Name = "tCP_Q09"
        Me.tCP_Q09.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q09.TabIndex = 83
        Me.tCP_Q09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q08
        '
        Me.tCP_Q08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q08.Location = New System.Drawing.Point(513, 237)
        Me.tCP_Q08.Name = "tCP_Q08"
        Me.tCP_Q08.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q08.TabIndex = 73
        Me.tCP_Q08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q07
        '
        Me.tCP_Q07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q07.Location = New System.Drawing.Point(513, 210)
        Me.tCP_Q07.Name = "tCP_Q07"
        Me.tCP_Q07.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q07.TabIndex = 63
        Me.tCP_Q07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q06
        '
        Me.tCP_Q06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q06.Location = New System.Drawing.Point(513, 183)
        Me.tCP_Q06.Name = "tCP_Q06"
        Me.tCP_Q06.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q06.TabIndex = 53
        Me.tCP_Q06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q05
        '
        Me.tCP_Q05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q05.Location = New System.Drawing.Point(513, 155)
        Me.tCP_Q05.Name = "tCP_Q05"
        Me.tCP_Q05.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q05.TabIndex = 43
        Me.tCP_Q05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q04
        '
        Me.tCP_Q04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q04.Location = New System.Drawing.Point(513, 127)
        Me.tCP_Q04.Name = "tCP_Q04"
        Me.tCP_Q04.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q04.TabIndex = 33
        Me.tCP_Q04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q03
        '
        Me.tCP_Q03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q03.Location = New System.Drawing.Point(513, 100)
        Me.tCP_Q03.Name = "tCP_Q03"
        Me.tCP_Q03.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q03.TabIndex = 23
        Me.tCP_Q03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q02
        '
        Me.tCP_Q02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q02.Location = New System.Drawing.Point(513, 72)
        Me.tCP_Q02.Name = "tCP_Q02"
        Me.tCP_Q02.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q02.TabIndex = 13
        Me.tCP_Q02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Q01
        '
        Me.tCP_Q01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Q01.Location = New System.Drawing.Point(513, 45)
        Me.tCP_Q01.Name = "tCP_Q01"
        Me.tCP_Q01.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Q01.TabIndex = 3
        Me.tCP_Q01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I12
        '
        Me.tCP_I12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I12.Location = New System.Drawing.Point(13, 347)
        Me.tCP_I12.Name = "tCP_I12"
        Me.tCP_I12.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I12.TabIndex = 110
        Me.tCP_I12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I11
        '
        Me.tCP_I11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I11.Location = New System.Drawing.Point(13, 319)
        Me.tCP_I11.Name = "tCP_I11"
        Me.tCP_I11.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I11.TabIndex = 100
        Me.tCP_I11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I10
        '
        Me.tCP_I10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I10.Location = New System.Drawing.Point(13, 293)
        Me.tCP_I10.Name = "tCP_I10"
        Me.tCP_I10.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I10.TabIndex = 90
        Me.tCP_I10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I09
        '
        Me.tCP_I09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I09.Location = New System.Drawing.Point(13, 265)
        Me.tCP_I09.Name = "tCP_I09"
        Me.tCP_I09.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I09.TabIndex = 80
        Me.tCP_I09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I08
        '
        Me.tCP_I08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I08.Location = New System.Drawing.Point(13, 237)
        Me.tCP_I08.Name = "tCP_I08"
        Me.tCP_I08.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I08.TabIndex = 70
        Me.tCP_I08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I07
        '
        Me.tCP_I07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I07.Location = New System.Drawing.Point(13, 210)
        Me.tCP_I07.Name = "tCP_I07"
        Me.tCP_I07.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I07.TabIndex = 60
        Me.tCP_I07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I06
        '
        Me.tCP_I06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I06.Location = New System.Drawing.Point(13, 183)
        Me.tCP_I06.Name = "tCP_I06"
        Me.tCP_I06.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I06.TabIndex = 50
        Me.tCP_I06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I05
        '
        Me.tCP_I05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I05.Location = New System.Drawing.Point(13, 155)
        Me.tCP_I05.Name = "tCP_I05"
        Me.tCP_I05.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I05.TabIndex = 40
        Me.tCP_I05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I04
        '
        Me.tCP_I04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I04.Location = New System.Drawing.Point(13, 127)
        Me.tCP_I04.Name = "tCP_I04"
        Me.tCP_I04.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I04.TabIndex = 30
        Me.tCP_I04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I03
        '
        Me.tCP_I03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I03.Location = New System.Drawing.Point(13, 100)
        Me.tCP_I03.Name = "tCP_I03"
        Me.tCP_I03.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I03.TabIndex = 20
        Me.tCP_I03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I02
        '
        Me.tCP_I02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I02.Location = New System.Drawing.Point(13, 72)
        Me.tCP_I02.Name = "tCP_I02"
        Me.tCP_I02.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I02.TabIndex = 10
        Me.tCP_I02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_I01
        '
        Me.tCP_I01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_I01.Location = New System.Drawing.Point(13, 45)
        Me.tCP_I01.Name = "tCP_I01"
        Me.tCP_I01.Size = New System.Drawing.Size(43, 23)
        Me.tCP_I01.TabIndex = 0
        Me.tCP_I01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TabControl9)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1258, 710)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "MAJOR CULVERT"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabControl9
        '
        Me.TabControl9.Controls.Add(Me.TabPage32)
        Me.TabControl9.Controls.Add(Me.TabPage33)
        Me.TabControl9.Controls.Add(Me.TabPage34)
        Me.TabControl9.Location = New System.Drawing.Point(6, 6)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(1245, 702)
        Me.TabControl9.TabIndex = 1
        '
        'TabPage32
        '
        Me.TabPage32.BackgroundImage = My.Resources.Resources.BMS_MC_H
        Me.TabPage32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage32.Controls.Add(Me.Label5)
        Me.TabPage32.Controls.Add(Me.tMC_Village)
        Me.TabPage32.Controls.Add(Me.butClearMCPic)
        Me.TabPage32.Controls.Add(Me.cmbFirmTP32)
        Me.TabPage32.Controls.Add(Me.cmbINTP32)
        Me.TabPage32.Controls.Add(Me.cmbBTTP32)
        Me.TabPage32.Controls.Add(Me.cmbSOTP32)
        Me.TabPage32.Controls.Add(Me.cmbNSTP32)
        Me.TabPage32.Controls.Add(Me.cmbITTP32)
        Me.TabPage32.Controls.Add(Me.butPaint2)
        Me.TabPage32.Controls.Add(Me.butMC_GetFromGPS)
        Me.TabPage32.Controls.Add(Me.butMC_GetSketch_Clip)
        Me.TabPage32.Controls.Add(Me.butMC_GetSketch_File)
        Me.TabPage32.Controls.Add(Me.butClear_MC)
        Me.TabPage32.Controls.Add(Me.butSave_MC)
        Me.TabPage32.Controls.Add(Me.butRecall_MC)
        Me.TabPage32.Controls.Add(Me.Label2)
        Me.TabPage32.Controls.Add(Me.tMC_GI_CT)
        Me.TabPage32.Controls.Add(Me.tMC_GI_YC)
        Me.TabPage32.Controls.Add(Me.tMC_GI_OW)
        Me.TabPage32.Controls.Add(Me.tMC_GI_OL)
        Me.TabPage32.Controls.Add(Me.tMC_GI_CO)
        Me.TabPage32.Controls.Add(Me.tMC_GI_NC)
        Me.TabPage32.Controls.Add(Me.tMC_GI_Depot)
        Me.TabPage32.Controls.Add(Me.tMC_GI_FName)
        Me.TabPage32.Controls.Add(Me.tMC_GI_FX)
        Me.TabPage32.Controls.Add(Me.tMC_GI_RName)
        Me.TabPage32.Controls.Add(Me.tMC_GI_Rkm)
        Me.TabPage32.Controls.Add(Me.tMC_GI_RN)
        Me.TabPage32.Controls.Add(Me.tMC_GI_GPS_Lat_SS)
        Me.TabPage32.Controls.Add(Me.tMC_GI_GPS_Lat_MM)
        Me.TabPage32.Controls.Add(Me.tMC_GI_GPS_Lat_DD)
        Me.TabPage32.Controls.Add(Me.tMC_GI_GPS_Lon_SS)
        Me.TabPage32.Controls.Add(Me.tMC_GI_GPS_Lon_MM)
        Me.TabPage32.Controls.Add(Me.tMC_GI_GPS_Lon_DD)
        Me.TabPage32.Controls.Add(Me.tMC_GI_Date)
        Me.TabPage32.Controls.Add(Me.tMC_GI_Firm)
        Me.TabPage32.Controls.Add(Me.tMC_GI_IN)
        Me.TabPage32.Controls.Add(Me.tMC_GI_IT)
        Me.TabPage32.Controls.Add(Me.tMC_GI_CName)
        Me.TabPage32.Controls.Add(Me.tMC_GI_CNr)
        Me.TabPage32.Controls.Add(Me.tMC_GI_RA)
        Me.TabPage32.Controls.Add(Me.cmbMC_GI_ST)
        Me.TabPage32.Controls.Add(Me.MC_PicLocation)
        Me.TabPage32.Location = New System.Drawing.Point(4, 26)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(1237, 672)
        Me.TabPage32.TabIndex = 0
        Me.TabPage32.Text = "General Information"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'butClearMCPic
        '
        Me.butClearMCPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClearMCPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClearMCPic.Location = New System.Drawing.Point(1155, 11)
        Me.butClearMCPic.Name = "butClearMCPic"
        Me.butClearMCPic.Size = New System.Drawing.Size(76, 35)
        Me.butClearMCPic.TabIndex = 372
        Me.butClearMCPic.TabStop = False
        Me.butClearMCPic.Text = "CLEAR"
        Me.butClearMCPic.UseVisualStyleBackColor = False
        '
        'cmbFirmTP32
        '
        Me.cmbFirmTP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbFirmTP32.FormattingEnabled = True
        Me.cmbFirmTP32.ItemHeight = 17
        Me.cmbFirmTP32.Items.AddRange(New Object() {"Northgate Engineers", "Riverbend Engineers"})
        Me.cmbFirmTP32.Location = New System.Drawing.Point(1019, 205)
        Me.cmbFirmTP32.Name = "cmbFirmTP32"
        Me.cmbFirmTP32.Size = New System.Drawing.Size(158, 38)
        Me.cmbFirmTP32.TabIndex = 371
        Me.cmbFirmTP32.Visible = False
        '
        'cmbINTP32
        '
        Me.cmbINTP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbINTP32.FormattingEnabled = True
        Me.cmbINTP32.ItemHeight = 17
        Me.cmbINTP32.Items.AddRange(New Object() {"Inspector 1", "Inspector 2"})
        Me.cmbINTP32.Location = New System.Drawing.Point(1019, 154)
        Me.cmbINTP32.Name = "cmbINTP32"
        Me.cmbINTP32.Size = New System.Drawing.Size(158, 38)
        Me.cmbINTP32.TabIndex = 370
        Me.cmbINTP32.Visible = False
        '
        'cmbBTTP32
        '
        Me.cmbBTTP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbBTTP32.FormattingEnabled = True
        Me.cmbBTTP32.ItemHeight = 17
        Me.cmbBTTP32.Items.AddRange(New Object() {"Circular", "Pipe Arch", "Portal", "Rectangular", "Box", "Other"})
        Me.cmbBTTP32.Location = New System.Drawing.Point(758, 249)
        Me.cmbBTTP32.Name = "cmbBTTP32"
        Me.cmbBTTP32.Size = New System.Drawing.Size(116, 106)
        Me.cmbBTTP32.TabIndex = 369
        Me.cmbBTTP32.Visible = False
        '
        'cmbSOTP32
        '
        Me.cmbSOTP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbSOTP32.FormattingEnabled = True
        Me.cmbSOTP32.ItemHeight = 17
        Me.cmbSOTP32.Items.AddRange(New Object() {"N to S", "S to N", "W to E", "E to W", "NW to SE", "SE to NW", "NE to SW", "SW to NE"})
        Me.cmbSOTP32.Location = New System.Drawing.Point(916, 154)
        Me.cmbSOTP32.Name = "cmbSOTP32"
        Me.cmbSOTP32.Size = New System.Drawing.Size(97, 140)
        Me.cmbSOTP32.TabIndex = 368
        Me.cmbSOTP32.Visible = False
        '
        'cmbNSTP32
        '
        Me.cmbNSTP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbNSTP32.FormattingEnabled = True
        Me.cmbNSTP32.ItemHeight = 17
        Me.cmbNSTP32.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", ">20"})
        Me.cmbNSTP32.Location = New System.Drawing.Point(861, 154)
        Me.cmbNSTP32.Name = "cmbNSTP32"
        Me.cmbNSTP32.Size = New System.Drawing.Size(49, 89)
        Me.cmbNSTP32.TabIndex = 367
        Me.cmbNSTP32.Visible = False
        '
        'cmbITTP32
        '
        Me.cmbITTP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbITTP32.FormattingEnabled = True
        Me.cmbITTP32.ItemHeight = 17
        Me.cmbITTP32.Items.AddRange(New Object() {"Principal", "Partial", "Completion", "Waterway", "Other"})
        Me.cmbITTP32.Location = New System.Drawing.Point(758, 154)
        Me.cmbITTP32.Name = "cmbITTP32"
        Me.cmbITTP32.Size = New System.Drawing.Size(97, 89)
        Me.cmbITTP32.TabIndex = 366
        Me.cmbITTP32.Visible = False
        '
        'butPaint2
        '
        Me.butPaint2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butPaint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butPaint2.Location = New System.Drawing.Point(1070, 11)
        Me.butPaint2.Name = "butPaint2"
        Me.butPaint2.Size = New System.Drawing.Size(79, 35)
        Me.butPaint2.TabIndex = 68
        Me.butPaint2.TabStop = False
        Me.butPaint2.Text = "Paint"
        Me.butPaint2.UseVisualStyleBackColor = False
        '
        'butMC_GetFromGPS
        '
        Me.butMC_GetFromGPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butMC_GetFromGPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butMC_GetFromGPS.Location = New System.Drawing.Point(466, 260)
        Me.butMC_GetFromGPS.Name = "butMC_GetFromGPS"
        Me.butMC_GetFromGPS.Size = New System.Drawing.Size(155, 30)
        Me.butMC_GetFromGPS.TabIndex = 67
        Me.butMC_GetFromGPS.TabStop = False
        Me.butMC_GetFromGPS.Text = "Get From GPS"
        Me.butMC_GetFromGPS.UseVisualStyleBackColor = False
        '
        'butMC_GetSketch_Clip
        '
        Me.butMC_GetSketch_Clip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butMC_GetSketch_Clip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butMC_GetSketch_Clip.Location = New System.Drawing.Point(742, 5)
        Me.butMC_GetSketch_Clip.Name = "butMC_GetSketch_Clip"
        Me.butMC_GetSketch_Clip.Size = New System.Drawing.Size(91, 46)
        Me.butMC_GetSketch_Clip.TabIndex = 28
        Me.butMC_GetSketch_Clip.Text = "Get Sketch (Clipboard)"
        Me.butMC_GetSketch_Clip.UseVisualStyleBackColor = False
        '
        'butMC_GetSketch_File
        '
        Me.butMC_GetSketch_File.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butMC_GetSketch_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butMC_GetSketch_File.Location = New System.Drawing.Point(839, 5)
        Me.butMC_GetSketch_File.Name = "butMC_GetSketch_File"
        Me.butMC_GetSketch_File.Size = New System.Drawing.Size(80, 46)
        Me.butMC_GetSketch_File.TabIndex = 29
        Me.butMC_GetSketch_File.Text = "Get Sketch (File)"
        Me.butMC_GetSketch_File.UseVisualStyleBackColor = False
        '
        'butClear_MC
        '
        Me.butClear_MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClear_MC.Location = New System.Drawing.Point(138, 93)
        Me.butClear_MC.Name = "butClear_MC"
        Me.butClear_MC.Size = New System.Drawing.Size(102, 41)
        Me.butClear_MC.TabIndex = 27
        Me.butClear_MC.Text = "CLEAR"
        Me.butClear_MC.UseVisualStyleBackColor = False
        '
        'butSave_MC
        '
        Me.butSave_MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butSave_MC.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSave_MC.Location = New System.Drawing.Point(11, 13)
        Me.butSave_MC.Name = "butSave_MC"
        Me.butSave_MC.Size = New System.Drawing.Size(229, 69)
        Me.butSave_MC.TabIndex = 25
        Me.butSave_MC.Text = "SAVE"
        Me.butSave_MC.UseVisualStyleBackColor = False
        '
        'butRecall_MC
        '
        Me.butRecall_MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butRecall_MC.Location = New System.Drawing.Point(11, 93)
        Me.butRecall_MC.Name = "butRecall_MC"
        Me.butRecall_MC.Size = New System.Drawing.Size(102, 41)
        Me.butRecall_MC.TabIndex = 26
        Me.butRecall_MC.Text = "RECALL"
        Me.butRecall_MC.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(249, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 25)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "MAJOR CULVERT"
        '
        'tMC_GI_CT
        '
        Me.tMC_GI_CT.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_CT.Location = New System.Drawing.Point(862, 635)
        Me.tMC_GI_CT.Name = "tMC_GI_CT"
        Me.tMC_GI_CT.Size = New System.Drawing.Size(173, 23)
        Me.tMC_GI_CT.TabIndex = 24
        Me.tMC_GI_CT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_YC
        '
        Me.tMC_GI_YC.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_YC.Location = New System.Drawing.Point(688, 635)
        Me.tMC_GI_YC.Name = "tMC_GI_YC"
        Me.tMC_GI_YC.Size = New System.Drawing.Size(161, 23)
        Me.tMC_GI_YC.TabIndex = 23
        Me.tMC_GI_YC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_OW
        '
        Me.tMC_GI_OW.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_OW.Location = New System.Drawing.Point(519, 635)
        Me.tMC_GI_OW.Name = "tMC_GI_OW"
        Me.tMC_GI_OW.Size = New System.Drawing.Size(156, 23)
        Me.tMC_GI_OW.TabIndex = 22
        Me.tMC_GI_OW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_OL
        '
        Me.tMC_GI_OL.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_OL.Location = New System.Drawing.Point(347, 635)
        Me.tMC_GI_OL.Name = "tMC_GI_OL"
        Me.tMC_GI_OL.Size = New System.Drawing.Size(162, 23)
        Me.tMC_GI_OL.TabIndex = 21
        Me.tMC_GI_OL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_CO
        '
        Me.tMC_GI_CO.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_CO.Location = New System.Drawing.Point(141, 635)
        Me.tMC_GI_CO.Name = "tMC_GI_CO"
        Me.tMC_GI_CO.Size = New System.Drawing.Size(193, 23)
        Me.tMC_GI_CO.TabIndex = 20
        Me.tMC_GI_CO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_NC
        '
        Me.tMC_GI_NC.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_NC.Location = New System.Drawing.Point(7, 635)
        Me.tMC_GI_NC.Name = "tMC_GI_NC"
        Me.tMC_GI_NC.Size = New System.Drawing.Size(121, 23)
        Me.tMC_GI_NC.TabIndex = 19
        Me.tMC_GI_NC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_Depot
        '
        Me.tMC_GI_Depot.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_Depot.Location = New System.Drawing.Point(1014, 486)
        Me.tMC_GI_Depot.Name = "tMC_GI_Depot"
        Me.tMC_GI_Depot.Size = New System.Drawing.Size(211, 23)
        Me.tMC_GI_Depot.TabIndex = 18
        Me.tMC_GI_Depot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_FName
        '
        Me.tMC_GI_FName.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_FName.Location = New System.Drawing.Point(768, 486)
        Me.tMC_GI_FName.Name = "tMC_GI_FName"
        Me.tMC_GI_FName.Size = New System.Drawing.Size(230, 23)
        Me.tMC_GI_FName.TabIndex = 17
        Me.tMC_GI_FName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_FX
        '
        Me.tMC_GI_FX.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_FX.Location = New System.Drawing.Point(557, 486)
        Me.tMC_GI_FX.Name = "tMC_GI_FX"
        Me.tMC_GI_FX.Size = New System.Drawing.Size(198, 23)
        Me.tMC_GI_FX.TabIndex = 16
        Me.tMC_GI_FX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_RName
        '
        Me.tMC_GI_RName.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_RName.Location = New System.Drawing.Point(348, 486)
        Me.tMC_GI_RName.Name = "tMC_GI_RName"
        Me.tMC_GI_RName.Size = New System.Drawing.Size(201, 23)
        Me.tMC_GI_RName.TabIndex = 15
        Me.tMC_GI_RName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_Rkm
        '
        Me.tMC_GI_Rkm.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_Rkm.Location = New System.Drawing.Point(197, 486)
        Me.tMC_GI_Rkm.Name = "tMC_GI_Rkm"
        Me.tMC_GI_Rkm.Size = New System.Drawing.Size(142, 23)
        Me.tMC_GI_Rkm.TabIndex = 14
        Me.tMC_GI_Rkm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_RN
        '
        Me.tMC_GI_RN.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_RN.Location = New System.Drawing.Point(8, 486)
        Me.tMC_GI_RN.Name = "tMC_GI_RN"
        Me.tMC_GI_RN.Size = New System.Drawing.Size(181, 23)
        Me.tMC_GI_RN.TabIndex = 13
        Me.tMC_GI_RN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_GPS_Lat_SS
        '
        Me.tMC_GI_GPS_Lat_SS.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_GPS_Lat_SS.Location = New System.Drawing.Point(594, 375)
        Me.tMC_GI_GPS_Lat_SS.Name = "tMC_GI_GPS_Lat_SS"
        Me.tMC_GI_GPS_Lat_SS.Size = New System.Drawing.Size(140, 23)
        Me.tMC_GI_GPS_Lat_SS.TabIndex = 12
        Me.tMC_GI_GPS_Lat_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_GPS_Lat_MM
        '
        Me.tMC_GI_GPS_Lat_MM.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_GPS_Lat_MM.Location = New System.Drawing.Point(480, 375)
        Me.tMC_GI_GPS_Lat_MM.Name = "tMC_GI_GPS_Lat_MM"
        Me.tMC_GI_GPS_Lat_MM.Size = New System.Drawing.Size(107, 23)
        Me.tMC_GI_GPS_Lat_MM.TabIndex = 11
        Me.tMC_GI_GPS_Lat_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_GPS_Lat_DD
        '
        Me.tMC_GI_GPS_Lat_DD.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_GPS_Lat_DD.Location = New System.Drawing.Point(366, 375)
        Me.tMC_GI_GPS_Lat_DD.Name = "tMC_GI_GPS_Lat_DD"
        Me.tMC_GI_GPS_Lat_DD.Size = New System.Drawing.Size(107, 23)
        Me.tMC_GI_GPS_Lat_DD.TabIndex = 10
        Me.tMC_GI_GPS_Lat_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_GPS_Lon_SS
        '
        Me.tMC_GI_GPS_Lon_SS.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_GPS_Lon_SS.Location = New System.Drawing.Point(232, 375)
        Me.tMC_GI_GPS_Lon_SS.Name = "tMC_GI_GPS_Lon_SS"
        Me.tMC_GI_GPS_Lon_SS.Size = New System.Drawing.Size(125, 23)
        Me.tMC_GI_GPS_Lon_SS.TabIndex = 9
        Me.tMC_GI_GPS_Lon_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_GPS_Lon_MM
        '
        Me.tMC_GI_GPS_Lon_MM.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_GPS_Lon_MM.Location = New System.Drawing.Point(118, 375)
        Me.tMC_GI_GPS_Lon_MM.Name = "tMC_GI_GPS_Lon_MM"
        Me.tMC_GI_GPS_Lon_MM.Size = New System.Drawing.Size(107, 23)
        Me.tMC_GI_GPS_Lon_MM.TabIndex = 8
        Me.tMC_GI_GPS_Lon_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_GPS_Lon_DD
        '
        Me.tMC_GI_GPS_Lon_DD.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_GPS_Lon_DD.Location = New System.Drawing.Point(7, 375)
        Me.tMC_GI_GPS_Lon_DD.Name = "tMC_GI_GPS_Lon_DD"
        Me.tMC_GI_GPS_Lon_DD.Size = New System.Drawing.Size(107, 23)
        Me.tMC_GI_GPS_Lon_DD.TabIndex = 7
        Me.tMC_GI_GPS_Lon_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_Date
        '
        Me.tMC_GI_Date.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_Date.Location = New System.Drawing.Point(538, 225)
        Me.tMC_GI_Date.Name = "tMC_GI_Date"
        Me.tMC_GI_Date.Size = New System.Drawing.Size(197, 23)
        Me.tMC_GI_Date.TabIndex = 6
        Me.tMC_GI_Date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_Firm
        '
        Me.tMC_GI_Firm.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_Firm.Location = New System.Drawing.Point(385, 225)
        Me.tMC_GI_Firm.Name = "tMC_GI_Firm"
        Me.tMC_GI_Firm.Size = New System.Drawing.Size(144, 23)
        Me.tMC_GI_Firm.TabIndex = 5
        Me.tMC_GI_Firm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_IN
        '
        Me.tMC_GI_IN.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_IN.Location = New System.Drawing.Point(156, 225)
        Me.tMC_GI_IN.Name = "tMC_GI_IN"
        Me.tMC_GI_IN.Size = New System.Drawing.Size(220, 23)
        Me.tMC_GI_IN.TabIndex = 4
        Me.tMC_GI_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_IT
        '
        Me.tMC_GI_IT.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_IT.Location = New System.Drawing.Point(6, 225)
        Me.tMC_GI_IT.Name = "tMC_GI_IT"
        Me.tMC_GI_IT.Size = New System.Drawing.Size(144, 23)
        Me.tMC_GI_IT.TabIndex = 3
        Me.tMC_GI_IT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_CName
        '
        Me.tMC_GI_CName.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_CName.Location = New System.Drawing.Point(467, 120)
        Me.tMC_GI_CName.Name = "tMC_GI_CName"
        Me.tMC_GI_CName.Size = New System.Drawing.Size(269, 23)
        Me.tMC_GI_CName.TabIndex = 2
        Me.tMC_GI_CName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_CNr
        '
        Me.tMC_GI_CNr.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_CNr.Location = New System.Drawing.Point(465, 59)
        Me.tMC_GI_CNr.Name = "tMC_GI_CNr"
        Me.tMC_GI_CNr.Size = New System.Drawing.Size(269, 23)
        Me.tMC_GI_CNr.TabIndex = 1
        Me.tMC_GI_CNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_GI_RA
        '
        Me.tMC_GI_RA.BackColor = System.Drawing.Color.MintCream
        Me.tMC_GI_RA.Enabled = False
        Me.tMC_GI_RA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMC_GI_RA.Location = New System.Drawing.Point(252, 118)
        Me.tMC_GI_RA.Name = "tMC_GI_RA"
        Me.tMC_GI_RA.Size = New System.Drawing.Size(198, 26)
        Me.tMC_GI_RA.TabIndex = 0
        Me.tMC_GI_RA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbMC_GI_ST
        '
        Me.cmbMC_GI_ST.BackColor = System.Drawing.Color.MintCream
        Me.cmbMC_GI_ST.FormattingEnabled = True
        Me.cmbMC_GI_ST.Location = New System.Drawing.Point(520, 154)
        Me.cmbMC_GI_ST.Name = "cmbMC_GI_ST"
        Me.cmbMC_GI_ST.Size = New System.Drawing.Size(192, 25)
        Me.cmbMC_GI_ST.TabIndex = 39
        Me.cmbMC_GI_ST.TabStop = False
        Me.cmbMC_GI_ST.Visible = False
        '
        'MC_PicLocation
        '
        Me.MC_PicLocation.Location = New System.Drawing.Point(742, 52)
        Me.MC_PicLocation.Name = "MC_PicLocation"
        Me.MC_PicLocation.Size = New System.Drawing.Size(489, 354)
        Me.MC_PicLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_PicLocation.TabIndex = 0
        Me.MC_PicLocation.TabStop = False
        '
        'TabPage33
        '
        Me.TabPage33.BackgroundImage = My.Resources.Resources.BMS_MC_IR
        Me.TabPage33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage33.Controls.Add(Me.cmbRTP33)
        Me.TabPage33.Controls.Add(Me.cmbDTP33)
        Me.TabPage33.Controls.Add(Me.cmbETP33)
        Me.TabPage33.Controls.Add(Me.PictureBox3)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp900)
        Me.TabPage33.Controls.Add(Me.tMC_IR912r)
        Me.TabPage33.Controls.Add(Me.tMC_IR912e)
        Me.TabPage33.Controls.Add(Me.tMC_IR912d)
        Me.TabPage33.Controls.Add(Me.tMC_IR911r)
        Me.TabPage33.Controls.Add(Me.tMC_IR911e)
        Me.TabPage33.Controls.Add(Me.tMC_IR911d)
        Me.TabPage33.Controls.Add(Me.tMC_IR913r)
        Me.TabPage33.Controls.Add(Me.tMC_IR913e)
        Me.TabPage33.Controls.Add(Me.tMC_IR913d)
        Me.TabPage33.Controls.Add(Me.tMC_IR910r)
        Me.TabPage33.Controls.Add(Me.tMC_IR910e)
        Me.TabPage33.Controls.Add(Me.tMC_IR910d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp800)
        Me.TabPage33.Controls.Add(Me.tMC_IR812r)
        Me.TabPage33.Controls.Add(Me.tMC_IR812e)
        Me.TabPage33.Controls.Add(Me.tMC_IR812d)
        Me.TabPage33.Controls.Add(Me.tMC_IR811r)
        Me.TabPage33.Controls.Add(Me.tMC_IR811e)
        Me.TabPage33.Controls.Add(Me.tMC_IR811d)
        Me.TabPage33.Controls.Add(Me.tMC_IR813r)
        Me.TabPage33.Controls.Add(Me.tMC_IR813e)
        Me.TabPage33.Controls.Add(Me.tMC_IR813d)
        Me.TabPage33.Controls.Add(Me.tMC_IR810r)
        Me.TabPage33.Controls.Add(Me.tMC_IR810e)
        Me.TabPage33.Controls.Add(Me.tMC_IR810d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp700)
        Me.TabPage33.Controls.Add(Me.tMC_IR712r)
        Me.TabPage33.Controls.Add(Me.tMC_IR712e)
        Me.TabPage33.Controls.Add(Me.tMC_IR712d)
        Me.TabPage33.Controls.Add(Me.tMC_IR711r)
        Me.TabPage33.Controls.Add(Me.tMC_IR711e)
        Me.TabPage33.Controls.Add(Me.tMC_IR711d)
        Me.TabPage33.Controls.Add(Me.tMC_IR713r)
        Me.TabPage33.Controls.Add(Me.tMC_IR713e)
        Me.TabPage33.Controls.Add(Me.tMC_IR713d)
        Me.TabPage33.Controls.Add(Me.tMC_IR710r)
        Me.TabPage33.Controls.Add(Me.tMC_IR710e)
        Me.TabPage33.Controls.Add(Me.tMC_IR710d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp600)
        Me.TabPage33.Controls.Add(Me.tMC_IR612r)
        Me.TabPage33.Controls.Add(Me.tMC_IR612e)
        Me.TabPage33.Controls.Add(Me.tMC_IR612d)
        Me.TabPage33.Controls.Add(Me.tMC_IR611r)
        Me.TabPage33.Controls.Add(Me.tMC_IR611e)
        Me.TabPage33.Controls.Add(Me.tMC_IR611d)
        Me.TabPage33.Controls.Add(Me.tMC_IR613r)
        Me.TabPage33.Controls.Add(Me.tMC_IR613e)
        Me.TabPage33.Controls.Add(Me.tMC_IR613d)
        Me.TabPage33.Controls.Add(Me.tMC_IR610r)
        Me.TabPage33.Controls.Add(Me.tMC_IR610e)
        Me.TabPage33.Controls.Add(Me.tMC_IR610d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp500)
        Me.TabPage33.Controls.Add(Me.tMC_IR512r)
        Me.TabPage33.Controls.Add(Me.tMC_IR512e)
        Me.TabPage33.Controls.Add(Me.tMC_IR512d)
        Me.TabPage33.Controls.Add(Me.tMC_IR511r)
        Me.TabPage33.Controls.Add(Me.tMC_IR511e)
        Me.TabPage33.Controls.Add(Me.tMC_IR511d)
        Me.TabPage33.Controls.Add(Me.tMC_IR513r)
        Me.TabPage33.Controls.Add(Me.tMC_IR513e)
        Me.TabPage33.Controls.Add(Me.tMC_IR513d)
        Me.TabPage33.Controls.Add(Me.tMC_IR510r)
        Me.TabPage33.Controls.Add(Me.tMC_IR510e)
        Me.TabPage33.Controls.Add(Me.tMC_IR510d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp400)
        Me.TabPage33.Controls.Add(Me.tMC_IR412r)
        Me.TabPage33.Controls.Add(Me.tMC_IR412e)
        Me.TabPage33.Controls.Add(Me.tMC_IR412d)
        Me.TabPage33.Controls.Add(Me.tMC_IR411r)
        Me.TabPage33.Controls.Add(Me.tMC_IR411e)
        Me.TabPage33.Controls.Add(Me.tMC_IR411d)
        Me.TabPage33.Controls.Add(Me.tMC_IR413r)
        Me.TabPage33.Controls.Add(Me.tMC_IR413e)
        Me.TabPage33.Controls.Add(Me.tMC_IR413d)
        Me.TabPage33.Controls.Add(Me.tMC_IR410r)
        Me.TabPage33.Controls.Add(Me.tMC_IR410e)
        Me.TabPage33.Controls.Add(Me.tMC_IR410d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp300)
        Me.TabPage33.Controls.Add(Me.tMC_IR312r)
        Me.TabPage33.Controls.Add(Me.tMC_IR312e)
        Me.TabPage33.Controls.Add(Me.tMC_IR312d)
        Me.TabPage33.Controls.Add(Me.tMC_IR311r)
        Me.TabPage33.Controls.Add(Me.tMC_IR311e)
        Me.TabPage33.Controls.Add(Me.tMC_IR311d)
        Me.TabPage33.Controls.Add(Me.tMC_IR313r)
        Me.TabPage33.Controls.Add(Me.tMC_IR313e)
        Me.TabPage33.Controls.Add(Me.tMC_IR313d)
        Me.TabPage33.Controls.Add(Me.tMC_IR310r)
        Me.TabPage33.Controls.Add(Me.tMC_IR310e)
        Me.TabPage33.Controls.Add(Me.tMC_IR310d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp200)
        Me.TabPage33.Controls.Add(Me.tMC_IR212r)
        Me.TabPage33.Controls.Add(Me.tMC_IR212e)
        Me.TabPage33.Controls.Add(Me.tMC_IR212d)
        Me.TabPage33.Controls.Add(Me.tMC_IR211r)
        Me.TabPage33.Controls.Add(Me.tMC_IR211e)
        Me.TabPage33.Controls.Add(Me.tMC_IR211d)
        Me.TabPage33.Controls.Add(Me.tMC_IR213r)
        Me.TabPage33.Controls.Add(Me.tMC_IR213e)
        Me.TabPage33.Controls.Add(Me.tMC_IR213d)
        Me.TabPage33.Controls.Add(Me.tMC_IR210r)
        Me.TabPage33.Controls.Add(Me.tMC_IR210e)
        Me.TabPage33.Controls.Add(Me.tMC_IR210d)
        Me.TabPage33.Controls.Add(Me.tMC_IRp200)
        Me.TabPage33.Controls.Add(Me.tMC_IR203r)
        Me.TabPage33.Controls.Add(Me.tMC_IR203e)
        Me.TabPage33.Controls.Add(Me.tMC_IR203d)
        Me.TabPage33.Controls.Add(Me.tMC_IR202r)
        Me.TabPage33.Controls.Add(Me.tMC_IR202e)
        Me.TabPage33.Controls.Add(Me.tMC_IR202d)
        Me.TabPage33.Controls.Add(Me.tMC_IR204r)
        Me.TabPage33.Controls.Add(Me.tMC_IR204e)
        Me.TabPage33.Controls.Add(Me.tMC_IR204d)
        Me.TabPage33.Controls.Add(Me.tMC_IR201r)
        Me.TabPage33.Controls.Add(Me.tMC_IR201e)
        Me.TabPage33.Controls.Add(Me.tMC_IR201d)
        Me.TabPage33.Controls.Add(Me.tMC_IRCp100)
        Me.TabPage33.Controls.Add(Me.tMC_IR112r)
        Me.TabPage33.Controls.Add(Me.tMC_IR112e)
        Me.TabPage33.Controls.Add(Me.tMC_IR112d)
        Me.TabPage33.Controls.Add(Me.tMC_IR111r)
        Me.TabPage33.Controls.Add(Me.tMC_IR111e)
        Me.TabPage33.Controls.Add(Me.tMC_IR111d)
        Me.TabPage33.Controls.Add(Me.tMC_IR113r)
        Me.TabPage33.Controls.Add(Me.tMC_IR113e)
        Me.TabPage33.Controls.Add(Me.tMC_IR113d)
        Me.TabPage33.Controls.Add(Me.tMC_IR110r)
        Me.TabPage33.Controls.Add(Me.tMC_IR110e)
        Me.TabPage33.Controls.Add(Me.tMC_IR110d)
        Me.TabPage33.Controls.Add(Me.tMC_IR105d)
        Me.TabPage33.Controls.Add(Me.tMC_IR108d)
        Me.TabPage33.Controls.Add(Me.tMC_IR107r)
        Me.TabPage33.Controls.Add(Me.tMC_IR107e)
        Me.TabPage33.Controls.Add(Me.tMC_IR107d)
        Me.TabPage33.Controls.Add(Me.tMC_IR106r)
        Me.TabPage33.Controls.Add(Me.tMC_IR106e)
        Me.TabPage33.Controls.Add(Me.tMC_IR114d)
        Me.TabPage33.Controls.Add(Me.tMC_IR109r)
        Me.TabPage33.Controls.Add(Me.tMC_IR109e)
        Me.TabPage33.Controls.Add(Me.tMC_IR109d)
        Me.TabPage33.Controls.Add(Me.tMC_IR108r)
        Me.TabPage33.Controls.Add(Me.tMC_IR108e)
        Me.TabPage33.Controls.Add(Me.tMC_IR106d)
        Me.TabPage33.Controls.Add(Me.tMC_IR105r)
        Me.TabPage33.Controls.Add(Me.tMC_IR105e)
        Me.TabPage33.Controls.Add(Me.tMC_IRp100)
        Me.TabPage33.Controls.Add(Me.tMC_IR103r)
        Me.TabPage33.Controls.Add(Me.tMC_IR103e)
        Me.TabPage33.Controls.Add(Me.tMC_IR103d)
        Me.TabPage33.Controls.Add(Me.tMC_IR102r)
        Me.TabPage33.Controls.Add(Me.tMC_IR102e)
        Me.TabPage33.Controls.Add(Me.tMC_IR102d)
        Me.TabPage33.Controls.Add(Me.tMC_IR114r)
        Me.TabPage33.Controls.Add(Me.tMC_IR114e)
        Me.TabPage33.Controls.Add(Me.tMC_IR104r)
        Me.TabPage33.Controls.Add(Me.tMC_IR104e)
        Me.TabPage33.Controls.Add(Me.tMC_IR104d)
        Me.TabPage33.Controls.Add(Me.tMC_IR101r)
        Me.TabPage33.Controls.Add(Me.tMC_IR101e)
        Me.TabPage33.Controls.Add(Me.tMC_IR101d)
        Me.TabPage33.Location = New System.Drawing.Point(4, 26)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(1237, 672)
        Me.TabPage33.TabIndex = 1
        Me.TabPage33.Text = "Inspection Ratings"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'cmbRTP33
        '
        Me.cmbRTP33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbRTP33.FormattingEnabled = True
        Me.cmbRTP33.ItemHeight = 17
        Me.cmbRTP33.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbRTP33.Location = New System.Drawing.Point(881, 456)
        Me.cmbRTP33.Name = "cmbRTP33"
        Me.cmbRTP33.Size = New System.Drawing.Size(36, 72)
        Me.cmbRTP33.TabIndex = 523
        Me.cmbRTP33.Visible = False
        '
        'cmbDTP33
        '
        Me.cmbDTP33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbDTP33.FormattingEnabled = True
        Me.cmbDTP33.ItemHeight = 17
        Me.cmbDTP33.Items.AddRange(New Object() {"X", "U", "0", "1", "2", "3", "4"})
        Me.cmbDTP33.Location = New System.Drawing.Point(881, 246)
        Me.cmbDTP33.Name = "cmbDTP33"
        Me.cmbDTP33.Size = New System.Drawing.Size(36, 123)
        Me.cmbDTP33.TabIndex = 522
        Me.cmbDTP33.Visible = False
        '
        'cmbETP33
        '
        Me.cmbETP33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbETP33.FormattingEnabled = True
        Me.cmbETP33.ItemHeight = 17
        Me.cmbETP33.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbETP33.Location = New System.Drawing.Point(881, 378)
        Me.cmbETP33.Name = "cmbETP33"
        Me.cmbETP33.Size = New System.Drawing.Size(36, 72)
        Me.cmbETP33.TabIndex = 521
        Me.cmbETP33.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.DER
        Me.PictureBox3.Location = New System.Drawing.Point(611, 63)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(606, 85)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 517
        Me.PictureBox3.TabStop = False
        '
        'tMC_IRCp900
        '
        Me.tMC_IRCp900.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp900.Location = New System.Drawing.Point(82, 640)
        Me.tMC_IRCp900.Name = "tMC_IRCp900"
        Me.tMC_IRCp900.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp900.TabIndex = 141
        Me.tMC_IRCp900.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR912r
        '
        Me.tMC_IR912r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR912r.Location = New System.Drawing.Point(423, 640)
        Me.tMC_IR912r.MaxLength = 1
        Me.tMC_IR912r.Name = "tMC_IR912r"
        Me.tMC_IR912r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR912r.TabIndex = 149
        Me.tMC_IR912r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR912e
        '
        Me.tMC_IR912e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR912e.Location = New System.Drawing.Point(385, 640)
        Me.tMC_IR912e.MaxLength = 1
        Me.tMC_IR912e.Name = "tMC_IR912e"
        Me.tMC_IR912e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR912e.TabIndex = 148
        Me.tMC_IR912e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR912d
        '
        Me.tMC_IR912d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR912d.Location = New System.Drawing.Point(347, 640)
        Me.tMC_IR912d.MaxLength = 1
        Me.tMC_IR912d.Name = "tMC_IR912d"
        Me.tMC_IR912d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR912d.TabIndex = 147
        Me.tMC_IR912d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR911r
        '
        Me.tMC_IR911r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR911r.Location = New System.Drawing.Point(309, 640)
        Me.tMC_IR911r.MaxLength = 1
        Me.tMC_IR911r.Name = "tMC_IR911r"
        Me.tMC_IR911r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR911r.TabIndex = 146
        Me.tMC_IR911r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR911e
        '
        Me.tMC_IR911e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR911e.Location = New System.Drawing.Point(271, 640)
        Me.tMC_IR911e.MaxLength = 1
        Me.tMC_IR911e.Name = "tMC_IR911e"
        Me.tMC_IR911e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR911e.TabIndex = 145
        Me.tMC_IR911e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
