Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()


        Me.butSave_LC.Location = New System.Drawing.Point(10, 16)
        Me.butSave_LC.Name = "butSave_LC"
        Me.butSave_LC.Size = New System.Drawing.Size(229, 69)
        Me.butSave_LC.TabIndex = 93
        Me.butSave_LC.Text = "SAVE"
        Me.butSave_LC.UseVisualStyleBackColor = False
        '
        'butRecall_LC
        '
        Me.butRecall_LC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butRecall_LC.Location = New System.Drawing.Point(10, 92)
        Me.butRecall_LC.Name = "butRecall_LC"
        Me.butRecall_LC.Size = New System.Drawing.Size(102, 41)
        Me.butRecall_LC.TabIndex = 94
        Me.butRecall_LC.Text = "RECALL"
        Me.butRecall_LC.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(257, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(189, 24)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "LESSER CULVERT"
        '
        'tLC_GI_CT
        '
        Me.tLC_GI_CT.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_CT.Location = New System.Drawing.Point(862, 634)
        Me.tLC_GI_CT.Name = "tLC_GI_CT"
        Me.tLC_GI_CT.Size = New System.Drawing.Size(173, 23)
        Me.tLC_GI_CT.TabIndex = 92
        Me.tLC_GI_CT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_YC
        '
        Me.tLC_GI_YC.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_YC.Location = New System.Drawing.Point(688, 634)
        Me.tLC_GI_YC.Name = "tLC_GI_YC"
        Me.tLC_GI_YC.Size = New System.Drawing.Size(161, 23)
        Me.tLC_GI_YC.TabIndex = 91
        Me.tLC_GI_YC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_OW
        '
        Me.tLC_GI_OW.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_OW.Location = New System.Drawing.Point(519, 634)
        Me.tLC_GI_OW.Name = "tLC_GI_OW"
        Me.tLC_GI_OW.Size = New System.Drawing.Size(156, 23)
        Me.tLC_GI_OW.TabIndex = 90
        Me.tLC_GI_OW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_OL
        '
        Me.tLC_GI_OL.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_OL.Location = New System.Drawing.Point(347, 634)
        Me.tLC_GI_OL.Name = "tLC_GI_OL"
        Me.tLC_GI_OL.Size = New System.Drawing.Size(162, 23)
        Me.tLC_GI_OL.TabIndex = 89
        Me.tLC_GI_OL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_CO
        '
        Me.tLC_GI_CO.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_CO.Location = New System.Drawing.Point(141, 634)
        Me.tLC_GI_CO.Name = "tLC_GI_CO"
        Me.tLC_GI_CO.Size = New System.Drawing.Size(193, 23)
        Me.tLC_GI_CO.TabIndex = 88
        Me.tLC_GI_CO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_NC
        '
        Me.tLC_GI_NC.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_NC.Location = New System.Drawing.Point(7, 634)
        Me.tLC_GI_NC.Name = "tLC_GI_NC"
        Me.tLC_GI_NC.Size = New System.Drawing.Size(121, 23)
        Me.tLC_GI_NC.TabIndex = 87
        Me.tLC_GI_NC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_Depot
        '
        Me.tLC_GI_Depot.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_Depot.Location = New System.Drawing.Point(1015, 485)
        Me.tLC_GI_Depot.Name = "tLC_GI_Depot"
        Me.tLC_GI_Depot.Size = New System.Drawing.Size(211, 23)
        Me.tLC_GI_Depot.TabIndex = 86
        Me.tLC_GI_Depot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_FName
        '
        Me.tLC_GI_FName.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_FName.Location = New System.Drawing.Point(769, 485)
        Me.tLC_GI_FName.Name = "tLC_GI_FName"
        Me.tLC_GI_FName.Size = New System.Drawing.Size(230, 23)
        Me.tLC_GI_FName.TabIndex = 85
        Me.tLC_GI_FName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_FC
        '
        Me.tLC_GI_FC.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_FC.Location = New System.Drawing.Point(558, 485)
        Me.tLC_GI_FC.Name = "tLC_GI_FC"
        Me.tLC_GI_FC.Size = New System.Drawing.Size(198, 23)
        Me.tLC_GI_FC.TabIndex = 84
        Me.tLC_GI_FC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_RName
        '
        Me.tLC_GI_RName.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_RName.Location = New System.Drawing.Point(349, 485)
        Me.tLC_GI_RName.Name = "tLC_GI_RName"
        Me.tLC_GI_RName.Size = New System.Drawing.Size(201, 23)
        Me.tLC_GI_RName.TabIndex = 83
        Me.tLC_GI_RName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_RKm
        '
        Me.tLC_GI_RKm.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_RKm.Location = New System.Drawing.Point(199, 485)
        Me.tLC_GI_RKm.Name = "tLC_GI_RKm"
        Me.tLC_GI_RKm.Size = New System.Drawing.Size(142, 23)
        Me.tLC_GI_RKm.TabIndex = 82
        Me.tLC_GI_RKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_RNr
        '
        Me.tLC_GI_RNr.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_RNr.Location = New System.Drawing.Point(9, 485)
        Me.tLC_GI_RNr.Name = "tLC_GI_RNr"
        Me.tLC_GI_RNr.Size = New System.Drawing.Size(181, 23)
        Me.tLC_GI_RNr.TabIndex = 81
        Me.tLC_GI_RNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_GPS_LAT_SS
        '
        Me.tLC_GI_GPS_LAT_SS.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_GPS_LAT_SS.Location = New System.Drawing.Point(594, 374)
        Me.tLC_GI_GPS_LAT_SS.Name = "tLC_GI_GPS_LAT_SS"
        Me.tLC_GI_GPS_LAT_SS.Size = New System.Drawing.Size(140, 23)
        Me.tLC_GI_GPS_LAT_SS.TabIndex = 80
        Me.tLC_GI_GPS_LAT_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_GPS_LAT_MM
        '
        Me.tLC_GI_GPS_LAT_MM.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_GPS_LAT_MM.Location = New System.Drawing.Point(480, 374)
        Me.tLC_GI_GPS_LAT_MM.Name = "tLC_GI_GPS_LAT_MM"
        Me.tLC_GI_GPS_LAT_MM.Size = New System.Drawing.Size(107, 23)
        Me.tLC_GI_GPS_LAT_MM.TabIndex = 79
        Me.tLC_GI_GPS_LAT_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_GPS_LAT_DD
        '
        Me.tLC_GI_GPS_LAT_DD.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_GPS_LAT_DD.Location = New System.Drawing.Point(366, 374)
        Me.tLC_GI_GPS_LAT_DD.Name = "tLC_GI_GPS_LAT_DD"
        Me.tLC_GI_GPS_LAT_DD.Size = New System.Drawing.Size(107, 23)
        Me.tLC_GI_GPS_LAT_DD.TabIndex = 78
        Me.tLC_GI_GPS_LAT_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_GPS_LON_SS
        '
        Me.tLC_GI_GPS_LON_SS.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_GPS_LON_SS.Location = New System.Drawing.Point(232, 374)
        Me.tLC_GI_GPS_LON_SS.Name = "tLC_GI_GPS_LON_SS"
        Me.tLC_GI_GPS_LON_SS.Size = New System.Drawing.Size(125, 23)
        Me.tLC_GI_GPS_LON_SS.TabIndex = 77
        Me.tLC_GI_GPS_LON_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_GPS_LON_MM
        '
        Me.tLC_GI_GPS_LON_MM.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_GPS_LON_MM.Location = New System.Drawing.Point(118, 374)
        Me.tLC_GI_GPS_LON_MM.Name = "tLC_GI_GPS_LON_MM"
        Me.tLC_GI_GPS_LON_MM.Size = New System.Drawing.Size(107, 23)
        Me.tLC_GI_GPS_LON_MM.TabIndex = 76
        Me.tLC_GI_GPS_LON_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_GPS_LON_DD
        '
        Me.tLC_GI_GPS_LON_DD.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_GPS_LON_DD.Location = New System.Drawing.Point(7, 374)
        Me.tLC_GI_GPS_LON_DD.Name = "tLC_GI_GPS_LON_DD"
        Me.tLC_GI_GPS_LON_DD.Size = New System.Drawing.Size(107, 23)
        Me.tLC_GI_GPS_LON_DD.TabIndex = 75
        Me.tLC_GI_GPS_LON_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_Date
        '
        Me.tLC_GI_Date.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_Date.Location = New System.Drawing.Point(538, 225)
        Me.tLC_GI_Date.Name = "tLC_GI_Date"
        Me.tLC_GI_Date.Size = New System.Drawing.Size(197, 23)
        Me.tLC_GI_Date.TabIndex = 74
        Me.tLC_GI_Date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_Firm
        '
        Me.tLC_GI_Firm.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_Firm.Location = New System.Drawing.Point(384, 225)
        Me.tLC_GI_Firm.Name = "tLC_GI_Firm"
        Me.tLC_GI_Firm.Size = New System.Drawing.Size(144, 23)
        Me.tLC_GI_Firm.TabIndex = 73
        Me.tLC_GI_Firm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_IN
        '
        Me.tLC_GI_IN.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_IN.Location = New System.Drawing.Point(155, 225)
        Me.tLC_GI_IN.Name = "tLC_GI_IN"
        Me.tLC_GI_IN.Size = New System.Drawing.Size(220, 23)
        Me.tLC_GI_IN.TabIndex = 72
        Me.tLC_GI_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_IT
        '
        Me.tLC_GI_IT.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_IT.Location = New System.Drawing.Point(5, 225)
        Me.tLC_GI_IT.Name = "tLC_GI_IT"
        Me.tLC_GI_IT.Size = New System.Drawing.Size(144, 23)
        Me.tLC_GI_IT.TabIndex = 71
        Me.tLC_GI_IT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_CName
        '
        Me.tLC_GI_CName.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_CName.Location = New System.Drawing.Point(466, 120)
        Me.tLC_GI_CName.Name = "tLC_GI_CName"
        Me.tLC_GI_CName.Size = New System.Drawing.Size(269, 23)
        Me.tLC_GI_CName.TabIndex = 70
        Me.tLC_GI_CName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_CNr
        '
        Me.tLC_GI_CNr.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_CNr.Location = New System.Drawing.Point(465, 59)
        Me.tLC_GI_CNr.Name = "tLC_GI_CNr"
        Me.tLC_GI_CNr.Size = New System.Drawing.Size(269, 23)
        Me.tLC_GI_CNr.TabIndex = 69
        Me.tLC_GI_CNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_GI_RA
        '
        Me.tLC_GI_RA.BackColor = System.Drawing.Color.MintCream
        Me.tLC_GI_RA.Enabled = False
        Me.tLC_GI_RA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLC_GI_RA.Location = New System.Drawing.Point(260, 118)
        Me.tLC_GI_RA.Name = "tLC_GI_RA"
        Me.tLC_GI_RA.Size = New System.Drawing.Size(185, 26)
        Me.tLC_GI_RA.TabIndex = 68
        Me.tLC_GI_RA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.MintCream
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(519, 146)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(192, 25)
        Me.ComboBox1.TabIndex = 98
        Me.ComboBox1.TabStop = False
        Me.ComboBox1.Visible = False
        '
        'LC_PicLocation
        '
        Me.LC_PicLocation.Location = New System.Drawing.Point(746, 59)
        Me.LC_PicLocation.Name = "LC_PicLocation"
        Me.LC_PicLocation.Size = New System.Drawing.Size(480, 354)
        Me.LC_PicLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LC_PicLocation.TabIndex = 67
        Me.LC_PicLocation.TabStop = False
        '
        'TabPage30
        '
        Me.TabPage30.BackgroundImage = My.Resources.Resources.BMS_LC_IR
        Me.TabPage30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage30.Controls.Add(Me.cmbRTP30)
        Me.TabPage30.Controls.Add(Me.cmbDTP30)
        Me.TabPage30.Controls.Add(Me.cmbETP30)
        Me.TabPage30.Controls.Add(Me.TextBox1)
        Me.TabPage30.Controls.Add(Me.PictureBox4)
        Me.TabPage30.Controls.Add(Me.tLC_IR_3d)
        Me.TabPage30.Controls.Add(Me.tLC_IR_2d)
        Me.TabPage30.Controls.Add(Me.tLC_IR_5d)
        Me.TabPage30.Controls.Add(Me.tLC_IR_4d)
        Me.TabPage30.Controls.Add(Me.tLC_IR_1d)
        Me.TabPage30.Location = New System.Drawing.Point(4, 26)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(1236, 672)
        Me.TabPage30.TabIndex = 1
        Me.TabPage30.Text = "Inspection Ratings"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'cmbRTP30
        '
        Me.cmbRTP30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbRTP30.FormattingEnabled = True
        Me.cmbRTP30.ItemHeight = 17
        Me.cmbRTP30.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbRTP30.Location = New System.Drawing.Point(1133, 472)
        Me.cmbRTP30.Name = "cmbRTP30"
        Me.cmbRTP30.Size = New System.Drawing.Size(36, 72)
        Me.cmbRTP30.TabIndex = 526
        Me.cmbRTP30.Visible = False
        '
        'cmbDTP30
        '
        Me.cmbDTP30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbDTP30.FormattingEnabled = True
        Me.cmbDTP30.ItemHeight = 17
        Me.cmbDTP30.Items.AddRange(New Object() {"X", "U", "0", "1", "2", "3", "4"})
        Me.cmbDTP30.Location = New System.Drawing.Point(1133, 262)
        Me.cmbDTP30.Name = "cmbDTP30"
        Me.cmbDTP30.Size = New System.Drawing.Size(36, 123)
        Me.cmbDTP30.TabIndex = 525
        Me.cmbDTP30.Visible = False
        '
        'cmbETP30
        '
        Me.cmbETP30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbETP30.FormattingEnabled = True
        Me.cmbETP30.ItemHeight = 17
        Me.cmbETP30.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbETP30.Location = New System.Drawing.Point(1133, 394)
        Me.cmbETP30.Name = "cmbETP30"
        Me.cmbETP30.Size = New System.Drawing.Size(36, 72)
        Me.cmbETP30.TabIndex = 524
        Me.cmbETP30.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(890, 465)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(168, 23)
        Me.TextBox1.TabIndex = 359
        Me.TextBox1.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.DER
        Me.PictureBox4.Location = New System.Drawing.Point(273, 101)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(698, 85)
        Me.PictureBox4.TabIndex = 355
        Me.PictureBox4.TabStop = False
        '
        'tLC_IR_3d
        '
        Me.tLC_IR_3d.BackColor = System.Drawing.Color.MintCream
        Me.tLC_IR_3d.Location = New System.Drawing.Point(365, 362)
        Me.tLC_IR_3d.MaxLength = 1
        Me.tLC_IR_3d.Name = "tLC_IR_3d"
        Me.tLC_IR_3d.Size = New System.Drawing.Size(32, 23)
        Me.tLC_IR_3d.TabIndex = 12
        Me.tLC_IR_3d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_IR_2d
        '
        Me.tLC_IR_2d.BackColor = System.Drawing.Color.MintCream
        Me.tLC_IR_2d.Location = New System.Drawing.Point(211, 362)
        Me.tLC_IR_2d.MaxLength = 1
        Me.tLC_IR_2d.Name = "tLC_IR_2d"
        Me.tLC_IR_2d.Size = New System.Drawing.Size(32, 23)
        Me.tLC_IR_2d.TabIndex = 11
        Me.tLC_IR_2d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_IR_5d
        '
        Me.tLC_IR_5d.BackColor = System.Drawing.Color.MintCream
        Me.tLC_IR_5d.Location = New System.Drawing.Point(668, 362)
        Me.tLC_IR_5d.MaxLength = 1
        Me.tLC_IR_5d.Name = "tLC_IR_5d"
        Me.tLC_IR_5d.Size = New System.Drawing.Size(32, 23)
        Me.tLC_IR_5d.TabIndex = 9
        Me.tLC_IR_5d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_IR_4d
        '
        Me.tLC_IR_4d.BackColor = System.Drawing.Color.MintCream
        Me.tLC_IR_4d.Location = New System.Drawing.Point(518, 362)
        Me.tLC_IR_4d.MaxLength = 1
        Me.tLC_IR_4d.Name = "tLC_IR_4d"
        Me.tLC_IR_4d.Size = New System.Drawing.Size(32, 23)
        Me.tLC_IR_4d.TabIndex = 8
        Me.tLC_IR_4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_IR_1d
        '
        Me.tLC_IR_1d.BackColor = System.Drawing.Color.MintCream
        Me.tLC_IR_1d.Location = New System.Drawing.Point(60, 362)
        Me.tLC_IR_1d.MaxLength = 1
        Me.tLC_IR_1d.Name = "tLC_IR_1d"
        Me.tLC_IR_1d.Size = New System.Drawing.Size(32, 23)
        Me.tLC_IR_1d.TabIndex = 7
        Me.tLC_IR_1d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage31
        '
        Me.TabPage31.BackgroundImage = My.Resources.Resources.BMS_BR_C
        Me.TabPage31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage31.Controls.Add(Me.cmbFITP31)
        Me.TabPage31.Controls.Add(Me.tLC_R10)
        Me.TabPage31.Controls.Add(Me.tLC_A10)
        Me.TabPage31.Controls.Add(Me.tLC_P10)
        Me.TabPage31.Controls.Add(Me.tLC_U10)
        Me.TabPage31.Controls.Add(Me.tLC_MF10)
        Me.TabPage31.Controls.Add(Me.tLC_Ph10)
        Me.TabPage31.Controls.Add(Me.tLC_MS10)
        Me.TabPage31.Controls.Add(Me.tLC_UN10)
        Me.TabPage31.Controls.Add(Me.tLC_Q10)
        Me.TabPage31.Controls.Add(Me.tLC_I10)
        Me.TabPage31.Controls.Add(Me.tLC_R09)
        Me.TabPage31.Controls.Add(Me.tLC_A09)
        Me.TabPage31.Controls.Add(Me.tLC_P09)
        Me.TabPage31.Controls.Add(Me.tLC_U09)
        Me.TabPage31.Controls.Add(Me.tLC_MF09)
        Me.TabPage31.Controls.Add(Me.tLC_Ph09)
        Me.TabPage31.Controls.Add(Me.tLC_MS09)
        Me.TabPage31.Controls.Add(Me.tLC_UN09)
        Me.TabPage31.Controls.Add(Me.tLC_Q09)
        Me.TabPage31.Controls.Add(Me.tLC_I09)
        Me.TabPage31.Controls.Add(Me.tLC_R08)
        Me.TabPage31.Controls.Add(Me.tLC_A08)
        Me.TabPage31.Controls.Add(Me.tLC_P08)
        Me.TabPage31.Controls.Add(Me.tLC_U08)
        Me.TabPage31.Controls.Add(Me.tLC_MF08)
        Me.TabPage31.Controls.Add(Me.tLC_Ph08)
        Me.TabPage31.Controls.Add(Me.tLC_MS08)
        Me.TabPage31.Controls.Add(Me.tLC_UN08)
        Me.TabPage31.Controls.Add(Me.tLC_Q08)
        Me.TabPage31.Controls.Add(Me.tLC_I08)
        Me.TabPage31.Controls.Add(Me.tLC_R07)
        Me.TabPage31.Controls.Add(Me.tLC_A07)
        Me.TabPage31.Controls.Add(Me.tLC_P07)
        Me.TabPage31.Controls.Add(Me.tLC_U07)
        Me.TabPage31.Controls.Add(Me.tLC_MF07)
        Me.TabPage31.Controls.Add(Me.tLC_Ph07)
        Me.TabPage31.Controls.Add(Me.tLC_MS07)
        Me.TabPage31.Controls.Add(Me.tLC_UN07)
        Me.TabPage31.Controls.Add(Me.tLC_Q07)
        Me.TabPage31.Controls.Add(Me.tLC_I07)
        Me.TabPage31.Controls.Add(Me.tLC_R06)
        Me.TabPage31.Controls.Add(Me.tLC_A06)
        Me.TabPage31.Controls.Add(Me.tLC_P06)
        Me.TabPage31.Controls.Add(Me.tLC_U06)
        Me.TabPage31.Controls.Add(Me.tLC_MF06)
        Me.TabPage31.Controls.Add(Me.tLC_Ph06)
        Me.TabPage31.Controls.Add(Me.tLC_MS06)
        Me.TabPage31.Controls.Add(Me.tLC_UN06)
        Me.TabPage31.Controls.Add(Me.tLC_Q06)
        Me.TabPage31.Controls.Add(Me.tLC_I06)
        Me.TabPage31.Controls.Add(Me.tLC_R05)
        Me.TabPage31.Controls.Add(Me.tLC_A05)
        Me.TabPage31.Controls.Add(Me.tLC_P05)
        Me.TabPage31.Controls.Add(Me.tLC_U05)
        Me.TabPage31.Controls.Add(Me.tLC_MF05)
        Me.TabPage31.Controls.Add(Me.tLC_Ph05)
        Me.TabPage31.Controls.Add(Me.tLC_MS05)
        Me.TabPage31.Controls.Add(Me.tLC_UN05)
        Me.TabPage31.Controls.Add(Me.tLC_Q05)
        Me.TabPage31.Controls.Add(Me.tLC_I05)
        Me.TabPage31.Controls.Add(Me.tLC_R04)
        Me.TabPage31.Controls.Add(Me.tLC_A04)
        Me.TabPage31.Controls.Add(Me.tLC_P04)
        Me.TabPage31.Controls.Add(Me.tLC_U04)
        Me.TabPage31.Controls.Add(Me.tLC_MF04)
        Me.TabPage31.Controls.Add(Me.tLC_Ph04)
        Me.TabPage31.Controls.Add(Me.tLC_MS04)
        Me.TabPage31.Controls.Add(Me.tLC_UN04)
        Me.TabPage31.Controls.Add(Me.tLC_Q04)
        Me.TabPage31.Controls.Add(Me.tLC_I04)
        Me.TabPage31.Controls.Add(Me.tLC_R03)
        Me.TabPage31.Controls.Add(Me.tLC_A03)
        Me.TabPage31.Controls.Add(Me.tLC_P03)
        Me.TabPage31.Controls.Add(Me.tLC_U03)
        Me.TabPage31.Controls.Add(Me.tLC_MF03)
        Me.TabPage31.Controls.Add(Me.tLC_Ph03)
        Me.TabPage31.Controls.Add(Me.tLC_MS03)
        Me.TabPage31.Controls.Add(Me.tLC_UN03)
        Me.TabPage31.Controls.Add(Me.tLC_Q03)
        Me.TabPage31.Controls.Add(Me.tLC_I03)
        Me.TabPage31.Controls.Add(Me.tLC_R02)
        Me.TabPage31.Controls.Add(Me.tLC_A02)
        Me.TabPage31.Controls.Add(Me.tLC_P02)
        Me.TabPage31.Controls.Add(Me.tLC_U02)
        Me.TabPage31.Controls.Add(Me.tLC_MF02)
        Me.TabPage31.Controls.Add(Me.tLC_Ph02)
        Me.TabPage31.Controls.Add(Me.tLC_MS02)
        Me.TabPage31.Controls.Add(Me.tLC_UN02)
        Me.TabPage31.Controls.Add(Me.tLC_Q02)
        Me.TabPage31.Controls.Add(Me.tLC_I02)
        Me.TabPage31.Controls.Add(Me.tLC_Req)
        Me.TabPage31.Controls.Add(Me.tLC_IA)
        Me.TabPage31.Controls.Add(Me.tLC_FI)
        Me.TabPage31.Controls.Add(Me.tLC_R01)
        Me.TabPage31.Controls.Add(Me.tLC_A01)
        Me.TabPage31.Controls.Add(Me.tLC_P01)
        Me.TabPage31.Controls.Add(Me.tLC_U01)
        Me.TabPage31.Controls.Add(Me.tLC_MF01)
        Me.TabPage31.Controls.Add(Me.tLC_Ph01)
        Me.TabPage31.Controls.Add(Me.tLC_MS01)
        Me.TabPage31.Controls.Add(Me.tLC_UN01)
        Me.TabPage31.Controls.Add(Me.tLC_Q01)
        Me.TabPage31.Controls.Add(Me.tLC_I01)
        Me.TabPage31.Location = New System.Drawing.Point(4, 26)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(1236, 672)
        Me.TabPage31.TabIndex = 2
        Me.TabPage31.Text = "Comments and Photographs"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'cmbFITP31
        '
        Me.cmbFITP31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbFITP31.FormattingEnabled = True
        Me.cmbFITP31.ItemHeight = 17
        Me.cmbFITP31.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbFITP31.Location = New System.Drawing.Point(670, 343)
        Me.cmbFITP31.Name = "cmbFITP31"
        Me.cmbFITP31.Size = New System.Drawing.Size(36, 38)
        Me.cmbFITP31.TabIndex = 360
        Me.cmbFITP31.Visible = False
        '
        'tLC_R10
        '
        Me.tLC_R10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R10.Location = New System.Drawing.Point(725, 314)
        Me.tLC_R10.Name = "tLC_R10"
        Me.tLC_R10.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R10.TabIndex = 200
        Me.tLC_R10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A10
        '
        Me.tLC_A10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A10.Location = New System.Drawing.Point(159, 314)
        Me.tLC_A10.Name = "tLC_A10"
        Me.tLC_A10.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A10.TabIndex = 195
        Me.tLC_A10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P10
        '
        Me.tLC_P10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P10.Location = New System.Drawing.Point(61, 314)
        Me.tLC_P10.Name = "tLC_P10"
        Me.tLC_P10.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P10.TabIndex = 194
        Me.tLC_P10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U10
        '
        Me.tLC_U10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U10.Location = New System.Drawing.Point(629, 314)
        Me.tLC_U10.Name = "tLC_U10"
        Me.tLC_U10.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U10.TabIndex = 198
        Me.tLC_U10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF10
        '
        Me.tLC_MF10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF10.Location = New System.Drawing.Point(1147, 314)
        Me.tLC_MF10.Name = "tLC_MF10"
        Me.tLC_MF10.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF10.TabIndex = 202
        Me.tLC_MF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph10
        '
        Me.tLC_Ph10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph10.Location = New System.Drawing.Point(1089, 314)
        Me.tLC_Ph10.Name = "tLC_Ph10"
        Me.tLC_Ph10.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph10.TabIndex = 201
        Me.tLC_Ph10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS10
        '
        Me.tLC_MS10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS10.Location = New System.Drawing.Point(670, 314)
        Me.tLC_MS10.Name = "tLC_MS10"
        Me.tLC_MS10.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS10.TabIndex = 199
        Me.tLC_MS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN10
        '
        Me.tLC_UN10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN10.Location = New System.Drawing.Point(575, 314)
        Me.tLC_UN10.Name = "tLC_UN10"
        Me.tLC_UN10.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN10.TabIndex = 197
        Me.tLC_UN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q10
        '
        Me.tLC_Q10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q10.Location = New System.Drawing.Point(509, 314)
        Me.tLC_Q10.Name = "tLC_Q10"
        Me.tLC_Q10.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q10.TabIndex = 196
        Me.tLC_Q10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I10
        '
        Me.tLC_I10.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I10.Location = New System.Drawing.Point(8, 314)
        Me.tLC_I10.Name = "tLC_I10"
        Me.tLC_I10.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I10.TabIndex = 193
        Me.tLC_I10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R09
        '
        Me.tLC_R09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R09.Location = New System.Drawing.Point(725, 283)
        Me.tLC_R09.Name = "tLC_R09"
        Me.tLC_R09.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R09.TabIndex = 190
        Me.tLC_R09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A09
        '
        Me.tLC_A09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A09.Location = New System.Drawing.Point(159, 283)
        Me.tLC_A09.Name = "tLC_A09"
        Me.tLC_A09.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A09.TabIndex = 185
        Me.tLC_A09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P09
        '
        Me.tLC_P09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P09.Location = New System.Drawing.Point(61, 283)
        Me.tLC_P09.Name = "tLC_P09"
        Me.tLC_P09.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P09.TabIndex = 184
        Me.tLC_P09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U09
        '
        Me.tLC_U09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U09.Location = New System.Drawing.Point(629, 283)
        Me.tLC_U09.Name = "tLC_U09"
        Me.tLC_U09.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U09.TabIndex = 188
        Me.tLC_U09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF09
        '
        Me.tLC_MF09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF09.Location = New System.Drawing.Point(1147, 283)
        Me.tLC_MF09.Name = "tLC_MF09"
        Me.tLC_MF09.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF09.TabIndex = 192
        Me.tLC_MF09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph09
        '
        Me.tLC_Ph09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph09.Location = New System.Drawing.Point(1089, 283)
        Me.tLC_Ph09.Name = "tLC_Ph09"
        Me.tLC_Ph09.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph09.TabIndex = 191
        Me.tLC_Ph09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS09
        '
        Me.tLC_MS09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS09.Location = New System.Drawing.Point(670, 283)
        Me.tLC_MS09.Name = "tLC_MS09"
        Me.tLC_MS09.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS09.TabIndex = 189
        Me.tLC_MS09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN09
        '
        Me.tLC_UN09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN09.Location = New System.Drawing.Point(575, 283)
        Me.tLC_UN09.Name = "tLC_UN09"
        Me.tLC_UN09.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN09.TabIndex = 187
        Me.tLC_UN09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q09
        '
        Me.tLC_Q09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q09.Location = New System.Drawing.Point(509, 283)
        Me.tLC_Q09.Name = "tLC_Q09"
        Me.tLC_Q09.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q09.TabIndex = 186
        Me.tLC_Q09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I09
        '
        Me.tLC_I09.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I09.Location = New System.Drawing.Point(8, 283)
        Me.tLC_I09.Name = "tLC_I09"
        Me.tLC_I09.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I09.TabIndex = 183
        Me.tLC_I09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R08
        '
        Me.tLC_R08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R08.Location = New System.Drawing.Point(725, 254)
        Me.tLC_R08.Name = "tLC_R08"
        Me.tLC_R08.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R08.TabIndex = 180
        Me.tLC_R08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A08
        '
        Me.tLC_A08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A08.Location = New System.Drawing.Point(159, 254)
        Me.tLC_A08.Name = "tLC_A08"
        Me.tLC_A08.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A08.TabIndex = 175
        Me.tLC_A08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P08
        '
        Me.tLC_P08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P08.Location = New System.Drawing.Point(61, 254)
        Me.tLC_P08.Name = "tLC_P08"
        Me.tLC_P08.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P08.TabIndex = 174
        Me.tLC_P08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U08
        '
        Me.tLC_U08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U08.Location = New System.Drawing.Point(629, 254)
        Me.tLC_U08.Name = "tLC_U08"
        Me.tLC_U08.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U08.TabIndex = 178
        Me.tLC_U08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF08
        '
        Me.tLC_MF08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF08.Location = New System.Drawing.Point(1147, 254)
        Me.tLC_MF08.Name = "tLC_MF08"
        Me.tLC_MF08.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF08.TabIndex = 182
        Me.tLC_MF08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph08
        '
        Me.tLC_Ph08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph08.Location = New System.Drawing.Point(1089, 254)
        Me.tLC_Ph08.Name = "tLC_Ph08"
        Me.tLC_Ph08.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph08.TabIndex = 181
        Me.tLC_Ph08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS08
        '
        Me.tLC_MS08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS08.Location = New System.Drawing.Point(670, 254)
        Me.tLC_MS08.Name = "tLC_MS08"
        Me.tLC_MS08.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS08.TabIndex = 179
        Me.tLC_MS08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN08
        '
        Me.tLC_UN08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN08.Location = New System.Drawing.Point(575, 254)
        Me.tLC_UN08.Name = "tLC_UN08"
        Me.tLC_UN08.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN08.TabIndex = 177
        Me.tLC_UN08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q08
        '
        Me.tLC_Q08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q08.Location = New System.Drawing.Point(509, 254)
        Me.tLC_Q08.Name = "tLC_Q08"
        Me.tLC_Q08.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q08.TabIndex = 176
        Me.tLC_Q08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I08
        '
        Me.tLC_I08.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I08.Location = New System.Drawing.Point(8, 254)
        Me.tLC_I08.Name = "tLC_I08"
        Me.tLC_I08.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I08.TabIndex = 173
        Me.tLC_I08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R07
        '
        Me.tLC_R07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R07.Location = New System.Drawing.Point(725, 224)
        Me.tLC_R07.Name = "tLC_R07"
        Me.tLC_R07.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R07.TabIndex = 170
        Me.tLC_R07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A07
        '
        Me.tLC_A07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A07.Location = New System.Drawing.Point(159, 224)
        Me.tLC_A07.Name = "tLC_A07"
        Me.tLC_A07.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A07.TabIndex = 165
        Me.tLC_A07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P07
        '
        Me.tLC_P07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P07.Location = New System.Drawing.Point(61, 224)
        Me.tLC_P07.Name = "tLC_P07"
        Me.tLC_P07.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P07.TabIndex = 164
        Me.tLC_P07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U07
        '
        Me.tLC_U07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U07.Location = New System.Drawing.Point(629, 224)
        Me.tLC_U07.Name = "tLC_U07"
        Me.tLC_U07.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U07.TabIndex = 168
        Me.tLC_U07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF07
        '
        Me.tLC_MF07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF07.Location = New System.Drawing.Point(1147, 224)
        Me.tLC_MF07.Name = "tLC_MF07"
        Me.tLC_MF07.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF07.TabIndex = 172
        Me.tLC_MF07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph07
        '
        Me.tLC_Ph07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph07.Location = New System.Drawing.Point(1089, 224)
        Me.tLC_Ph07.Name = "tLC_Ph07"
        Me.tLC_Ph07.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph07.TabIndex = 171
        Me.tLC_Ph07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS07
        '
        Me.tLC_MS07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS07.Location = New System.Drawing.Point(670, 224)
        Me.tLC_MS07.Name = "tLC_MS07"
        Me.tLC_MS07.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS07.TabIndex = 169
        Me.tLC_MS07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN07
        '
        Me.tLC_UN07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN07.Location = New System.Drawing.Point(575, 224)
        Me.tLC_UN07.Name = "tLC_UN07"
        Me.tLC_UN07.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN07.TabIndex = 167
        Me.tLC_UN07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q07
        '
        Me.tLC_Q07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q07.Location = New System.Drawing.Point(509, 224)
        Me.tLC_Q07.Name = "tLC_Q07"
        Me.tLC_Q07.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q07.TabIndex = 166
        Me.tLC_Q07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I07
        '
        Me.tLC_I07.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I07.Location = New System.Drawing.Point(8, 224)
        Me.tLC_I07.Name = "tLC_I07"
        Me.tLC_I07.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I07.TabIndex = 163
        Me.tLC_I07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R06
        '
        Me.tLC_R06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R06.Location = New System.Drawing.Point(725, 195)
        Me.tLC_R06.Name = "tLC_R06"
        Me.tLC_R06.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R06.TabIndex = 160
        Me.tLC_R06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A06
        '
        Me.tLC_A06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A06.Location = New System.Drawing.Point(159, 195)
        Me.tLC_A06.Name = "tLC_A06"
        Me.tLC_A06.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A06.TabIndex = 155
        Me.tLC_A06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P06
        '
        Me.tLC_P06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P06.Location = New System.Drawing.Point(61, 195)
        Me.tLC_P06.Name = "tLC_P06"
        Me.tLC_P06.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P06.TabIndex = 154
        Me.tLC_P06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U06
        '
        Me.tLC_U06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U06.Location = New System.Drawing.Point(629, 195)
        Me.tLC_U06.Name = "tLC_U06"
        Me.tLC_U06.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U06.TabIndex = 158
        Me.tLC_U06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF06
        '
        Me.tLC_MF06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF06.Location = New System.Drawing.Point(1147, 195)
        Me.tLC_MF06.Name = "tLC_MF06"
        Me.tLC_MF06.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF06.TabIndex = 162
        Me.tLC_MF06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph06
        '
        Me.tLC_Ph06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph06.Location = New System.Drawing.Point(1089, 195)
        Me.tLC_Ph06.Name = "tLC_Ph06"
        Me.tLC_Ph06.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph06.TabIndex = 161
        Me.tLC_Ph06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS06
        '
        Me.tLC_MS06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS06.Location = New System.Drawing.Point(670, 195)
        Me.tLC_MS06.Name = "tLC_MS06"
        Me.tLC_MS06.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS06.TabIndex = 159
        Me.tLC_MS06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN06
        '
        Me.tLC_UN06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN06.Location = New System.Drawing.Point(575, 195)
        Me.tLC_UN06.Name = "tLC_UN06"
        Me.tLC_UN06.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN06.TabIndex = 157
        Me.tLC_UN06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q06
        '
        Me.tLC_Q06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q06.Location = New System.Drawing.Point(509, 195)
        Me.tLC_Q06.Name = "tLC_Q06"
        Me.tLC_Q06.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q06.TabIndex = 156
        Me.tLC_Q06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I06
        '
        Me.tLC_I06.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I06.Location = New System.Drawing.Point(8, 195)
        Me.tLC_I06.Name = "tLC_I06"
        Me.tLC_I06.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I06.TabIndex = 153
        Me.tLC_I06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R05
        '
        Me.tLC_R05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R05.Location = New System.Drawing.Point(725, 165)
        Me.tLC_R05.Name = "tLC_R05"
        Me.tLC_R05.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R05.TabIndex = 150
        Me.tLC_R05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A05
        '
        Me.tLC_A05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A05.Location = New System.Drawing.Point(159, 165)
        Me.tLC_A05.Name = "tLC_A05"
        Me.tLC_A05.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A05.TabIndex = 145
        Me.tLC_A05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P05
        '
        Me.tLC_P05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P05.Location = New System.Drawing.Point(61, 165)
        Me.tLC_P05.Name = "tLC_P05"
        Me.tLC_P05.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P05.TabIndex = 144
        Me.tLC_P05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U05
        '
        Me.tLC_U05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U05.Location = New System.Drawing.Point(629, 165)
        Me.tLC_U05.Name = "tLC_U05"
        Me.tLC_U05.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U05.TabIndex = 148
        Me.tLC_U05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF05
        '
        Me.tLC_MF05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF05.Location = New System.Drawing.Point(1147, 165)
        Me.tLC_MF05.Name = "tLC_MF05"
        Me.tLC_MF05.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF05.TabIndex = 152
        Me.tLC_MF05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph05
        '
        Me.tLC_Ph05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph05.Location = New System.Drawing.Point(1089, 165)
        Me.tLC_Ph05.Name = "tLC_Ph05"
        Me.tLC_Ph05.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph05.TabIndex = 151
        Me.tLC_Ph05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS05
        '
        Me.tLC_MS05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS05.Location = New System.Drawing.Point(670, 165)
        Me.tLC_MS05.Name = "tLC_MS05"
        Me.tLC_MS05.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS05.TabIndex = 149
        Me.tLC_MS05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN05
        '
        Me.tLC_UN05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN05.Location = New System.Drawing.Point(575, 165)
        Me.tLC_UN05.Name = "tLC_UN05"
        Me.tLC_UN05.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN05.TabIndex = 147
        Me.tLC_UN05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q05
        '
        Me.tLC_Q05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q05.Location = New System.Drawing.Point(509, 165)
        Me.tLC_Q05.Name = "tLC_Q05"
        Me.tLC_Q05.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q05.TabIndex = 146
        Me.tLC_Q05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I05
        '
        Me.tLC_I05.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I05.Location = New System.Drawing.Point(8, 165)
        Me.tLC_I05.Name = "tLC_I05"
        Me.tLC_I05.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I05.TabIndex = 143
        Me.tLC_I05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R04
        '
        Me.tLC_R04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R04.Location = New System.Drawing.Point(725, 136)
        Me.tLC_R04.Name = "tLC_R04"
        Me.tLC_R04.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R04.TabIndex = 140
        Me.tLC_R04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A04
        '
        Me.tLC_A04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A04.Location = New System.Drawing.Point(159, 136)
        Me.tLC_A04.Name = "tLC_A04"
        Me.tLC_A04.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A04.TabIndex = 135
        Me.tLC_A04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P04
        '
        Me.tLC_P04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P04.Location = New System.Drawing.Point(61, 136)
        Me.tLC_P04.Name = "tLC_P04"
        Me.tLC_P04.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P04.TabIndex = 134
        Me.tLC_P04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U04
        '
        Me.tLC_U04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U04.Location = New System.Drawing.Point(629, 136)
        Me.tLC_U04.Name = "tLC_U04"
        Me.tLC_U04.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U04.TabIndex = 138
        Me.tLC_U04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF04
        '
        Me.tLC_MF04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF04.Location = New System.Drawing.Point(1147, 136)
        Me.tLC_MF04.Name = "tLC_MF04"
        Me.tLC_MF04.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF04.TabIndex = 142
        Me.tLC_MF04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph04
        '
        Me.tLC_Ph04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph04.Location = New System.Drawing.Point(1089, 136)
        Me.tLC_Ph04.Name = "tLC_Ph04"
        Me.tLC_Ph04.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph04.TabIndex = 141
        Me.tLC_Ph04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS04
        '
        Me.tLC_MS04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS04.Location = New System.Drawing.Point(670, 136)
        Me.tLC_MS04.Name = "tLC_MS04"
        Me.tLC_MS04.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS04.TabIndex = 139
        Me.tLC_MS04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN04
        '
        Me.tLC_UN04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN04.Location = New System.Drawing.Point(575, 136)
        Me.tLC_UN04.Name = "tLC_UN04"
        Me.tLC_UN04.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN04.TabIndex = 137
        Me.tLC_UN04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q04
        '
        Me.tLC_Q04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q04.Location = New System.Drawing.Point(509, 136)
        Me.tLC_Q04.Name = "tLC_Q04"
        Me.tLC_Q04.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q04.TabIndex = 136
        Me.tLC_Q04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I04
        '
        Me.tLC_I04.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I04.Location = New System.Drawing.Point(8, 136)
        Me.tLC_I04.Name = "tLC_I04"
        Me.tLC_I04.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I04.TabIndex = 133
        Me.tLC_I04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R03
        '
        Me.tLC_R03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R03.Location = New System.Drawing.Point(725, 106)
        Me.tLC_R03.Name = "tLC_R03"
        Me.tLC_R03.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R03.TabIndex = 130
        Me.tLC_R03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A03
        '
        Me.tLC_A03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A03.Location = New System.Drawing.Point(159, 106)
        Me.tLC_A03.Name = "tLC_A03"
        Me.tLC_A03.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A03.TabIndex = 125
        Me.tLC_A03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P03
        '
        Me.tLC_P03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P03.Location = New System.Drawing.Point(61, 106)
        Me.tLC_P03.Name = "tLC_P03"
        Me.tLC_P03.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P03.TabIndex = 124
        Me.tLC_P03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U03
        '
        Me.tLC_U03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U03.Location = New System.Drawing.Point(629, 106)
        Me.tLC_U03.Name = "tLC_U03"
        Me.tLC_U03.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U03.TabIndex = 128
        Me.tLC_U03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF03
        '
        Me.tLC_MF03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF03.Location = New System.Drawing.Point(1147, 106)
        Me.tLC_MF03.Name = "tLC_MF03"
        Me.tLC_MF03.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF03.TabIndex = 132
        Me.tLC_MF03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph03
        '
        Me.tLC_Ph03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph03.Location = New System.Drawing.Point(1089, 106)
        Me.tLC_Ph03.Name = "tLC_Ph03"
        Me.tLC_Ph03.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph03.TabIndex = 131
        Me.tLC_Ph03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS03
        '
        Me.tLC_MS03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS03.Location = New System.Drawing.Point(670, 106)
        Me.tLC_MS03.Name = "tLC_MS03"
        Me.tLC_MS03.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS03.TabIndex = 129
        Me.tLC_MS03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN03
        '
        Me.tLC_UN03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN03.Location = New System.Drawing.Point(575, 106)
        Me.tLC_UN03.Name = "tLC_UN03"
        Me.tLC_UN03.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN03.TabIndex = 127
        Me.tLC_UN03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q03
        '
        Me.tLC_Q03.BackColor = System.Drawing.Color.MintCream
    End Sub

End Class
