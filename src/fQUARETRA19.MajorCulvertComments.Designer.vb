Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'tMC_IR114e
        '
        Me.tMC_IR114e.Location = New System.Drawing.Point(725, 281)
        Me.tMC_IR114e.MaxLength = 1
        Me.tMC_IR114e.Name = "tMC_IR114e"
        Me.tMC_IR114e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR114e.TabIndex = 42
        Me.tMC_IR114e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR104r
        '
        Me.tMC_IR104r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR104r.Location = New System.Drawing.Point(536, 125)
        Me.tMC_IR104r.MaxLength = 1
        Me.tMC_IR104r.Name = "tMC_IR104r"
        Me.tMC_IR104r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR104r.TabIndex = 12
        Me.tMC_IR104r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR104e
        '
        Me.tMC_IR104e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR104e.Location = New System.Drawing.Point(498, 125)
        Me.tMC_IR104e.MaxLength = 1
        Me.tMC_IR104e.Name = "tMC_IR104e"
        Me.tMC_IR104e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR104e.TabIndex = 11
        Me.tMC_IR104e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR104d
        '
        Me.tMC_IR104d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR104d.Location = New System.Drawing.Point(460, 125)
        Me.tMC_IR104d.MaxLength = 1
        Me.tMC_IR104d.Name = "tMC_IR104d"
        Me.tMC_IR104d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR104d.TabIndex = 10
        Me.tMC_IR104d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR101r
        '
        Me.tMC_IR101r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR101r.Location = New System.Drawing.Point(196, 125)
        Me.tMC_IR101r.MaxLength = 1
        Me.tMC_IR101r.Name = "tMC_IR101r"
        Me.tMC_IR101r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR101r.TabIndex = 3
        Me.tMC_IR101r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR101e
        '
        Me.tMC_IR101e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR101e.Location = New System.Drawing.Point(158, 125)
        Me.tMC_IR101e.MaxLength = 1
        Me.tMC_IR101e.Name = "tMC_IR101e"
        Me.tMC_IR101e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR101e.TabIndex = 2
        Me.tMC_IR101e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR101d
        '
        Me.tMC_IR101d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR101d.Location = New System.Drawing.Point(120, 125)
        Me.tMC_IR101d.MaxLength = 1
        Me.tMC_IR101d.Name = "tMC_IR101d"
        Me.tMC_IR101d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR101d.TabIndex = 1
        Me.tMC_IR101d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage34
        '
        Me.TabPage34.BackgroundImage = My.Resources.Resources.BMS_BR_C
        Me.TabPage34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage34.Controls.Add(Me.cmbFITP34)
        Me.TabPage34.Controls.Add(Me.tMC_R10)
        Me.TabPage34.Controls.Add(Me.tMC_A10)
        Me.TabPage34.Controls.Add(Me.tMC_P10)
        Me.TabPage34.Controls.Add(Me.tMC_U10)
        Me.TabPage34.Controls.Add(Me.tMC_MF10)
        Me.TabPage34.Controls.Add(Me.tMC_Ph10)
        Me.TabPage34.Controls.Add(Me.tMC_MS10)
        Me.TabPage34.Controls.Add(Me.tMC_UN10)
        Me.TabPage34.Controls.Add(Me.tMC_Q10)
        Me.TabPage34.Controls.Add(Me.tMC_I10)
        Me.TabPage34.Controls.Add(Me.tMC_R09)
        Me.TabPage34.Controls.Add(Me.tMC_A09)
        Me.TabPage34.Controls.Add(Me.tMC_P09)
        Me.TabPage34.Controls.Add(Me.tMC_U09)
        Me.TabPage34.Controls.Add(Me.tMC_MF09)
        Me.TabPage34.Controls.Add(Me.tMC_Ph09)
        Me.TabPage34.Controls.Add(Me.tMC_MS09)
        Me.TabPage34.Controls.Add(Me.tMC_UN09)
        Me.TabPage34.Controls.Add(Me.tMC_Q09)
        Me.TabPage34.Controls.Add(Me.tMC_I09)
        Me.TabPage34.Controls.Add(Me.tMC_R08)
        Me.TabPage34.Controls.Add(Me.tMC_A08)
        Me.TabPage34.Controls.Add(Me.tMC_P08)
        Me.TabPage34.Controls.Add(Me.tMC_U08)
        Me.TabPage34.Controls.Add(Me.tMC_MF08)
        Me.TabPage34.Controls.Add(Me.tMC_Ph08)
        Me.TabPage34.Controls.Add(Me.tMC_MS08)
        Me.TabPage34.Controls.Add(Me.tMC_UN08)
        Me.TabPage34.Controls.Add(Me.tMC_Q08)
        Me.TabPage34.Controls.Add(Me.tMC_I08)
        Me.TabPage34.Controls.Add(Me.tMC_R07)
        Me.TabPage34.Controls.Add(Me.tMC_A07)
        Me.TabPage34.Controls.Add(Me.tMC_P07)
        Me.TabPage34.Controls.Add(Me.tMC_U07)
        Me.TabPage34.Controls.Add(Me.tMC_MF07)
        Me.TabPage34.Controls.Add(Me.tMC_Ph07)
        Me.TabPage34.Controls.Add(Me.tMC_MS07)
        Me.TabPage34.Controls.Add(Me.tMC_UN07)
        Me.TabPage34.Controls.Add(Me.tMC_Q07)
        Me.TabPage34.Controls.Add(Me.tMC_I07)
        Me.TabPage34.Controls.Add(Me.tMC_R06)
        Me.TabPage34.Controls.Add(Me.tMC_A06)
        Me.TabPage34.Controls.Add(Me.tMC_P06)
        Me.TabPage34.Controls.Add(Me.tMC_U06)
        Me.TabPage34.Controls.Add(Me.tMC_MF06)
        Me.TabPage34.Controls.Add(Me.tMC_Ph06)
        Me.TabPage34.Controls.Add(Me.tMC_MS06)
        Me.TabPage34.Controls.Add(Me.tMC_UN06)
        Me.TabPage34.Controls.Add(Me.tMC_Q06)
        Me.TabPage34.Controls.Add(Me.tMC_I06)
        Me.TabPage34.Controls.Add(Me.tMC_R05)
        Me.TabPage34.Controls.Add(Me.tMC_A05)
        Me.TabPage34.Controls.Add(Me.tMC_P05)
        Me.TabPage34.Controls.Add(Me.tMC_U05)
        Me.TabPage34.Controls.Add(Me.tMC_MF05)
        Me.TabPage34.Controls.Add(Me.tMC_Ph05)
        Me.TabPage34.Controls.Add(Me.tMC_MS05)
        Me.TabPage34.Controls.Add(Me.tMC_UN05)
        Me.TabPage34.Controls.Add(Me.tMC_Q05)
        Me.TabPage34.Controls.Add(Me.tMC_I05)
        Me.TabPage34.Controls.Add(Me.tMC_R04)
        Me.TabPage34.Controls.Add(Me.tMC_A04)
        Me.TabPage34.Controls.Add(Me.tMC_P04)
        Me.TabPage34.Controls.Add(Me.tMC_U04)
        Me.TabPage34.Controls.Add(Me.tMC_MF04)
        Me.TabPage34.Controls.Add(Me.tMC_Ph04)
        Me.TabPage34.Controls.Add(Me.tMC_MS04)
        Me.TabPage34.Controls.Add(Me.tMC_UN04)
        Me.TabPage34.Controls.Add(Me.tMC_Q04)
        Me.TabPage34.Controls.Add(Me.tMC_I04)
        Me.TabPage34.Controls.Add(Me.tMC_R03)
        Me.TabPage34.Controls.Add(Me.tMC_A03)
        Me.TabPage34.Controls.Add(Me.tMC_P03)
        Me.TabPage34.Controls.Add(Me.tMC_U03)
        Me.TabPage34.Controls.Add(Me.tMC_MF03)
        Me.TabPage34.Controls.Add(Me.tMC_Ph03)
        Me.TabPage34.Controls.Add(Me.tMC_MS03)
        Me.TabPage34.Controls.Add(Me.tMC_UN03)
        Me.TabPage34.Controls.Add(Me.tMC_Q03)
        Me.TabPage34.Controls.Add(Me.tMC_I03)
        Me.TabPage34.Controls.Add(Me.tMC_R02)
        Me.TabPage34.Controls.Add(Me.tMC_A02)
        Me.TabPage34.Controls.Add(Me.tMC_P02)
        Me.TabPage34.Controls.Add(Me.tMC_U02)
        Me.TabPage34.Controls.Add(Me.tMC_MF02)
        Me.TabPage34.Controls.Add(Me.tMC_Ph02)
        Me.TabPage34.Controls.Add(Me.tMC_MS02)
        Me.TabPage34.Controls.Add(Me.tMC_UN02)
        Me.TabPage34.Controls.Add(Me.tMC_Q02)
        Me.TabPage34.Controls.Add(Me.tMC_I02)
        Me.TabPage34.Controls.Add(Me.tMC_Req)
        Me.TabPage34.Controls.Add(Me.tMC_IA)
        Me.TabPage34.Controls.Add(Me.tMC_FI)
        Me.TabPage34.Controls.Add(Me.tMC_R01)
        Me.TabPage34.Controls.Add(Me.tMC_A01)
        Me.TabPage34.Controls.Add(Me.tMC_P01)
        Me.TabPage34.Controls.Add(Me.tMC_U01)
        Me.TabPage34.Controls.Add(Me.tMC_MF01)
        Me.TabPage34.Controls.Add(Me.tMC_Ph01)
        Me.TabPage34.Controls.Add(Me.tMC_MS01)
        Me.TabPage34.Controls.Add(Me.tMC_UN01)
        Me.TabPage34.Controls.Add(Me.tMC_Q01)
        Me.TabPage34.Controls.Add(Me.tMC_I01)
        Me.TabPage34.Location = New System.Drawing.Point(4, 26)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(1237, 672)
        Me.TabPage34.TabIndex = 2
        Me.TabPage34.Text = "Comments and Photographs"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'cmbFITP34
        '
        Me.cmbFITP34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbFITP34.FormattingEnabled = True
        Me.cmbFITP34.ItemHeight = 17
        Me.cmbFITP34.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbFITP34.Location = New System.Drawing.Point(600, 317)
        Me.cmbFITP34.Name = "cmbFITP34"
        Me.cmbFITP34.Size = New System.Drawing.Size(36, 38)
        Me.cmbFITP34.TabIndex = 360
        Me.cmbFITP34.Visible = False
        '
        'tMC_R10
        '
        Me.tMC_R10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R10.Location = New System.Drawing.Point(726, 315)
        Me.tMC_R10.Name = "tMC_R10"
        Me.tMC_R10.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R10.TabIndex = 97
        Me.tMC_R10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A10
        '
        Me.tMC_A10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A10.Location = New System.Drawing.Point(160, 315)
        Me.tMC_A10.Name = "tMC_A10"
        Me.tMC_A10.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A10.TabIndex = 92
        Me.tMC_A10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P10
        '
        Me.tMC_P10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P10.Location = New System.Drawing.Point(62, 315)
        Me.tMC_P10.Name = "tMC_P10"
        Me.tMC_P10.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P10.TabIndex = 91
        Me.tMC_P10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U10
        '
        Me.tMC_U10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U10.Location = New System.Drawing.Point(630, 315)
        Me.tMC_U10.Name = "tMC_U10"
        Me.tMC_U10.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U10.TabIndex = 95
        Me.tMC_U10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF10
        '
        Me.tMC_MF10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF10.Location = New System.Drawing.Point(1148, 315)
        Me.tMC_MF10.Name = "tMC_MF10"
        Me.tMC_MF10.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF10.TabIndex = 99
        Me.tMC_MF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph10
        '
        Me.tMC_Ph10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph10.Location = New System.Drawing.Point(1090, 315)
        Me.tMC_Ph10.Name = "tMC_Ph10"
        Me.tMC_Ph10.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph10.TabIndex = 98
        Me.tMC_Ph10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS10
        '
        Me.tMC_MS10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS10.Location = New System.Drawing.Point(671, 315)
        Me.tMC_MS10.Name = "tMC_MS10"
        Me.tMC_MS10.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS10.TabIndex = 96
        Me.tMC_MS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN10
        '
        Me.tMC_UN10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN10.Location = New System.Drawing.Point(576, 315)
        Me.tMC_UN10.Name = "tMC_UN10"
        Me.tMC_UN10.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN10.TabIndex = 94
        Me.tMC_UN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q10
        '
        Me.tMC_Q10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q10.Location = New System.Drawing.Point(510, 315)
        Me.tMC_Q10.Name = "tMC_Q10"
        Me.tMC_Q10.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q10.TabIndex = 93
        Me.tMC_Q10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I10
        '
        Me.tMC_I10.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I10.Location = New System.Drawing.Point(9, 315)
        Me.tMC_I10.Name = "tMC_I10"
        Me.tMC_I10.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I10.TabIndex = 90
        Me.tMC_I10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R09
        '
        Me.tMC_R09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R09.Location = New System.Drawing.Point(726, 284)
        Me.tMC_R09.Name = "tMC_R09"
        Me.tMC_R09.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R09.TabIndex = 87
        Me.tMC_R09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A09
        '
        Me.tMC_A09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A09.Location = New System.Drawing.Point(160, 284)
        Me.tMC_A09.Name = "tMC_A09"
        Me.tMC_A09.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A09.TabIndex = 82
        Me.tMC_A09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P09
        '
        Me.tMC_P09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P09.Location = New System.Drawing.Point(62, 284)
        Me.tMC_P09.Name = "tMC_P09"
        Me.tMC_P09.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P09.TabIndex = 81
        Me.tMC_P09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U09
        '
        Me.tMC_U09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U09.Location = New System.Drawing.Point(630, 284)
        Me.tMC_U09.Name = "tMC_U09"
        Me.tMC_U09.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U09.TabIndex = 85
        Me.tMC_U09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF09
        '
        Me.tMC_MF09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF09.Location = New System.Drawing.Point(1148, 284)
        Me.tMC_MF09.Name = "tMC_MF09"
        Me.tMC_MF09.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF09.TabIndex = 89
        Me.tMC_MF09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph09
        '
        Me.tMC_Ph09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph09.Location = New System.Drawing.Point(1090, 284)
        Me.tMC_Ph09.Name = "tMC_Ph09"
        Me.tMC_Ph09.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph09.TabIndex = 88
        Me.tMC_Ph09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS09
        '
        Me.tMC_MS09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS09.Location = New System.Drawing.Point(671, 284)
        Me.tMC_MS09.Name = "tMC_MS09"
        Me.tMC_MS09.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS09.TabIndex = 86
        Me.tMC_MS09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN09
        '
        Me.tMC_UN09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN09.Location = New System.Drawing.Point(576, 284)
        Me.tMC_UN09.Name = "tMC_UN09"
        Me.tMC_UN09.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN09.TabIndex = 84
        Me.tMC_UN09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q09
        '
        Me.tMC_Q09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q09.Location = New System.Drawing.Point(510, 284)
        Me.tMC_Q09.Name = "tMC_Q09"
        Me.tMC_Q09.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q09.TabIndex = 83
        Me.tMC_Q09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I09
        '
        Me.tMC_I09.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I09.Location = New System.Drawing.Point(9, 284)
        Me.tMC_I09.Name = "tMC_I09"
        Me.tMC_I09.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I09.TabIndex = 80
        Me.tMC_I09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R08
        '
        Me.tMC_R08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R08.Location = New System.Drawing.Point(726, 254)
        Me.tMC_R08.Name = "tMC_R08"
        Me.tMC_R08.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R08.TabIndex = 77
        Me.tMC_R08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A08
        '
        Me.tMC_A08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A08.Location = New System.Drawing.Point(160, 254)
        Me.tMC_A08.Name = "tMC_A08"
        Me.tMC_A08.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A08.TabIndex = 72
        Me.tMC_A08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P08
        '
        Me.tMC_P08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P08.Location = New System.Drawing.Point(62, 254)
        Me.tMC_P08.Name = "tMC_P08"
        Me.tMC_P08.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P08.TabIndex = 71
        Me.tMC_P08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U08
        '
        Me.tMC_U08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U08.Location = New System.Drawing.Point(630, 254)
        Me.tMC_U08.Name = "tMC_U08"
        Me.tMC_U08.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U08.TabIndex = 75
        Me.tMC_U08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF08
        '
        Me.tMC_MF08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF08.Location = New System.Drawing.Point(1148, 254)
        Me.tMC_MF08.Name = "tMC_MF08"
        Me.tMC_MF08.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF08.TabIndex = 79
        Me.tMC_MF08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph08
        '
        Me.tMC_Ph08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph08.Location = New System.Drawing.Point(1090, 254)
        Me.tMC_Ph08.Name = "tMC_Ph08"
        Me.tMC_Ph08.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph08.TabIndex = 78
        Me.tMC_Ph08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS08
        '
        Me.tMC_MS08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS08.Location = New System.Drawing.Point(671, 254)
        Me.tMC_MS08.Name = "tMC_MS08"
        Me.tMC_MS08.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS08.TabIndex = 76
        Me.tMC_MS08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN08
        '
        Me.tMC_UN08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN08.Location = New System.Drawing.Point(576, 254)
        Me.tMC_UN08.Name = "tMC_UN08"
        Me.tMC_UN08.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN08.TabIndex = 74
        Me.tMC_UN08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q08
        '
        Me.tMC_Q08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q08.Location = New System.Drawing.Point(510, 254)
        Me.tMC_Q08.Name = "tMC_Q08"
        Me.tMC_Q08.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q08.TabIndex = 73
        Me.tMC_Q08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I08
        '
        Me.tMC_I08.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I08.Location = New System.Drawing.Point(9, 254)
        Me.tMC_I08.Name = "tMC_I08"
        Me.tMC_I08.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I08.TabIndex = 70
        Me.tMC_I08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R07
        '
        Me.tMC_R07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R07.Location = New System.Drawing.Point(726, 225)
        Me.tMC_R07.Name = "tMC_R07"
        Me.tMC_R07.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R07.TabIndex = 67
        Me.tMC_R07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A07
        '
        Me.tMC_A07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A07.Location = New System.Drawing.Point(160, 225)
        Me.tMC_A07.Name = "tMC_A07"
        Me.tMC_A07.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A07.TabIndex = 62
        Me.tMC_A07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P07
        '
        Me.tMC_P07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P07.Location = New System.Drawing.Point(62, 225)
        Me.tMC_P07.Name = "tMC_P07"
        Me.tMC_P07.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P07.TabIndex = 61
        Me.tMC_P07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U07
        '
        Me.tMC_U07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U07.Location = New System.Drawing.Point(630, 225)
        Me.tMC_U07.Name = "tMC_U07"
        Me.tMC_U07.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U07.TabIndex = 65
        Me.tMC_U07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF07
        '
        Me.tMC_MF07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF07.Location = New System.Drawing.Point(1148, 225)
        Me.tMC_MF07.Name = "tMC_MF07"
        Me.tMC_MF07.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF07.TabIndex = 69
        Me.tMC_MF07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph07
        '
        Me.tMC_Ph07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph07.Location = New System.Drawing.Point(1090, 225)
        Me.tMC_Ph07.Name = "tMC_Ph07"
        Me.tMC_Ph07.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph07.TabIndex = 68
        Me.tMC_Ph07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS07
        '
        Me.tMC_MS07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS07.Location = New System.Drawing.Point(671, 225)
        Me.tMC_MS07.Name = "tMC_MS07"
        Me.tMC_MS07.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS07.TabIndex = 66
        Me.tMC_MS07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN07
        '
        Me.tMC_UN07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN07.Location = New System.Drawing.Point(576, 225)
        Me.tMC_UN07.Name = "tMC_UN07"
        Me.tMC_UN07.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN07.TabIndex = 64
        Me.tMC_UN07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q07
        '
        Me.tMC_Q07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q07.Location = New System.Drawing.Point(510, 225)
        Me.tMC_Q07.Name = "tMC_Q07"
        Me.tMC_Q07.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q07.TabIndex = 63
        Me.tMC_Q07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I07
        '
        Me.tMC_I07.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I07.Location = New System.Drawing.Point(9, 225)
        Me.tMC_I07.Name = "tMC_I07"
        Me.tMC_I07.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I07.TabIndex = 60
        Me.tMC_I07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R06
        '
        Me.tMC_R06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R06.Location = New System.Drawing.Point(726, 195)
        Me.tMC_R06.Name = "tMC_R06"
        Me.tMC_R06.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R06.TabIndex = 57
        Me.tMC_R06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A06
        '
        Me.tMC_A06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A06.Location = New System.Drawing.Point(160, 195)
        Me.tMC_A06.Name = "tMC_A06"
        Me.tMC_A06.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A06.TabIndex = 52
        Me.tMC_A06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P06
        '
        Me.tMC_P06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P06.Location = New System.Drawing.Point(62, 195)
        Me.tMC_P06.Name = "tMC_P06"
        Me.tMC_P06.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P06.TabIndex = 51
        Me.tMC_P06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U06
        '
        Me.tMC_U06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U06.Location = New System.Drawing.Point(630, 195)
        Me.tMC_U06.Name = "tMC_U06"
        Me.tMC_U06.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U06.TabIndex = 55
        Me.tMC_U06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF06
        '
        Me.tMC_MF06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF06.Location = New System.Drawing.Point(1148, 195)
        Me.tMC_MF06.Name = "tMC_MF06"
        Me.tMC_MF06.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF06.TabIndex = 59
        Me.tMC_MF06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph06
        '
        Me.tMC_Ph06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph06.Location = New System.Drawing.Point(1090, 195)
        Me.tMC_Ph06.Name = "tMC_Ph06"
        Me.tMC_Ph06.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph06.TabIndex = 58
        Me.tMC_Ph06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS06
        '
        Me.tMC_MS06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS06.Location = New System.Drawing.Point(671, 195)
        Me.tMC_MS06.Name = "tMC_MS06"
        Me.tMC_MS06.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS06.TabIndex = 56
        Me.tMC_MS06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN06
        '
        Me.tMC_UN06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN06.Location = New System.Drawing.Point(576, 195)
        Me.tMC_UN06.Name = "tMC_UN06"
        Me.tMC_UN06.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN06.TabIndex = 54
        Me.tMC_UN06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q06
        '
        Me.tMC_Q06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q06.Location = New System.Drawing.Point(510, 195)
        Me.tMC_Q06.Name = "tMC_Q06"
        Me.tMC_Q06.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q06.TabIndex = 53
        Me.tMC_Q06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I06
        '
        Me.tMC_I06.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I06.Location = New System.Drawing.Point(9, 195)
        Me.tMC_I06.Name = "tMC_I06"
        Me.tMC_I06.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I06.TabIndex = 50
        Me.tMC_I06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R05
        '
        Me.tMC_R05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R05.Location = New System.Drawing.Point(726, 165)
        Me.tMC_R05.Name = "tMC_R05"
        Me.tMC_R05.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R05.TabIndex = 47
        Me.tMC_R05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A05
        '
        Me.tMC_A05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A05.Location = New System.Drawing.Point(160, 165)
        Me.tMC_A05.Name = "tMC_A05"
        Me.tMC_A05.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A05.TabIndex = 42
        Me.tMC_A05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P05
        '
        Me.tMC_P05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P05.Location = New System.Drawing.Point(62, 165)
        Me.tMC_P05.Name = "tMC_P05"
        Me.tMC_P05.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P05.TabIndex = 41
        Me.tMC_P05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U05
        '
        Me.tMC_U05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U05.Location = New System.Drawing.Point(630, 165)
        Me.tMC_U05.Name = "tMC_U05"
        Me.tMC_U05.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U05.TabIndex = 45
        Me.tMC_U05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF05
        '
        Me.tMC_MF05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF05.Location = New System.Drawing.Point(1148, 165)
        Me.tMC_MF05.Name = "tMC_MF05"
        Me.tMC_MF05.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF05.TabIndex = 49
        Me.tMC_MF05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph05
        '
        Me.tMC_Ph05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph05.Location = New System.Drawing.Point(1090, 165)
        Me.tMC_Ph05.Name = "tMC_Ph05"
        Me.tMC_Ph05.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph05.TabIndex = 48
        Me.tMC_Ph05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS05
        '
        Me.tMC_MS05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS05.Location = New System.Drawing.Point(671, 165)
        Me.tMC_MS05.Name = "tMC_MS05"
        Me.tMC_MS05.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS05.TabIndex = 46
        Me.tMC_MS05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN05
        '
        Me.tMC_UN05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN05.Location = New System.Drawing.Point(576, 165)
        Me.tMC_UN05.Name = "tMC_UN05"
        Me.tMC_UN05.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN05.TabIndex = 44
        Me.tMC_UN05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q05
        '
        Me.tMC_Q05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q05.Location = New System.Drawing.Point(510, 165)
        Me.tMC_Q05.Name = "tMC_Q05"
        Me.tMC_Q05.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q05.TabIndex = 43
        Me.tMC_Q05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I05
        '
        Me.tMC_I05.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I05.Location = New System.Drawing.Point(9, 165)
        Me.tMC_I05.Name = "tMC_I05"
        Me.tMC_I05.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I05.TabIndex = 40
        Me.tMC_I05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R04
        '
        Me.tMC_R04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R04.Location = New System.Drawing.Point(726, 135)
        Me.tMC_R04.Name = "tMC_R04"
        Me.tMC_R04.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R04.TabIndex = 37
        Me.tMC_R04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A04
        '
        Me.tMC_A04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A04.Location = New System.Drawing.Point(160, 135)
        Me.tMC_A04.Name = "tMC_A04"
        Me.tMC_A04.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A04.TabIndex = 32
        Me.tMC_A04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P04
        '
        Me.tMC_P04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P04.Location = New System.Drawing.Point(62, 135)
        Me.tMC_P04.Name = "tMC_P04"
        Me.tMC_P04.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P04.TabIndex = 31
        Me.tMC_P04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U04
        '
        Me.tMC_U04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U04.Location = New System.Drawing.Point(630, 135)
        Me.tMC_U04.Name = "tMC_U04"
        Me.tMC_U04.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U04.TabIndex = 35
        Me.tMC_U04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF04
        '
        Me.tMC_MF04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF04.Location = New System.Drawing.Point(1148, 135)
        Me.tMC_MF04.Name = "tMC_MF04"
        Me.tMC_MF04.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF04.TabIndex = 39
        Me.tMC_MF04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph04
        '
        Me.tMC_Ph04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph04.Location = New System.Drawing.Point(1090, 135)
        Me.tMC_Ph04.Name = "tMC_Ph04"
        Me.tMC_Ph04.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph04.TabIndex = 38
        Me.tMC_Ph04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS04
        '
        Me.tMC_MS04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS04.Location = New System.Drawing.Point(671, 135)
        Me.tMC_MS04.Name = "tMC_MS04"
        Me.tMC_MS04.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS04.TabIndex = 36
        Me.tMC_MS04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN04
        '
        Me.tMC_UN04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN04.Location = New System.Drawing.Point(576, 135)
        Me.tMC_UN04.Name = "tMC_UN04"
        Me.tMC_UN04.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN04.TabIndex = 34
        Me.tMC_UN04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q04
        '
        Me.tMC_Q04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q04.Location = New System.Drawing.Point(510, 135)
        Me.tMC_Q04.Name = "tMC_Q04"
        Me.tMC_Q04.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q04.TabIndex = 33
        Me.tMC_Q04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I04
        '
        Me.tMC_I04.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I04.Location = New System.Drawing.Point(9, 135)
        Me.tMC_I04.Name = "tMC_I04"
        Me.tMC_I04.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I04.TabIndex = 30
        Me.tMC_I04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R03
        '
        Me.tMC_R03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R03.Location = New System.Drawing.Point(726, 105)
        Me.tMC_R03.Name = "tMC_R03"
        Me.tMC_R03.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R03.TabIndex = 27
        Me.tMC_R03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A03
        '
        Me.tMC_A03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A03.Location = New System.Drawing.Point(160, 105)
        Me.tMC_A03.Name = "tMC_A03"
        Me.tMC_A03.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A03.TabIndex = 22
        Me.tMC_A03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P03
        '
        Me.tMC_P03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P03.Location = New System.Drawing.Point(62, 105)
        Me.tMC_P03.Name = "tMC_P03"
        Me.tMC_P03.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P03.TabIndex = 21
        Me.tMC_P03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U03
        '
        Me.tMC_U03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U03.Location = New System.Drawing.Point(630, 105)
        Me.tMC_U03.Name = "tMC_U03"
        Me.tMC_U03.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U03.TabIndex = 25
        Me.tMC_U03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF03
        '
        Me.tMC_MF03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF03.Location = New System.Drawing.Point(1148, 105)
        Me.tMC_MF03.Name = "tMC_MF03"
        Me.tMC_MF03.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF03.TabIndex = 29
        Me.tMC_MF03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph03
        '
        Me.tMC_Ph03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph03.Location = New System.Drawing.Point(1090, 105)
        Me.tMC_Ph03.Name = "tMC_Ph03"
        Me.tMC_Ph03.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph03.TabIndex = 28
        Me.tMC_Ph03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS03
        '
        Me.tMC_MS03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS03.Location = New System.Drawing.Point(671, 105)
        Me.tMC_MS03.Name = "tMC_MS03"
        Me.tMC_MS03.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS03.TabIndex = 26
        Me.tMC_MS03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN03
        '
        Me.tMC_UN03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN03.Location = New System.Drawing.Point(576, 105)
        Me.tMC_UN03.Name = "tMC_UN03"
        Me.tMC_UN03.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN03.TabIndex = 24
        Me.tMC_UN03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q03
        '
        Me.tMC_Q03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q03.Location = New System.Drawing.Point(510, 105)
        Me.tMC_Q03.Name = "tMC_Q03"
        Me.tMC_Q03.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q03.TabIndex = 23
        Me.tMC_Q03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I03
        '
        Me.tMC_I03.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I03.Location = New System.Drawing.Point(9, 105)
        Me.tMC_I03.Name = "tMC_I03"
        Me.tMC_I03.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I03.TabIndex = 20
        Me.tMC_I03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R02
        '
        Me.tMC_R02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R02.Location = New System.Drawing.Point(726, 79)
        Me.tMC_R02.Name = "tMC_R02"
        Me.tMC_R02.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R02.TabIndex = 17
        Me.tMC_R02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A02
        '
        Me.tMC_A02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A02.Location = New System.Drawing.Point(160, 79)
        Me.tMC_A02.Name = "tMC_A02"
        Me.tMC_A02.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A02.TabIndex = 12
        Me.tMC_A02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P02
        '
        Me.tMC_P02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P02.Location = New System.Drawing.Point(62, 79)
        Me.tMC_P02.Name = "tMC_P02"
        Me.tMC_P02.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P02.TabIndex = 11
        Me.tMC_P02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U02
        '
        Me.tMC_U02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U02.Location = New System.Drawing.Point(630, 79)
        Me.tMC_U02.Name = "tMC_U02"
        Me.tMC_U02.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U02.TabIndex = 15
        Me.tMC_U02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF02
        '
        Me.tMC_MF02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF02.Location = New System.Drawing.Point(1148, 79)
        Me.tMC_MF02.Name = "tMC_MF02"
        Me.tMC_MF02.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF02.TabIndex = 19
        Me.tMC_MF02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph02
        '
        Me.tMC_Ph02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph02.Location = New System.Drawing.Point(1090, 79)
        Me.tMC_Ph02.Name = "tMC_Ph02"
        Me.tMC_Ph02.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph02.TabIndex = 18
        Me.tMC_Ph02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS02
        '
        Me.tMC_MS02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS02.Location = New System.Drawing.Point(671, 79)
        Me.tMC_MS02.Name = "tMC_MS02"
        Me.tMC_MS02.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS02.TabIndex = 16
        Me.tMC_MS02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN02
        '
        Me.tMC_UN02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN02.Location = New System.Drawing.Point(576, 79)
        Me.tMC_UN02.Name = "tMC_UN02"
        Me.tMC_UN02.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN02.TabIndex = 14
        Me.tMC_UN02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q02
        '
        Me.tMC_Q02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q02.Location = New System.Drawing.Point(510, 79)
        Me.tMC_Q02.Name = "tMC_Q02"
        Me.tMC_Q02.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q02.TabIndex = 13
        Me.tMC_Q02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I02
        '
        Me.tMC_I02.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I02.Location = New System.Drawing.Point(9, 79)
        Me.tMC_I02.Name = "tMC_I02"
        Me.tMC_I02.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I02.TabIndex = 10
        Me.tMC_I02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Req
        '
        Me.tMC_Req.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Req.Location = New System.Drawing.Point(292, 509)
        Me.tMC_Req.Multiline = True
        Me.tMC_Req.Name = "tMC_Req"
        Me.tMC_Req.Size = New System.Drawing.Size(934, 36)
        Me.tMC_Req.TabIndex = 102
        Me.tMC_Req.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IA
        '
        Me.tMC_IA.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IA.Location = New System.Drawing.Point(9, 361)
        Me.tMC_IA.Multiline = True
        Me.tMC_IA.Name = "tMC_IA"
        Me.tMC_IA.Size = New System.Drawing.Size(1217, 123)
        Me.tMC_IA.TabIndex = 100
        Me.tMC_IA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_FI
        '
        Me.tMC_FI.BackColor = System.Drawing.Color.MintCream
        Me.tMC_FI.Location = New System.Drawing.Point(124, 522)
        Me.tMC_FI.MaxLength = 1
        Me.tMC_FI.Name = "tMC_FI"
        Me.tMC_FI.Size = New System.Drawing.Size(43, 23)
        Me.tMC_FI.TabIndex = 101
        Me.tMC_FI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_R01
        '
        Me.tMC_R01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_R01.Location = New System.Drawing.Point(726, 51)
        Me.tMC_R01.Name = "tMC_R01"
        Me.tMC_R01.Size = New System.Drawing.Size(349, 23)
        Me.tMC_R01.TabIndex = 7
        Me.tMC_R01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_A01
        '
        Me.tMC_A01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_A01.Location = New System.Drawing.Point(160, 51)
        Me.tMC_A01.Name = "tMC_A01"
        Me.tMC_A01.Size = New System.Drawing.Size(325, 23)
        Me.tMC_A01.TabIndex = 2
        Me.tMC_A01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_P01
        '
        Me.tMC_P01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_P01.Location = New System.Drawing.Point(62, 51)
        Me.tMC_P01.Name = "tMC_P01"
        Me.tMC_P01.Size = New System.Drawing.Size(86, 23)
        Me.tMC_P01.TabIndex = 1
        Me.tMC_P01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_U01
        '
        Me.tMC_U01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_U01.Location = New System.Drawing.Point(630, 51)
        Me.tMC_U01.Name = "tMC_U01"
        Me.tMC_U01.Size = New System.Drawing.Size(30, 23)
        Me.tMC_U01.TabIndex = 5
        Me.tMC_U01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MF01
        '
        Me.tMC_MF01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MF01.Location = New System.Drawing.Point(1148, 51)
        Me.tMC_MF01.Name = "tMC_MF01"
        Me.tMC_MF01.Size = New System.Drawing.Size(79, 23)
        Me.tMC_MF01.TabIndex = 9
        Me.tMC_MF01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Ph01
        '
        Me.tMC_Ph01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Ph01.Location = New System.Drawing.Point(1090, 51)
        Me.tMC_Ph01.Name = "tMC_Ph01"
        Me.tMC_Ph01.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Ph01.TabIndex = 8
        Me.tMC_Ph01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_MS01
        '
        Me.tMC_MS01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_MS01.Location = New System.Drawing.Point(671, 51)
        Me.tMC_MS01.Name = "tMC_MS01"
        Me.tMC_MS01.Size = New System.Drawing.Size(43, 23)
        Me.tMC_MS01.TabIndex = 6
        Me.tMC_MS01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_UN01
        '
        Me.tMC_UN01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_UN01.Location = New System.Drawing.Point(576, 51)
        Me.tMC_UN01.Name = "tMC_UN01"
        Me.tMC_UN01.Size = New System.Drawing.Size(43, 23)
        Me.tMC_UN01.TabIndex = 4
        Me.tMC_UN01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Q01
        '
        Me.tMC_Q01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Q01.Location = New System.Drawing.Point(510, 51)
        Me.tMC_Q01.Name = "tMC_Q01"
        Me.tMC_Q01.Size = New System.Drawing.Size(43, 23)
        Me.tMC_Q01.TabIndex = 3
        Me.tMC_Q01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_I01
        '
        Me.tMC_I01.BackColor = System.Drawing.Color.MintCream
        Me.tMC_I01.Location = New System.Drawing.Point(9, 51)
        Me.tMC_I01.Name = "tMC_I01"
        Me.tMC_I01.Size = New System.Drawing.Size(43, 23)
        Me.tMC_I01.TabIndex = 0
        Me.tMC_I01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TabControl8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1258, 710)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "LESSER CULVERT"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage29)
        Me.TabControl8.Controls.Add(Me.TabPage30)
        Me.TabControl8.Controls.Add(Me.TabPage31)
        Me.TabControl8.Location = New System.Drawing.Point(6, 6)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(1244, 702)
        Me.TabControl8.TabIndex = 0
        '
        'TabPage29
        '
        Me.TabPage29.BackgroundImage = My.Resources.Resources.BMS_MC_H
        Me.TabPage29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage29.Controls.Add(Me.Label6)
        Me.TabPage29.Controls.Add(Me.tLC_Village)
        Me.TabPage29.Controls.Add(Me.butClearLCPic)
        Me.TabPage29.Controls.Add(Me.cmbFirmTP29)
        Me.TabPage29.Controls.Add(Me.cmbINTP29)
        Me.TabPage29.Controls.Add(Me.cmbBTTP29)
        Me.TabPage29.Controls.Add(Me.cmbSOTP29)
        Me.TabPage29.Controls.Add(Me.cmbNSTP29)
        Me.TabPage29.Controls.Add(Me.cmbITTP29)
        Me.TabPage29.Controls.Add(Me.butPaint3)
        Me.TabPage29.Controls.Add(Me.butLC_GetFromGPS)
        Me.TabPage29.Controls.Add(Me.butLC_GetSketch_Clip)
        Me.TabPage29.Controls.Add(Me.butLC_GetSketch_File)
        Me.TabPage29.Controls.Add(Me.butClear_LC)
        Me.TabPage29.Controls.Add(Me.butSave_LC)
        Me.TabPage29.Controls.Add(Me.butRecall_LC)
        Me.TabPage29.Controls.Add(Me.Label3)
        Me.TabPage29.Controls.Add(Me.tLC_GI_CT)
        Me.TabPage29.Controls.Add(Me.tLC_GI_YC)
        Me.TabPage29.Controls.Add(Me.tLC_GI_OW)
        Me.TabPage29.Controls.Add(Me.tLC_GI_OL)
        Me.TabPage29.Controls.Add(Me.tLC_GI_CO)
        Me.TabPage29.Controls.Add(Me.tLC_GI_NC)
        Me.TabPage29.Controls.Add(Me.tLC_GI_Depot)
        Me.TabPage29.Controls.Add(Me.tLC_GI_FName)
        Me.TabPage29.Controls.Add(Me.tLC_GI_FC)
        Me.TabPage29.Controls.Add(Me.tLC_GI_RName)
        Me.TabPage29.Controls.Add(Me.tLC_GI_RKm)
        Me.TabPage29.Controls.Add(Me.tLC_GI_RNr)
        Me.TabPage29.Controls.Add(Me.tLC_GI_GPS_LAT_SS)
        Me.TabPage29.Controls.Add(Me.tLC_GI_GPS_LAT_MM)
        Me.TabPage29.Controls.Add(Me.tLC_GI_GPS_LAT_DD)
        Me.TabPage29.Controls.Add(Me.tLC_GI_GPS_LON_SS)
        Me.TabPage29.Controls.Add(Me.tLC_GI_GPS_LON_MM)
        Me.TabPage29.Controls.Add(Me.tLC_GI_GPS_LON_DD)
        Me.TabPage29.Controls.Add(Me.tLC_GI_Date)
        Me.TabPage29.Controls.Add(Me.tLC_GI_Firm)
        Me.TabPage29.Controls.Add(Me.tLC_GI_IN)
        Me.TabPage29.Controls.Add(Me.tLC_GI_IT)
        Me.TabPage29.Controls.Add(Me.tLC_GI_CName)
        Me.TabPage29.Controls.Add(Me.tLC_GI_CNr)
        Me.TabPage29.Controls.Add(Me.tLC_GI_RA)
        Me.TabPage29.Controls.Add(Me.ComboBox1)
        Me.TabPage29.Controls.Add(Me.LC_PicLocation)
        Me.TabPage29.Location = New System.Drawing.Point(4, 26)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(1236, 672)
        Me.TabPage29.TabIndex = 0
        Me.TabPage29.Text = "General Information"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'butClearLCPic
        '
        Me.butClearLCPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClearLCPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClearLCPic.Location = New System.Drawing.Point(1150, 11)
        Me.butClearLCPic.Name = "butClearLCPic"
        Me.butClearLCPic.Size = New System.Drawing.Size(76, 35)
        Me.butClearLCPic.TabIndex = 373
        Me.butClearLCPic.TabStop = False
        Me.butClearLCPic.Text = "CLEAR"
        Me.butClearLCPic.UseVisualStyleBackColor = False
        '
        'cmbFirmTP29
        '
        Me.cmbFirmTP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbFirmTP29.FormattingEnabled = True
        Me.cmbFirmTP29.ItemHeight = 17
        Me.cmbFirmTP29.Items.AddRange(New Object() {"Northfield Engineers", "Riverbend Engineers"})
        Me.cmbFirmTP29.Location = New System.Drawing.Point(1015, 218)
        Me.cmbFirmTP29.Name = "cmbFirmTP29"
        Me.cmbFirmTP29.Size = New System.Drawing.Size(162, 38)
        Me.cmbFirmTP29.TabIndex = 371
        Me.cmbFirmTP29.Visible = False
        '
        'cmbINTP29
        '
        Me.cmbINTP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbINTP29.FormattingEnabled = True
        Me.cmbINTP29.ItemHeight = 17
        Me.cmbINTP29.Items.AddRange(New Object() {"Inspector 1", "Inspector 2"})
        Me.cmbINTP29.Location = New System.Drawing.Point(1014, 167)
        Me.cmbINTP29.Name = "cmbINTP29"
        Me.cmbINTP29.Size = New System.Drawing.Size(163, 38)
        Me.cmbINTP29.TabIndex = 370
        Me.cmbINTP29.Visible = False
        '
        'cmbBTTP29
        '
        Me.cmbBTTP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbBTTP29.FormattingEnabled = True
        Me.cmbBTTP29.ItemHeight = 17
        Me.cmbBTTP29.Items.AddRange(New Object() {"Circular", "Pipe Arch", "Portal", "Rectangular", "Box", "Other"})
        Me.cmbBTTP29.Location = New System.Drawing.Point(753, 262)
        Me.cmbBTTP29.Name = "cmbBTTP29"
        Me.cmbBTTP29.Size = New System.Drawing.Size(116, 106)
        Me.cmbBTTP29.TabIndex = 369
        Me.cmbBTTP29.Visible = False
        '
        'cmbSOTP29
        '
        Me.cmbSOTP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbSOTP29.FormattingEnabled = True
        Me.cmbSOTP29.ItemHeight = 17
        Me.cmbSOTP29.Items.AddRange(New Object() {"N to S", "S to N", "W to E", "E to W", "NW to SE", "SE to NW", "NE to SW", "SW to NE"})
        Me.cmbSOTP29.Location = New System.Drawing.Point(911, 167)
        Me.cmbSOTP29.Name = "cmbSOTP29"
        Me.cmbSOTP29.Size = New System.Drawing.Size(97, 140)
        Me.cmbSOTP29.TabIndex = 368
        Me.cmbSOTP29.Visible = False
        '
        'cmbNSTP29
        '
        Me.cmbNSTP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbNSTP29.FormattingEnabled = True
        Me.cmbNSTP29.ItemHeight = 17
        Me.cmbNSTP29.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", ">20"})
        Me.cmbNSTP29.Location = New System.Drawing.Point(856, 167)
        Me.cmbNSTP29.Name = "cmbNSTP29"
        Me.cmbNSTP29.Size = New System.Drawing.Size(49, 89)
        Me.cmbNSTP29.TabIndex = 367
        Me.cmbNSTP29.Visible = False
        '
        'cmbITTP29
        '
        Me.cmbITTP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbITTP29.FormattingEnabled = True
        Me.cmbITTP29.ItemHeight = 17
        Me.cmbITTP29.Items.AddRange(New Object() {"Principal", "Partial", "Completion", "Waterway", "Other"})
        Me.cmbITTP29.Location = New System.Drawing.Point(753, 167)
        Me.cmbITTP29.Name = "cmbITTP29"
        Me.cmbITTP29.Size = New System.Drawing.Size(97, 89)
        Me.cmbITTP29.TabIndex = 366
        Me.cmbITTP29.Visible = False
        '
        'butPaint3
        '
        Me.butPaint3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butPaint3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butPaint3.Location = New System.Drawing.Point(1074, 11)
        Me.butPaint3.Name = "butPaint3"
        Me.butPaint3.Size = New System.Drawing.Size(70, 37)
        Me.butPaint3.TabIndex = 101
        Me.butPaint3.TabStop = False
        Me.butPaint3.Text = "Paint"
        Me.butPaint3.UseVisualStyleBackColor = False
        '
        'butLC_GetFromGPS
        '
        Me.butLC_GetFromGPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butLC_GetFromGPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLC_GetFromGPS.Location = New System.Drawing.Point(466, 259)
        Me.butLC_GetFromGPS.Name = "butLC_GetFromGPS"
        Me.butLC_GetFromGPS.Size = New System.Drawing.Size(155, 30)
        Me.butLC_GetFromGPS.TabIndex = 100
        Me.butLC_GetFromGPS.TabStop = False
        Me.butLC_GetFromGPS.Text = "Get From GPS"
        Me.butLC_GetFromGPS.UseVisualStyleBackColor = False
        '
        'butLC_GetSketch_Clip
        '
        Me.butLC_GetSketch_Clip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butLC_GetSketch_Clip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLC_GetSketch_Clip.Location = New System.Drawing.Point(737, 7)
        Me.butLC_GetSketch_Clip.Name = "butLC_GetSketch_Clip"
        Me.butLC_GetSketch_Clip.Size = New System.Drawing.Size(95, 41)
        Me.butLC_GetSketch_Clip.TabIndex = 96
        Me.butLC_GetSketch_Clip.Text = "Get Sketch (Clipboard)"
        Me.butLC_GetSketch_Clip.UseVisualStyleBackColor = False
        '
        'butLC_GetSketch_File
        '
        Me.butLC_GetSketch_File.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butLC_GetSketch_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLC_GetSketch_File.Location = New System.Drawing.Point(838, 7)
        Me.butLC_GetSketch_File.Name = "butLC_GetSketch_File"
        Me.butLC_GetSketch_File.Size = New System.Drawing.Size(77, 41)
        Me.butLC_GetSketch_File.TabIndex = 97
        Me.butLC_GetSketch_File.Text = "Get Sketch (File)"
        Me.butLC_GetSketch_File.UseVisualStyleBackColor = False
        '
        'butClear_LC
        '
        Me.butClear_LC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClear_LC.Location = New System.Drawing.Point(137, 92)
        Me.butClear_LC.Name = "butClear_LC"
        Me.butClear_LC.Size = New System.Drawing.Size(102, 41)
        Me.butClear_LC.TabIndex = 95
        Me.butClear_LC.Text = "CLEAR"
        Me.butClear_LC.UseVisualStyleBackColor = False
        '
        'butSave_LC
        '
        Me.butSave_LC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butSave_LC.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
