Partial Class fBlock
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(1420, 79)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 30)
        Me.Button8.TabIndex = 281
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(1454, 337)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(30, 30)
        Me.Button7.TabIndex = 280
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(1420, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 30)
        Me.Button6.TabIndex = 279
        Me.Button6.Text = "?"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1481, 322)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(30, 30)
        Me.Button12.TabIndex = 278
        Me.Button12.Text = "?"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label5345
        '
        Me.Label5345.AutoSize = True
        Me.Label5345.BackColor = System.Drawing.Color.Transparent
        Me.Label5345.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label5345.Location = New System.Drawing.Point(1151, 368)
        Me.Label5345.Name = "Label5345"
        Me.Label5345.Size = New System.Drawing.Size(151, 19)
        Me.Label5345.TabIndex = 41
        Me.Label5345.Text = "REGION DISTRICT"
        '
        'ctrafcls
        '
        Me.ctrafcls.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.ctrafcls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrafcls.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ctrafcls.FormattingEnabled = True
        Me.ctrafcls.Items.AddRange(New Object() {"T1 - <500", "T2 - 500 to 1500", "T3 - 1500 to 4500", "T4 - 4500 to 13500", "T5 - >13500"})
        Me.ctrafcls.Location = New System.Drawing.Point(1286, 113)
        Me.ctrafcls.Name = "ctrafcls"
        Me.ctrafcls.Size = New System.Drawing.Size(155, 24)
        Me.ctrafcls.TabIndex = 104
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(1146, 116)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(137, 19)
        Me.Label59.TabIndex = 103
        Me.Label59.Text = "TRAFFIC CLASS"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(1182, 343)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 19)
        Me.Label58.TabIndex = 102
        Me.Label58.Text = "ROAD CLASS"
        '
        'croadcls
        '
        Me.croadcls.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.croadcls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.croadcls.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.croadcls.FormattingEnabled = True
        Me.croadcls.Items.AddRange(New Object() {"L1", "L2 ", "L3 ", "L4 "})
        Me.croadcls.Location = New System.Drawing.Point(1299, 340)
        Me.croadcls.Name = "croadcls"
        Me.croadcls.Size = New System.Drawing.Size(149, 24)
        Me.croadcls.TabIndex = 101
        '
        'tregion
        '
        Me.tregion.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tregion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tregion.Location = New System.Drawing.Point(1303, 366)
        Me.tregion.Name = "tregion"
        Me.tregion.Size = New System.Drawing.Size(100, 23)
        Me.tregion.TabIndex = 100
        '
        'Pavement
        '
        Me.Pavement.Controls.Add(Me.f22none)
        Me.Pavement.Controls.Add(Me.cpavesurfage)
        Me.Pavement.Controls.Add(Me.Label54)
        Me.Pavement.Controls.Add(Me.ListBox4)
        Me.Pavement.Controls.Add(Me.cpavestructage)
        Me.Pavement.Controls.Add(Me.Label52)
        Me.Pavement.Controls.Add(Me.cpavestruct)
        Me.Pavement.Controls.Add(Me.Label17)
        Me.Pavement.Controls.Add(Me.tsegment)
        Me.Pavement.Controls.Add(Me.Label42)
        Me.Pavement.Controls.Add(Me.Label6)
        Me.Pavement.Controls.Add(Me.tsegstartkm)
        Me.Pavement.Controls.Add(Me.tsegendkm)
        Me.Pavement.Controls.Add(Me.Label3)
        Me.Pavement.Controls.Add(Me.tsection)
        Me.Pavement.Controls.Add(Me.f22vgood)
        Me.Pavement.Controls.Add(Me.f22fair)
        Me.Pavement.Controls.Add(Me.f22vpoor)
        Me.Pavement.Controls.Add(Me.Label79)
        Me.Pavement.Controls.Add(Me.Label80)
        Me.Pavement.Controls.Add(Me.Label104)
        Me.Pavement.Controls.Add(Me.Button15)
        Me.Pavement.Controls.Add(Me.chf21eroded)
        Me.Pavement.Controls.Add(Me.Label85)
        Me.Pavement.Controls.Add(Me.Label103)
        Me.Pavement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pavement.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pavement.Location = New System.Drawing.Point(1159, 506)
        Me.Pavement.Name = "Pavement"
        Me.Pavement.Size = New System.Drawing.Size(547, 132)
        Me.Pavement.TabIndex = 99
        Me.Pavement.TabStop = False
        '
        'cpavesurfage
        '
        Me.cpavesurfage.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cpavesurfage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cpavesurfage.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cpavesurfage.FormattingEnabled = True
        Me.cpavesurfage.Items.AddRange(New Object() {"N - NEW ( <5 years)", "I - INTERMEDIATE (5 to 10 years)", "O - OLD ( 10 to 15 years)", "V - VERY OLD ( >15 years)"})
        Me.cpavesurfage.Location = New System.Drawing.Point(266, 90)
        Me.cpavesurfage.Name = "cpavesurfage"
        Me.cpavesurfage.Size = New System.Drawing.Size(258, 24)
        Me.cpavesurfage.TabIndex = 104
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(16, 95)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(233, 19)
        Me.Label54.TabIndex = 103
        Me.Label54.Text = "PAVEMENT SURFACING AGE"
        '
        'cpavestructage
        '
        Me.cpavestructage.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cpavestructage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cpavestructage.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cpavestructage.FormattingEnabled = True
        Me.cpavestructage.Items.AddRange(New Object() {"N - NEW ( <5 years )", "I - INTERMEDIATE (5 to 15years)", "O - OLD (15 to 25 years)", "V - VERY OLD ( >25 years)"})
        Me.cpavestructage.Location = New System.Drawing.Point(266, 58)
        Me.cpavestructage.Name = "cpavestructage"
        Me.cpavestructage.Size = New System.Drawing.Size(258, 24)
        Me.cpavestructage.TabIndex = 102
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(16, 63)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(250, 19)
        Me.Label52.TabIndex = 101
        Me.Label52.Text = "PAVEMENT STRUCTURAL AGE"
        '
        'cpavestruct
        '
        Me.cpavestruct.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cpavestruct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cpavestruct.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cpavestruct.FormattingEnabled = True
        Me.cpavestruct.Items.AddRange(New Object() {"PCC - CONCRETE PAVEMENTS", "A - ASPHALT BASE", "B - GRANULAR BASE", "C - CEMENTED BASE (stabilised)"})
        Me.cpavestruct.Location = New System.Drawing.Point(266, 27)
        Me.cpavestruct.Name = "cpavestruct"
        Me.cpavestruct.Size = New System.Drawing.Size(258, 24)
        Me.cpavestruct.TabIndex = 100
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(203, 19)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "PAVEMENT STRUCTURE"
        '
        'croadcat
        '
        Me.croadcat.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.croadcat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.croadcat.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.croadcat.FormattingEnabled = True
        Me.croadcat.Items.AddRange(New Object() {"A - Interurban freeways", "B - Interurban collectors", "C - Lightly Trafficked", "D - Special Pavements"})
        Me.croadcat.Location = New System.Drawing.Point(1293, 325)
        Me.croadcat.Name = "croadcat"
        Me.croadcat.Size = New System.Drawing.Size(182, 24)
        Me.croadcat.TabIndex = 96
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(1141, 328)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 19)
        Me.Label53.TabIndex = 95
        Me.Label53.Text = "ROAD CATEGORY"
        '
        'cterrain
        '
        Me.cterrain.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cterrain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cterrain.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cterrain.FormattingEnabled = True
        Me.cterrain.Items.AddRange(New Object() {"F - FLAT", "R - ROLLING", "M - MOUNTAINOUS"})
        Me.cterrain.Location = New System.Drawing.Point(1265, 82)
        Me.cterrain.Name = "cterrain"
        Me.cterrain.Size = New System.Drawing.Size(149, 24)
        Me.cterrain.TabIndex = 91
        '
        'cclimate
        '
        Me.cclimate.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cclimate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cclimate.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cclimate.FormattingEnabled = True
        Me.cclimate.Items.AddRange(New Object() {"D - DRY", "M - MODERATE", "W - WET", "V - VERY WET"})
        Me.cclimate.Location = New System.Drawing.Point(1232, 49)
        Me.cclimate.Name = "cclimate"
        Me.cclimate.Size = New System.Drawing.Size(182, 24)
        Me.cclimate.TabIndex = 90
        '
        'troadtype
        '
        Me.troadtype.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.troadtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.troadtype.Location = New System.Drawing.Point(1432, 366)
        Me.troadtype.Name = "troadtype"
        Me.troadtype.Size = New System.Drawing.Size(100, 23)
        Me.troadtype.TabIndex = 75
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1148, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 19)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "TERRAIN"
        '
        'Label6000
        '
        Me.Label6000.AutoSize = True
        Me.Label6000.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label6000.Location = New System.Drawing.Point(1147, 51)
        Me.Label6000.Name = "Label6000"
        Me.Label6000.Size = New System.Drawing.Size(79, 19)
        Me.Label6000.TabIndex = 42
        Me.Label6000.Text = "CLIMATE"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(868, 597)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(25, 41)
        Me.WebBrowser1.TabIndex = 567
        Me.WebBrowser1.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1277, 3)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(115, 34)
        Me.ListBox3.TabIndex = 565
        '
        'ListLinks
        '
        Me.ListLinks.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListLinks.FormattingEnabled = True
        Me.ListLinks.ItemHeight = 15
        Me.ListLinks.Location = New System.Drawing.Point(1159, 3)
        Me.ListLinks.Name = "ListLinks"
        Me.ListLinks.Size = New System.Drawing.Size(112, 34)
        Me.ListLinks.TabIndex = 564
        '
        'bdefd1
        '
        Me.bdefd1.Location = New System.Drawing.Point(316, 708)
        Me.bdefd1.Name = "bdefd1"
        Me.bdefd1.Size = New System.Drawing.Size(28, 28)
        Me.bdefd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd1.TabIndex = 540
        Me.bdefd1.TabStop = False
        Me.bdefd1.Visible = False
        '
        'bdefd3
        '
        Me.bdefd3.Location = New System.Drawing.Point(380, 708)
        Me.bdefd3.Name = "bdefd3"
        Me.bdefd3.Size = New System.Drawing.Size(28, 28)
        Me.bdefd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd3.TabIndex = 541
        Me.bdefd3.TabStop = False
        Me.bdefd3.Visible = False
        '
        'bdefd2
        '
        Me.bdefd2.Location = New System.Drawing.Point(348, 708)
        Me.bdefd2.Name = "bdefd2"
        Me.bdefd2.Size = New System.Drawing.Size(28, 28)
        Me.bdefd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd2.TabIndex = 542
        Me.bdefd2.TabStop = False
        Me.bdefd2.Visible = False
        '
        'bdefd5
        '
        Me.bdefd5.Location = New System.Drawing.Point(444, 708)
        Me.bdefd5.Name = "bdefd5"
        Me.bdefd5.Size = New System.Drawing.Size(28, 28)
        Me.bdefd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd5.TabIndex = 543
        Me.bdefd5.TabStop = False
        Me.bdefd5.Visible = False
        '
        'bdefd4
        '
        Me.bdefd4.Location = New System.Drawing.Point(412, 708)
        Me.bdefd4.Name = "bdefd4"
        Me.bdefd4.Size = New System.Drawing.Size(28, 28)
        Me.bdefd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd4.TabIndex = 544
        Me.bdefd4.TabStop = False
        Me.bdefd4.Visible = False
        '
        'bdefe1
        '
        Me.bdefe1.Location = New System.Drawing.Point(649, 708)
        Me.bdefe1.Name = "bdefe1"
        Me.bdefe1.Size = New System.Drawing.Size(28, 28)
        Me.bdefe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe1.TabIndex = 551
        Me.bdefe1.TabStop = False
        Me.bdefe1.Visible = False
        '
        'bdefe3
        '
        Me.bdefe3.Location = New System.Drawing.Point(713, 708)
        Me.bdefe3.Name = "bdefe3"
        Me.bdefe3.Size = New System.Drawing.Size(28, 28)
        Me.bdefe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe3.TabIndex = 552
        Me.bdefe3.TabStop = False
        Me.bdefe3.Visible = False
        '
        'bdefe2
        '
        Me.bdefe2.Location = New System.Drawing.Point(681, 708)
        Me.bdefe2.Name = "bdefe2"
        Me.bdefe2.Size = New System.Drawing.Size(28, 28)
        Me.bdefe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe2.TabIndex = 553
        Me.bdefe2.TabStop = False
        Me.bdefe2.Visible = False
        '
        'bdefe5
        '
        Me.bdefe5.Location = New System.Drawing.Point(777, 708)
        Me.bdefe5.Name = "bdefe5"
        Me.bdefe5.Size = New System.Drawing.Size(28, 28)
        Me.bdefe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe5.TabIndex = 554
        Me.bdefe5.TabStop = False
        Me.bdefe5.Visible = False
        '
        'bdefe4
        '
        Me.bdefe4.Location = New System.Drawing.Point(745, 708)
        Me.bdefe4.Name = "bdefe4"
        Me.bdefe4.Size = New System.Drawing.Size(28, 28)
        Me.bdefe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe4.TabIndex = 555
        Me.bdefe4.TabStop = False
        Me.bdefe4.Visible = False
        '
        'butsdd1
        '
        Me.butsdd1.Location = New System.Drawing.Point(314, 672)
        Me.butsdd1.Name = "butsdd1"
        Me.butsdd1.Size = New System.Drawing.Size(30, 30)
        Me.butsdd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd1.TabIndex = 524
        Me.butsdd1.TabStop = False
        Me.butsdd1.Visible = False
        '
        'butsdd3
        '
        Me.butsdd3.Location = New System.Drawing.Point(384, 671)
        Me.butsdd3.Name = "butsdd3"
        Me.butsdd3.Size = New System.Drawing.Size(30, 30)
        Me.butsdd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd3.TabIndex = 525
        Me.butsdd3.TabStop = False
        Me.butsdd3.Visible = False
        '
        'butsdd2
        '
        Me.butsdd2.Location = New System.Drawing.Point(347, 671)
        Me.butsdd2.Name = "butsdd2"
        Me.butsdd2.Size = New System.Drawing.Size(30, 30)
        Me.butsdd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd2.TabIndex = 526
        Me.butsdd2.TabStop = False
        Me.butsdd2.Visible = False
        '
        'butsdd5
        '
        Me.butsdd5.Location = New System.Drawing.Point(453, 672)
        Me.butsdd5.Name = "butsdd5"
        Me.butsdd5.Size = New System.Drawing.Size(30, 30)
        Me.butsdd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd5.TabIndex = 527
        Me.butsdd5.TabStop = False
        Me.butsdd5.Visible = False
        '
        'butsdd4
        '
        Me.butsdd4.Location = New System.Drawing.Point(417, 671)
        Me.butsdd4.Name = "butsdd4"
        Me.butsdd4.Size = New System.Drawing.Size(30, 30)
        Me.butsdd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd4.TabIndex = 528
        Me.butsdd4.TabStop = False
        Me.butsdd4.Visible = False
        '
        'butsde4
        '
        Me.butsde4.Location = New System.Drawing.Point(658, 672)
        Me.butsde4.Name = "butsde4"
        Me.butsde4.Size = New System.Drawing.Size(30, 30)
        Me.butsde4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde4.TabIndex = 533
        Me.butsde4.TabStop = False
        Me.butsde4.Visible = False
        '
        'butsde1
        '
        Me.butsde1.Location = New System.Drawing.Point(552, 672)
        Me.butsde1.Name = "butsde1"
        Me.butsde1.Size = New System.Drawing.Size(30, 30)
        Me.butsde1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde1.TabIndex = 529
        Me.butsde1.TabStop = False
        Me.butsde1.Visible = False
        '
        'bcrd2
        '
        Me.bcrd2.Location = New System.Drawing.Point(272, 748)
        Me.bcrd2.Name = "bcrd2"
        Me.bcrd2.Size = New System.Drawing.Size(28, 28)
        Me.bcrd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd2.TabIndex = 537
        Me.bcrd2.TabStop = False
        Me.bcrd2.Visible = False
        '
        'bcrd4
        '
        Me.bcrd4.Location = New System.Drawing.Point(336, 748)
        Me.bcrd4.Name = "bcrd4"
        Me.bcrd4.Size = New System.Drawing.Size(28, 28)
        Me.bcrd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd4.TabIndex = 539
        Me.bcrd4.TabStop = False
        Me.bcrd4.Visible = False
        '
        'bcre1
        '
        Me.bcre1.Location = New System.Drawing.Point(573, 748)
        Me.bcre1.Name = "bcre1"
        Me.bcre1.Size = New System.Drawing.Size(28, 28)
        Me.bcre1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre1.TabIndex = 546
        Me.bcre1.TabStop = False
        Me.bcre1.Visible = False
        '
        'bcre3
        '
        Me.bcre3.Location = New System.Drawing.Point(637, 748)
        Me.bcre3.Name = "bcre3"
        Me.bcre3.Size = New System.Drawing.Size(28, 28)
        Me.bcre3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre3.TabIndex = 547
        Me.bcre3.TabStop = False
        Me.bcre3.Visible = False
        '
        'bcre2
        '
        Me.bcre2.Location = New System.Drawing.Point(605, 748)
        Me.bcre2.Name = "bcre2"
        Me.bcre2.Size = New System.Drawing.Size(28, 28)
        Me.bcre2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre2.TabIndex = 548
        Me.bcre2.TabStop = False
        Me.bcre2.Visible = False
        '
        'bcre5
        '
        Me.bcre5.Location = New System.Drawing.Point(701, 748)
        Me.bcre5.Name = "bcre5"
        Me.bcre5.Size = New System.Drawing.Size(28, 28)
        Me.bcre5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre5.TabIndex = 549
        Me.bcre5.TabStop = False
        Me.bcre5.Visible = False
        '
        'bcre4
        '
        Me.bcre4.Location = New System.Drawing.Point(669, 748)
        Me.bcre4.Name = "bcre4"
        Me.bcre4.Size = New System.Drawing.Size(28, 28)
        Me.bcre4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre4.TabIndex = 550
        Me.bcre4.TabStop = False
        Me.bcre4.Visible = False
        '
        'butsde3
        '
        Me.butsde3.Location = New System.Drawing.Point(624, 673)
        Me.butsde3.Name = "butsde3"
        Me.butsde3.Size = New System.Drawing.Size(30, 30)
        Me.butsde3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde3.TabIndex = 530
        Me.butsde3.TabStop = False
        Me.butsde3.Visible = False
        '
        'butsde2
        '
        Me.butsde2.Location = New System.Drawing.Point(588, 672)
        Me.butsde2.Name = "butsde2"
        Me.butsde2.Size = New System.Drawing.Size(30, 30)
        Me.butsde2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde2.TabIndex = 531
        Me.butsde2.TabStop = False
        Me.butsde2.Visible = False
        '
        'bcrd5
        '
        Me.bcrd5.Location = New System.Drawing.Point(368, 748)
        Me.bcrd5.Name = "bcrd5"
        Me.bcrd5.Size = New System.Drawing.Size(28, 28)
        Me.bcrd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd5.TabIndex = 538
        Me.bcrd5.TabStop = False
        Me.bcrd5.Visible = False
        '
        'butsde5
        '
        Me.butsde5.Location = New System.Drawing.Point(694, 673)
        Me.butsde5.Name = "butsde5"
        Me.butsde5.Size = New System.Drawing.Size(30, 30)
        Me.butsde5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde5.TabIndex = 532
        Me.butsde5.TabStop = False
        Me.butsde5.Visible = False
        '
        'bcrd0
        '
        Me.bcrd0.Location = New System.Drawing.Point(209, 748)
        Me.bcrd0.Name = "bcrd0"
        Me.bcrd0.Size = New System.Drawing.Size(28, 28)
        Me.bcrd0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd0.TabIndex = 534
        Me.bcrd0.TabStop = False
        Me.bcrd0.Visible = False
        '
        'bcrd1
        '
        Me.bcrd1.Location = New System.Drawing.Point(240, 748)
        Me.bcrd1.Name = "bcrd1"
        Me.bcrd1.Size = New System.Drawing.Size(28, 28)
        Me.bcrd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd1.TabIndex = 535
        Me.bcrd1.TabStop = False
        Me.bcrd1.Visible = False
        '
        'bcrd3
        '
        Me.bcrd3.Location = New System.Drawing.Point(304, 748)
        Me.bcrd3.Name = "bcrd3"
        Me.bcrd3.Size = New System.Drawing.Size(28, 28)
        Me.bcrd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd3.TabIndex = 536
        Me.bcrd3.TabStop = False
        Me.bcrd3.Visible = False
        '
        'web1
        '
        Me.web1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.web1.Location = New System.Drawing.Point(518, 613)
        Me.web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web1.Name = "web1"
        Me.web1.Size = New System.Drawing.Size(30, 21)
        Me.web1.TabIndex = 563
        Me.web1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ButPhoto
        '
        Me.ButPhoto.AutoEllipsis = True
        Me.ButPhoto.BackColor = System.Drawing.Color.Silver
        Me.ButPhoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPhoto.Location = New System.Drawing.Point(112, 560)
        Me.ButPhoto.Name = "ButPhoto"
        Me.ButPhoto.Size = New System.Drawing.Size(124, 69)
        Me.ButPhoto.TabIndex = 566
        Me.ButPhoto.Text = "PHOTO"
        Me.ButPhoto.UseVisualStyleBackColor = False
        '
        'pichelpbut
        '
        Me.pichelpbut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pichelpbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.pichelpbut.Location = New System.Drawing.Point(647, 590)
        Me.pichelpbut.Name = "pichelpbut"
        Me.pichelpbut.Size = New System.Drawing.Size(52, 48)
        Me.pichelpbut.TabIndex = 556
        Me.pichelpbut.Text = "x"
        Me.pichelpbut.UseVisualStyleBackColor = False
        Me.pichelpbut.Visible = False
        '
        'butExit
        '
        Me.butExit.BackColor = System.Drawing.Color.Red
        Me.butExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butExit.Location = New System.Drawing.Point(1011, 590)
        Me.butExit.Name = "butExit"
        Me.butExit.Size = New System.Drawing.Size(108, 48)
        Me.butExit.TabIndex = 522
        Me.butExit.Text = "EXIT"
        Me.butExit.UseVisualStyleBackColor = False
        '
        'butAbout
        '
        Me.butAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butAbout.Location = New System.Drawing.Point(1011, 541)
        Me.butAbout.Name = "butAbout"
        Me.butAbout.Size = New System.Drawing.Size(108, 46)
        Me.butAbout.TabIndex = 521
        Me.butAbout.Text = "ABOUT"
        Me.butAbout.UseVisualStyleBackColor = False
        Me.butAbout.Visible = False
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1364, 403)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 44)
        Me.Button1.TabIndex = 561
        Me.Button1.Text = "PRINT"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'buttonsurveystarted
        '
        Me.buttonsurveystarted.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.buttonsurveystarted.Location = New System.Drawing.Point(252, 560)
        Me.buttonsurveystarted.Name = "buttonsurveystarted"
        Me.buttonsurveystarted.Size = New System.Drawing.Size(134, 70)
        Me.buttonsurveystarted.TabIndex = 558
        Me.buttonsurveystarted.Text = "Start Survey"
        Me.buttonsurveystarted.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(479, 777)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 519
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'toutfilename
        '
        Me.toutfilename.AutoSize = True
        Me.toutfilename.Location = New System.Drawing.Point(23, 553)
        Me.toutfilename.Name = "toutfilename"
        Me.toutfilename.Size = New System.Drawing.Size(0, 13)
        Me.toutfilename.TabIndex = 518
        '
        'butSave
        '
        Me.butSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butSave.Location = New System.Drawing.Point(407, 560)
        Me.butSave.Name = "butSave"
        Me.butSave.Size = New System.Drawing.Size(147, 70)
        Me.butSave.TabIndex = 517
        Me.butSave.Text = "SAVE"
        Me.butSave.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(1391, 468)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 28)
        Me.Button3.TabIndex = 562
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'wVCI
        '
        Me.wVCI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wVCI.Controls.Add(Me.LVCI)
        Me.wVCI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wVCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.wVCI.Location = New System.Drawing.Point(1425, 460)
        Me.wVCI.Name = "wVCI"
        Me.wVCI.Size = New System.Drawing.Size(83, 67)
        Me.wVCI.TabIndex = 560
        Me.wVCI.TabStop = False
        Me.wVCI.Text = "VCI"
        '
        'LVCI
        '
        Me.LVCI.BackColor = System.Drawing.Color.Transparent
        Me.LVCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LVCI.Location = New System.Drawing.Point(6, 20)
        Me.LVCI.Name = "LVCI"
        Me.LVCI.Size = New System.Drawing.Size(71, 35)
        Me.LVCI.TabIndex = 0
        Me.LVCI.Text = "0"
        Me.LVCI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tStatus
        '
        Me.tStatus.Location = New System.Drawing.Point(14, 644)
        Me.tStatus.Name = "tStatus"
        Me.tStatus.Size = New System.Drawing.Size(1120, 20)
        Me.tStatus.TabIndex = 559
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(560, 584)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(142, 20)
        Me.Label43.TabIndex = 557
        Me.Label43.Text = "Total Distance(km)"
        '
        'ltotalafstand
        '
        Me.ltotalafstand.AutoSize = True
        Me.ltotalafstand.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ltotalafstand.Location = New System.Drawing.Point(711, 583)
        Me.ltotalafstand.Name = "ltotalafstand"
        Me.ltotalafstand.Size = New System.Drawing.Size(137, 25)
        Me.ltotalafstand.TabIndex = 523
        Me.ltotalafstand.Text = "Total Distance"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb5km)
        Me.GroupBox1.Controls.Add(Me.rb2km)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.tVASegment)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(1159, 460)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 97)
        Me.GroupBox1.TabIndex = 545
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Assessment Segment Length"
        Me.GroupBox1.Visible = False
        '
        'rb5km
        '
        Me.rb5km.AutoSize = True
        Me.rb5km.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb5km.ForeColor = System.Drawing.Color.Black
        Me.rb5km.Location = New System.Drawing.Point(6, 42)
        Me.rb5km.Name = "rb5km"
        Me.rb5km.Size = New System.Drawing.Size(112, 17)
        Me.rb5km.TabIndex = 105
        Me.rb5km.Text = "5 km (Rural Areas)"
        Me.rb5km.UseVisualStyleBackColor = True
        '
        'rb2km
        '
        Me.rb2km.AutoSize = True
        Me.rb2km.Checked = True
        Me.rb2km.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb2km.ForeColor = System.Drawing.Color.Black
        Me.rb2km.Location = New System.Drawing.Point(18, 19)
        Me.rb2km.Name = "rb2km"
        Me.rb2km.Size = New System.Drawing.Size(209, 17)
        Me.rb2km.TabIndex = 104
        Me.rb2km.TabStop = True
        Me.rb2km.Text = "2 km (Urban, Peri-urban and Freeways)"
        Me.rb2km.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 62)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(135, 19)
        Me.Label21.TabIndex = 291
        Me.Label21.Text = "Segment Length"
        Me.Label21.Visible = False
        '
        'tVASegment
        '
        Me.tVASegment.Enabled = False
        Me.tVASegment.Location = New System.Drawing.Point(117, 63)
        Me.tVASegment.Name = "tVASegment"
        Me.tVASegment.Size = New System.Drawing.Size(71, 20)
        Me.tVASegment.TabIndex = 290
        Me.tVASegment.Text = "2"
        Me.tVASegment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tVASegment.Visible = False
        '
        'butreset
        '
        Me.butreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butreset.Location = New System.Drawing.Point(18, 572)
        Me.butreset.Name = "butreset"
        Me.butreset.Size = New System.Drawing.Size(79, 44)
        Me.butreset.TabIndex = 520
        Me.butreset.Text = "RESET"
        Me.butreset.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 250
        '
        'fBlock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1131, 665)
        Me.Controls.Add(Me.bpoorvpoor)
        Me.Controls.Add(Me.bf21none)
        Me.Controls.Add(Me.bfairpoor)
        Me.Controls.Add(Me.LF17de)
        Me.Controls.Add(Me.bgoodfair)
        Me.Controls.Add(Me.LF6de)
        Me.Controls.Add(Me.bvgoodgood)
        Me.Controls.Add(Me.f19poorvpoor)
        Me.Controls.Add(Me.bfair)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.bgood)
        Me.Controls.Add(Me.f19fairpoor)
        Me.Controls.Add(Me.bpoor)
        Me.Controls.Add(Me.LF7d)
        Me.Controls.Add(Me.bverypoor)
        Me.Controls.Add(Me.bverygood)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.f19goodfair)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.butsbfd4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.f19vgoodgood)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.butsbfd0)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.f19fair)
        Me.Controls.Add(Me.butsbfd1)
        Me.Controls.Add(Me.bf21unsafe)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.bf21warning)
        Me.Controls.Add(Me.butsbfd3)
        Me.Controls.Add(Me.cagloss)
        Me.Controls.Add(Me.battentionhrehabC)
        Me.Controls.Add(Me.attentionnone)
        Me.Controls.Add(Me.butsbfd2)
        Me.Controls.Add(Me.battentionlrehabC)
        Me.Controls.Add(Me.bf21safe)
        Me.Controls.Add(Me.butsbfd5)
        Me.Controls.Add(Me.battentionresealC)
        Me.Controls.Add(Me.f19good)
        Me.Controls.Add(Me.battentionhrehabB)
        Me.Controls.Add(Me.battentionlrehabB)
        Me.Controls.Add(Me.LF9de)
        Me.Controls.Add(Me.battentionresealB)
        Me.Controls.Add(Me.f19poor)
        Me.Controls.Add(Me.battentionhrehabA)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.battentionlrehabA)
        Me.Controls.Add(Me.bf20inadequate)
        Me.Controls.Add(Me.battentionresealA)
        Me.Controls.Add(Me.bf20warning)
        Me.Controls.Add(Me.battentionroutinec)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.battentionroutineb)
        Me.Controls.Add(Me.bf20adequate)
        Me.Controls.Add(Me.battentionroutinea)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.f19vpoor)
        Me.Controls.Add(Me.ListLinks)
        Me.Controls.Add(Me.f18poorvpoor)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.f18fairpoor)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.f18goodfair)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.f18vgoodgood)
        Me.Controls.Add(Me.chf19polished)
        Me.Controls.Add(Me.f19vgood)
        Me.Controls.Add(Me.chf19bleeding)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.chf20sidedrains)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.chf18corrugation)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.chf20shoulders)
        Me.Controls.Add(Me.chf18undulation)
        Me.Controls.Add(Me.LF5de)
        Me.Controls.Add(Me.chf18patching)
        Me.Controls.Add(Me.chf20rutting)
        Me.Controls.Add(Me.chf18potholes)
        Me.Controls.Add(Me.chf20alignment)
        Me.Controls.Add(Me.bdefd1)
        Me.Controls.Add(Me.f18fair)
        Me.Controls.Add(Me.LF6d)
        Me.Controls.Add(Me.f18good)
        Me.Controls.Add(Me.chf21lgravel)
        Me.Controls.Add(Me.f18poor)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.f18vpoor)
        Me.Controls.Add(Me.bdefd3)
        Me.Controls.Add(Me.f18vgood)
        Me.Controls.Add(Me.chf21qgrowth)
        Me.Controls.Add(Me.tLMs)
        Me.Controls.Add(Me.chf21steep)
        Me.Controls.Add(Me.bdefd2)
        Me.Controls.Add(Me.chf21narrow)
        Me.Controls.Add(Me.bdefd5)
        Me.Controls.Add(Me.chf21toohigh)
        Me.Controls.Add(Me.chf21edge)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.clongslip)
        Me.Controls.Add(Me.cpatch)
        Me.Controls.Add(Me.cblockstab)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.chfailgeneral)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.chfailcuttings)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.chfailgradients)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.chfailvalleys)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.chfailstruct)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.chpatchgeneral)
        Me.Controls.Add(Me.bdefd4)
        Me.Controls.Add(Me.chpatchcuttings)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.chpatchgradients)
        Me.Controls.Add(Me.bcle4)
        Me.Controls.Add(Me.bcle5)
        Me.Controls.Add(Me.bcle2)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.bcle3)
        Me.Controls.Add(Me.bcle1)
        Me.Controls.Add(Me.chpatchvalleys)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.chpatchstruct)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.bdefe1)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.bdefe3)
        Me.Controls.Add(Me.bdefe2)
        Me.Controls.Add(Me.butsale4)
        Me.Controls.Add(Me.butsbce4)
        Me.Controls.Add(Me.butsale5)
        Me.Controls.Add(Me.butsale2)
        Me.Controls.Add(Me.bdefe5)
        Me.Controls.Add(Me.butsale3)
        Me.Controls.Add(Me.butsbce5)
        Me.Controls.Add(Me.butsale1)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.butsbce2)
        Me.Controls.Add(Me.butsbce3)
        Me.Controls.Add(Me.bdefe4)
        Me.Controls.Add(Me.butsbce1)
        Me.Controls.Add(Me.butsbfe4)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.butsbfe5)
        Me.Controls.Add(Me.cff2)
        Me.Controls.Add(Me.butsbfe2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.butsbfe3)
        Me.Controls.Add(Me.cf1)
        Me.Controls.Add(Me.butsbfe1)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.butsdd1)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.tComments)
        Me.Controls.Add(Me.csurftype)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.butsdd3)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.butsdd2)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.butsdd5)
        Me.Controls.Add(Me.butsdd4)
        Me.Controls.Add(Me.Label5345)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.troadtype)
        Me.Controls.Add(Me.butsbcd4)
        Me.Controls.Add(Me.tregion)
        Me.Controls.Add(Me.butsbcd5)
        Me.Controls.Add(Me.butsbcd2)
        Me.Controls.Add(Me.butsbcd3)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.butsbcd1)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.butsbcd0)
        Me.Controls.Add(Me.butsde4)
        Me.Controls.Add(Me.croadcls)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.butsde1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.bcrd2)
        Me.Controls.Add(Me.croadcat)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.bcrd4)
        Me.Controls.Add(Me.bcre1)
        Me.Controls.Add(Me.bcre3)
        Me.Controls.Add(Me.bcre2)
        Me.Controls.Add(Me.bcre5)
        Me.Controls.Add(Me.ccRoadlistName)
        Me.Controls.Add(Me.bcre4)
        Me.Controls.Add(Me.ccRoadList)
        Me.Controls.Add(Me.butsde3)
        Me.Controls.Add(Me.butsde2)
        Me.Controls.Add(Me.bcrd5)
        Me.Controls.Add(Me.butsde5)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.bcrd0)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.bcrd1)
        Me.Controls.Add(Me.bcrd3)
        Me.Controls.Add(Me.ctrafcls)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.web1)
        Me.Controls.Add(Me.ButPhoto)
        Me.Controls.Add(Me.pichelpbut)
        Me.Controls.Add(Me.butExit)
        Me.Controls.Add(Me.butAbout)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.buttonsurveystarted)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cterrain)
        Me.Controls.Add(Me.Pavement)
        Me.Controls.Add(Me.toutfilename)
        Me.Controls.Add(Me.butSave)
        Me.Controls.Add(Me.cclimate)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.wVCI)
        Me.Controls.Add(Me.tStatus)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.ltotalafstand)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.butreset)
        Me.Controls.Add(Me.Label6000)
        Me.Controls.Add(Me.Label11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fBlock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Segmented Block Pavement Assessment"
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.bf16e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbse4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbse5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbse2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbse3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbse1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcld0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbsd0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcld4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcld5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcld2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcld3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcld1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbsd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbsd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbsd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbsd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcbsd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e2, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
