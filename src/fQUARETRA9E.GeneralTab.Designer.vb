Partial Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(3, 108)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 14)
        Me.Label42.TabIndex = 301
        Me.Label42.Text = "Start km"
        Me.Label42.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 14)
        Me.Label5.TabIndex = 305
        Me.Label5.Text = "End km"
        Me.Label5.Visible = False
        '
        'ccRoadlistName
        '
        Me.ccRoadlistName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ccRoadlistName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccRoadlistName.FormattingEnabled = True
        Me.ccRoadlistName.Location = New System.Drawing.Point(448, 13)
        Me.ccRoadlistName.Name = "ccRoadlistName"
        Me.ccRoadlistName.Size = New System.Drawing.Size(129, 22)
        Me.ccRoadlistName.TabIndex = 300
        Me.ccRoadlistName.Visible = False
        '
        'ccRoadList
        '
        Me.ccRoadList.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.ccRoadList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ccRoadList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccRoadList.Items.AddRange(New Object() {"A - Interurban freeways", "B - Interurban collectors", "C - Lightly Trafficked", "D - Special Pavements"})
        Me.ccRoadList.Location = New System.Drawing.Point(448, 24)
        Me.ccRoadList.Name = "ccRoadList"
        Me.ccRoadList.Size = New System.Drawing.Size(129, 22)
        Me.ccRoadList.TabIndex = 286
        Me.ccRoadList.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(6, 44)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(97, 14)
        Me.Label53.TabIndex = 95
        Me.Label53.Text = "ROAD CATEGORY"
        '
        'croadcat
        '
        Me.croadcat.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.croadcat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.croadcat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.croadcat.FormattingEnabled = True
        Me.croadcat.Items.AddRange(New Object() {"A - Interurban freeways", "B - Interurban collectors", "C - Lightly Trafficked", "D - Special Pavements"})
        Me.croadcat.Location = New System.Drawing.Point(155, 47)
        Me.croadcat.Name = "croadcat"
        Me.croadcat.Size = New System.Drawing.Size(182, 22)
        Me.croadcat.TabIndex = 96
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(415, 82)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(30, 30)
        Me.Button16.TabIndex = 283
        Me.Button16.Text = "?"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(415, 40)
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
        Me.Label5345.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5345.Location = New System.Drawing.Point(7, 58)
        Me.Label5345.Name = "Label5345"
        Me.Label5345.Size = New System.Drawing.Size(92, 14)
        Me.Label5345.TabIndex = 41
        Me.Label5345.Text = "REGION DISTRICT"
        '
        'tregion
        '
        Me.tregion.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tregion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tregion.Location = New System.Drawing.Point(155, 55)
        Me.tregion.Name = "tregion"
        Me.tregion.Size = New System.Drawing.Size(100, 20)
        Me.tregion.TabIndex = 100
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(435, 353)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(132, 19)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "End Description"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(500, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 19)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "End km"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(47, 353)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(137, 19)
        Me.Label300.TabIndex = 39
        Me.Label300.Text = "Start Description"
        '
        'Label2000
        '
        Me.Label2000.AutoSize = True
        Me.Label2000.BackColor = System.Drawing.Color.Transparent
        Me.Label2000.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label2000.Location = New System.Drawing.Point(112, 308)
        Me.Label2000.Name = "Label2000"
        Me.Label2000.Size = New System.Drawing.Size(72, 19)
        Me.Label2000.TabIndex = 38
        Me.Label2000.Text = "Start km"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(673, 86)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 30)
        Me.Button9.TabIndex = 282
        Me.Button9.Text = "?"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Visible = False
        '
        'Label6000
        '
        Me.Label6000.AutoSize = True
        Me.Label6000.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6000.Location = New System.Drawing.Point(7, 69)
        Me.Label6000.Name = "Label6000"
        Me.Label6000.Size = New System.Drawing.Size(49, 14)
        Me.Label6000.TabIndex = 42
        Me.Label6000.Text = "CLIMATE"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(673, 92)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 30)
        Me.Button8.TabIndex = 281
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'cclimate
        '
        Me.cclimate.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cclimate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cclimate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cclimate.FormattingEnabled = True
        Me.cclimate.Items.AddRange(New Object() {"D - DRY", "M - MODERATE", "W - WET", "V - VERY WET"})
        Me.cclimate.Location = New System.Drawing.Point(155, 61)
        Me.cclimate.Name = "cclimate"
        Me.cclimate.Size = New System.Drawing.Size(182, 22)
        Me.cclimate.TabIndex = 90
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(673, 78)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(30, 30)
        Me.Button7.TabIndex = 280
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(415, 59)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 30)
        Me.Button6.TabIndex = 279
        Me.Button6.Text = "?"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ctrafcls
        '
        Me.ctrafcls.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.ctrafcls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrafcls.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrafcls.FormattingEnabled = True
        Me.ctrafcls.Items.AddRange(New Object() {"T1 - <500", "T2 - 500 to 1500", "T3 - 1500 to 4500", "T4 - 4500 to 13500", "T5 - >13500"})
        Me.ctrafcls.Location = New System.Drawing.Point(512, 86)
        Me.ctrafcls.Name = "ctrafcls"
        Me.ctrafcls.Size = New System.Drawing.Size(155, 22)
        Me.ctrafcls.TabIndex = 104
        Me.ctrafcls.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(19, 22)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(30, 30)
        Me.Button17.TabIndex = 284
        Me.Button17.Text = "?"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'tStartkm
        '
        Me.tStartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tStartkm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStartkm.Location = New System.Drawing.Point(190, 306)
        Me.tStartkm.Name = "tStartkm"
        Me.tStartkm.Size = New System.Drawing.Size(84, 26)
        Me.tStartkm.TabIndex = 45
        '
        'chf21lgravel
        '
        Me.chf21lgravel.Appearance = System.Windows.Forms.Appearance.Button
        Me.chf21lgravel.AutoSize = True
        Me.chf21lgravel.BackColor = System.Drawing.Color.Silver
        Me.chf21lgravel.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chf21lgravel.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chf21lgravel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chf21lgravel.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chf21lgravel.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chf21lgravel.Location = New System.Drawing.Point(52, 126)
        Me.chf21lgravel.Margin = New System.Windows.Forms.Padding(0)
        Me.chf21lgravel.Name = "chf21lgravel"
        Me.chf21lgravel.Size = New System.Drawing.Size(78, 31)
        Me.chf21lgravel.TabIndex = 442
        Me.chf21lgravel.Text = "L Gravel"
        Me.chf21lgravel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chf21lgravel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chf21lgravel.UseCompatibleTextRendering = True
        Me.chf21lgravel.UseVisualStyleBackColor = False
        '
        'chf21edge
        '
        Me.chf21edge.Appearance = System.Windows.Forms.Appearance.Button
        Me.chf21edge.AutoSize = True
        Me.chf21edge.BackColor = System.Drawing.Color.Silver
        Me.chf21edge.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chf21edge.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chf21edge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chf21edge.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chf21edge.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chf21edge.Location = New System.Drawing.Point(139, 126)
        Me.chf21edge.Margin = New System.Windows.Forms.Padding(0)
        Me.chf21edge.Name = "chf21edge"
        Me.chf21edge.Size = New System.Drawing.Size(96, 31)
        Me.chf21edge.TabIndex = 437
        Me.chf21edge.Text = "Edgebreak"
        Me.chf21edge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chf21edge.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chf21edge.UseCompatibleTextRendering = True
        Me.chf21edge.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(925, 23)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(28, 28)
        Me.Button31.TabIndex = 484
        Me.Button31.Text = "?"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button31.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(158, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 18)
        Me.Label92.TabIndex = 418
        Me.Label92.Text = "Roughness"
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(925, 107)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(28, 28)
        Me.Button32.TabIndex = 485
        Me.Button32.Text = "?"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(11, 163)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(53, 18)
        Me.Label105.TabIndex = 426
        Me.Label105.Text = "Paved"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(177, 320)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 18)
        Me.Label104.TabIndex = 425
        Me.Label104.Text = "Problem"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(177, 233)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(67, 18)
        Me.Label103.TabIndex = 424
        Me.Label103.Text = "Problem"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(177, 145)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(67, 18)
        Me.Label88.TabIndex = 423
        Me.Label88.Text = "Problem"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(101, 154)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(37, 37)
        Me.Button35.TabIndex = 488
        Me.Button35.Text = "?"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(144, 163)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(36, 18)
        Me.Label89.TabIndex = 421
        Me.Label89.Text = "F22"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(923, 289)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(28, 28)
        Me.Button34.TabIndex = 487
        Me.Button34.Text = "?"
        Me.Button34.UseVisualStyleBackColor = False
        Me.Button34.Visible = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(925, 197)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(28, 28)
        Me.Button33.TabIndex = 486
        Me.Button33.Text = "?"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(418, 90)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 14)
        Me.Label59.TabIndex = 103
        Me.Label59.Text = "TRAFFIC CLASS"
        Me.Label59.Visible = False
        '
        'rbRC4
        '
        Me.rbRC4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC4.AutoSize = True
        Me.rbRC4.Location = New System.Drawing.Point(183, 20)
        Me.rbRC4.Name = "rbRC4"
        Me.rbRC4.Size = New System.Drawing.Size(34, 28)
        Me.rbRC4.TabIndex = 3
        Me.rbRC4.Text = " 4 "
        Me.rbRC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC4.UseVisualStyleBackColor = True
        '
        'rbTR5
        '
        Me.rbTR5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR5.AutoSize = True
        Me.rbTR5.Location = New System.Drawing.Point(234, 20)
        Me.rbTR5.Name = "rbTR5"
        Me.rbTR5.Size = New System.Drawing.Size(38, 28)
        Me.rbTR5.TabIndex = 4
        Me.rbTR5.Text = "VH"
        Me.rbTR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR5.UseVisualStyleBackColor = True
        '
        'rbTR4
        '
        Me.rbTR4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR4.AutoSize = True
        Me.rbTR4.Location = New System.Drawing.Point(179, 20)
        Me.rbTR4.Name = "rbTR4"
        Me.rbTR4.Size = New System.Drawing.Size(37, 28)
        Me.rbTR4.TabIndex = 3
        Me.rbTR4.Text = " H "
        Me.rbTR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR4.UseVisualStyleBackColor = True
        '
        'rbTR3
        '
        Me.rbTR3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR3.AutoSize = True
        Me.rbTR3.Location = New System.Drawing.Point(122, 20)
        Me.rbTR3.Name = "rbTR3"
        Me.rbTR3.Size = New System.Drawing.Size(39, 28)
        Me.rbTR3.TabIndex = 2
        Me.rbTR3.Text = " M "
        Me.rbTR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR3.UseVisualStyleBackColor = True
        '
        'rbTR2
        '
        Me.rbTR2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR2.AutoSize = True
        Me.rbTR2.Location = New System.Drawing.Point(69, 20)
        Me.rbTR2.Name = "rbTR2"
        Me.rbTR2.Size = New System.Drawing.Size(35, 28)
        Me.rbTR2.TabIndex = 1
        Me.rbTR2.Text = " L "
        Me.rbTR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR2.UseVisualStyleBackColor = True
        '
        'rbRC3
        '
        Me.rbRC3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC3.AutoSize = True
        Me.rbRC3.Location = New System.Drawing.Point(127, 20)
        Me.rbRC3.Name = "rbRC3"
        Me.rbRC3.Size = New System.Drawing.Size(34, 28)
        Me.rbRC3.TabIndex = 2
        Me.rbRC3.Text = " 3 "
        Me.rbRC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC3.UseVisualStyleBackColor = True
        '
        'rbRC2
        '
        Me.rbRC2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC2.AutoSize = True
        Me.rbRC2.Location = New System.Drawing.Point(71, 20)
        Me.rbRC2.Name = "rbRC2"
        Me.rbRC2.Size = New System.Drawing.Size(34, 28)
        Me.rbRC2.TabIndex = 1
        Me.rbRC2.Text = " 2 "
        Me.rbRC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC2.UseVisualStyleBackColor = True
        '
        'rbRC1
        '
        Me.rbRC1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC1.AutoSize = True
        Me.rbRC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC1.Checked = True
        Me.rbRC1.Location = New System.Drawing.Point(15, 20)
        Me.rbRC1.Name = "rbRC1"
        Me.rbRC1.Size = New System.Drawing.Size(34, 28)
        Me.rbRC1.TabIndex = 0
        Me.rbRC1.TabStop = True
        Me.rbRC1.Text = " 1 "
        Me.rbRC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbTE3)
        Me.GroupBox4.Controls.Add(Me.rbTE2)
        Me.GroupBox4.Controls.Add(Me.rbTE1)
        Me.GroupBox4.Location = New System.Drawing.Point(803, 302)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(285, 56)
        Me.GroupBox4.TabIndex = 443
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "TERRAIN"
        '
        'rbTE3
        '
        Me.rbTE3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTE3.AutoSize = True
        Me.rbTE3.Location = New System.Drawing.Point(194, 20)
        Me.rbTE3.Name = "rbTE3"
        Me.rbTE3.Size = New System.Drawing.Size(71, 28)
        Me.rbTE3.TabIndex = 2
        Me.rbTE3.Text = " Mount "
        Me.rbTE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTE3.UseVisualStyleBackColor = True
        '
        'rbTE2
        '
        Me.rbTE2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTE2.AutoSize = True
        Me.rbTE2.Location = New System.Drawing.Point(102, 20)
        Me.rbTE2.Name = "rbTE2"
        Me.rbTE2.Size = New System.Drawing.Size(68, 28)
        Me.rbTE2.TabIndex = 1
        Me.rbTE2.Text = "Rolling"
        Me.rbTE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTE2.UseVisualStyleBackColor = True
        '
        'rbTE1
        '
        Me.rbTE1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTE1.AutoSize = True
        Me.rbTE1.Checked = True
        Me.rbTE1.Location = New System.Drawing.Point(15, 20)
        Me.rbTE1.Name = "rbTE1"
        Me.rbTE1.Size = New System.Drawing.Size(72, 28)
        Me.rbTE1.TabIndex = 0
        Me.rbTE1.TabStop = True
        Me.rbTE1.Text = "    Flat   "
        Me.rbTE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTE1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbGR3)
        Me.GroupBox3.Controls.Add(Me.rbGR2)
        Me.GroupBox3.Controls.Add(Me.rbGR1)
        Me.GroupBox3.Location = New System.Drawing.Point(803, 240)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(285, 56)
        Me.GroupBox3.TabIndex = 442
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GRADIENT"
        '
        'rbGR3
        '
        Me.rbGR3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGR3.AutoSize = True
        Me.rbGR3.Location = New System.Drawing.Point(189, 20)
        Me.rbGR3.Name = "rbGR3"
        Me.rbGR3.Size = New System.Drawing.Size(76, 28)
        Me.rbGR3.TabIndex = 2
        Me.rbGR3.Text = "  Steep  "
        Me.rbGR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGR3.UseVisualStyleBackColor = True
        '
        'rbGR2
        '
        Me.rbGR2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGR2.AutoSize = True
        Me.rbGR2.Location = New System.Drawing.Point(103, 20)
        Me.rbGR2.Name = "rbGR2"
        Me.rbGR2.Size = New System.Drawing.Size(74, 28)
        Me.rbGR2.TabIndex = 1
        Me.rbGR2.Text = "Medium"
        Me.rbGR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGR2.UseVisualStyleBackColor = True
        '
        'rbGR1
        '
        Me.rbGR1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGR1.AutoSize = True
        Me.rbGR1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGR1.Checked = True
        Me.rbGR1.Location = New System.Drawing.Point(15, 20)
        Me.rbGR1.Name = "rbGR1"
        Me.rbGR1.Size = New System.Drawing.Size(72, 28)
        Me.rbGR1.TabIndex = 0
        Me.rbGR1.TabStop = True
        Me.rbGR1.Text = "    Flat   "
        Me.rbGR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGR1.UseVisualStyleBackColor = True
        '
        'ButNextLink
        '
        Me.ButNextLink.Enabled = False
        Me.ButNextLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButNextLink.Location = New System.Drawing.Point(687, 14)
        Me.ButNextLink.Name = "ButNextLink"
        Me.ButNextLink.Size = New System.Drawing.Size(129, 81)
        Me.ButNextLink.TabIndex = 440
        Me.ButNextLink.Text = "NEXT LINK"
        Me.ButNextLink.UseVisualStyleBackColor = True
        '
        'rbTR1
        '
        Me.rbTR1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR1.AutoSize = True
        Me.rbTR1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR1.Checked = True
        Me.rbTR1.Location = New System.Drawing.Point(15, 20)
        Me.rbTR1.Name = "rbTR1"
        Me.rbTR1.Size = New System.Drawing.Size(36, 28)
        Me.rbTR1.TabIndex = 0
        Me.rbTR1.TabStop = True
        Me.rbTR1.Text = "VL"
        Me.rbTR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR1.UseVisualStyleBackColor = True
        '
        'tEndDesc
        '
        Me.tEndDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tEndDesc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tEndDesc.FormattingEnabled = True
        Me.tEndDesc.Items.AddRange(New Object() {"X: Intersection ", "EP: End of paved segment", "T: T-Junction ", "SP: Start of paved segment", "TL: T-junction left ", "ST: Start of segment (no node)", "TR: T-Junction right ", "EN: End of segment (no node)", "V: Towns/villages ", "BO: Borders/boundaries", "CP: Change of pavement type", "MX: Maximum segment length used as segment end"})
        Me.tEndDesc.Location = New System.Drawing.Point(576, 350)
        Me.tEndDesc.Name = "tEndDesc"
        Me.tEndDesc.Size = New System.Drawing.Size(189, 26)
        Me.tEndDesc.TabIndex = 449
        '
        'tStartDesc
        '
        Me.tStartDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tStartDesc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStartDesc.FormattingEnabled = True
        Me.tStartDesc.Items.AddRange(New Object() {"X: Intersection ", "EP: End of paved segment", "T: T-Junction ", "SP: Start of paved segment", "TL: T-junction left ", "ST: Start of segment (no node)", "TR: T-Junction right ", "EN: End of segment (no node)", "V: Towns/villages ", "BO: Borders/boundaries", "CP: Change of pavement type", "MX: Maximum segment length used as segment end"})
        Me.tStartDesc.Location = New System.Drawing.Point(190, 350)
        Me.tStartDesc.Name = "tStartDesc"
        Me.tStartDesc.Size = New System.Drawing.Size(207, 26)
        Me.tStartDesc.TabIndex = 448
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(61, 127)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(123, 19)
        Me.Label91.TabIndex = 447
        Me.Label91.Text = "Road Authority"
        '
        'cmbRA
        '
        Me.cmbRA.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cmbRA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRA.FormattingEnabled = True
        Me.cmbRA.Items.AddRange(New Object() {"BUF: Buffalo City Metropolitan Municipality", "CTP: City of Cape Town Metropolitan Municipality", "ECP: Eastern Cape Province", "EKU: Ekurhuleni Metropolitan Municipality", "ETH: eThekwini Metropolitan Municipality", "FSP: Free State Province", "GTP: Gauteng Province", "JHB: City of Johannesburg Metropolitan Municipality", "KZN: Kwazulu Natal", "LPP: Limpopo Province", "MAN: Mangaung Metropolitan Municipality", "MPP: Mpumalanga Province", "NCP: Northern Cape Province", "NMA: Nelson Mandela Bay Metropolitan Municipality", "NWP: North West Province", "TSH: City of Tshwane Metropolitan Municipality", "WCP: Western Cape Province"})
        Me.cmbRA.Location = New System.Drawing.Point(193, 125)
        Me.cmbRA.Name = "cmbRA"
        Me.cmbRA.Size = New System.Drawing.Size(455, 26)
        Me.cmbRA.TabIndex = 446
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rbTR5)
        Me.GroupBox6.Controls.Add(Me.rbTR4)
        Me.GroupBox6.Controls.Add(Me.rbTR3)
        Me.GroupBox6.Controls.Add(Me.rbTR2)
        Me.GroupBox6.Controls.Add(Me.rbTR1)
        Me.GroupBox6.Location = New System.Drawing.Point(803, 179)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(285, 56)
        Me.GroupBox6.TabIndex = 445
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "TRAFFIC"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbRC5)
        Me.GroupBox5.Controls.Add(Me.rbRC4)
        Me.GroupBox5.Controls.Add(Me.rbRC3)
        Me.GroupBox5.Controls.Add(Me.rbRC2)
        Me.GroupBox5.Controls.Add(Me.rbRC1)
        Me.GroupBox5.Location = New System.Drawing.Point(803, 117)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(285, 56)
        Me.GroupBox5.TabIndex = 444
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ROUTE CLASS"
        '
        'rbRC5
        '
        Me.rbRC5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC5.AutoSize = True
        Me.rbRC5.Location = New System.Drawing.Point(239, 20)
        Me.rbRC5.Name = "rbRC5"
        Me.rbRC5.Size = New System.Drawing.Size(34, 28)
        Me.rbRC5.TabIndex = 4
        Me.rbRC5.Text = " 5 "
        Me.rbRC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC5.UseVisualStyleBackColor = True
        '
        'ButPrevLink
        '
        Me.ButPrevLink.Enabled = False
        Me.ButPrevLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPrevLink.Location = New System.Drawing.Point(519, 14)
        Me.ButPrevLink.Name = "ButPrevLink"
        Me.ButPrevLink.Size = New System.Drawing.Size(129, 82)
        Me.ButPrevLink.TabIndex = 441
        Me.ButPrevLink.Text = "PREV LINK"
        Me.ButPrevLink.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.GroupBox22)
        Me.TabPage1.Controls.Add(Me.GroupBox21)
        Me.TabPage1.Controls.Add(Me.tEndDesc)
        Me.TabPage1.Controls.Add(Me.tStartDesc)
        Me.TabPage1.Controls.Add(Me.Label91)
        Me.TabPage1.Controls.Add(Me.cmbRA)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.ButPrevLink)
        Me.TabPage1.Controls.Add(Me.ButNextLink)
        Me.TabPage1.Controls.Add(Me.tLMs)
        Me.TabPage1.Controls.Add(Me.Label90)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.tLink)
        Me.TabPage1.Controls.Add(Me.tLM)
        Me.TabPage1.Controls.Add(Me.tDistrict)
        Me.TabPage1.Controls.Add(Me.butGUI)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.tVillageName)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.tRoadComments)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.tRoadName)
        Me.TabPage1.Controls.Add(Me.lRoadName)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Pavement)
        Me.TabPage1.Controls.Add(Me.tRoadWidth)
        Me.TabPage1.Controls.Add(Me.lDate)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.tAssessor)
        Me.TabPage1.Controls.Add(Me.tEndkm)
        Me.TabPage1.Controls.Add(Me.tRoadNo)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.tStartkm)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label300)
        Me.TabPage1.Controls.Add(Me.Label2000)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  GENERAL  "
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.rbMO3)
        Me.GroupBox22.Controls.Add(Me.rbMO2)
        Me.GroupBox22.Controls.Add(Me.rbMO1)
        Me.GroupBox22.Location = New System.Drawing.Point(803, 424)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(285, 56)
        Me.GroupBox22.TabIndex = 451
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "MOIST"
        '
        'rbMO3
        '
        Me.rbMO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMO3.AutoSize = True
        Me.rbMO3.Location = New System.Drawing.Point(194, 20)
        Me.rbMO3.Name = "rbMO3"
        Me.rbMO3.Size = New System.Drawing.Size(74, 28)
        Me.rbMO3.TabIndex = 2
        Me.rbMO3.Text = "    Dry    "
        Me.rbMO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMO3.UseVisualStyleBackColor = True
        '
        'rbMO2
        '
        Me.rbMO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMO2.AutoSize = True
        Me.rbMO2.Location = New System.Drawing.Point(102, 20)
        Me.rbMO2.Name = "rbMO2"
        Me.rbMO2.Size = New System.Drawing.Size(73, 28)
        Me.rbMO2.TabIndex = 1
        Me.rbMO2.Text = "  Moist  "
        Me.rbMO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMO2.UseVisualStyleBackColor = True
        '
        'rbMO1
        '
        Me.rbMO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMO1.AutoSize = True
        Me.rbMO1.Checked = True
        Me.rbMO1.Location = New System.Drawing.Point(15, 20)
        Me.rbMO1.Name = "rbMO1"
        Me.rbMO1.Size = New System.Drawing.Size(77, 28)
        Me.rbMO1.TabIndex = 0
        Me.rbMO1.TabStop = True
        Me.rbMO1.Text = "    Wet    "
        Me.rbMO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMO1.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.rbRT3)
        Me.GroupBox21.Controls.Add(Me.rbRT2)
        Me.GroupBox21.Controls.Add(Me.rbRT1)
        Me.GroupBox21.Location = New System.Drawing.Point(803, 364)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(285, 56)
        Me.GroupBox21.TabIndex = 450
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "ROAD TYPE"
        '
        'rbRT3
        '
        Me.rbRT3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRT3.AutoSize = True
        Me.rbRT3.Location = New System.Drawing.Point(194, 20)
        Me.rbRT3.Name = "rbRT3"
        Me.rbRT3.Size = New System.Drawing.Size(73, 28)
        Me.rbRT3.TabIndex = 2
        Me.rbRT3.Text = "  Track  "
        Me.rbRT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRT3.UseVisualStyleBackColor = True
        '
        'rbRT2
        '
        Me.rbRT2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRT2.AutoSize = True
        Me.rbRT2.Location = New System.Drawing.Point(102, 20)
        Me.rbRT2.Name = "rbRT2"
        Me.rbRT2.Size = New System.Drawing.Size(72, 28)
        Me.rbRT2.TabIndex = 1
        Me.rbRT2.Text = "  Earth  "
        Me.rbRT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRT2.UseVisualStyleBackColor = True
        '
        'rbRT1
        '
        Me.rbRT1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRT1.AutoSize = True
        Me.rbRT1.Checked = True
        Me.rbRT1.Location = New System.Drawing.Point(15, 20)
        Me.rbRT1.Name = "rbRT1"
        Me.rbRT1.Size = New System.Drawing.Size(74, 28)
        Me.rbRT1.TabIndex = 0
        Me.rbRT1.TabStop = True
        Me.rbRT1.Text = " Gravel "
        Me.rbRT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRT1.UseVisualStyleBackColor = True
        '
        'tLMs
        '
        Me.tLMs.AutoSize = True
        Me.tLMs.BackColor = System.Drawing.Color.Transparent
        Me.tLMs.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLMs.ForeColor = System.Drawing.Color.Red
        Me.tLMs.Location = New System.Drawing.Point(186, 76)
        Me.tLMs.Name = "tLMs"
        Me.tLMs.Size = New System.Drawing.Size(106, 19)
        Me.tLMs.TabIndex = 439
        Me.tLMs.Text = "Not Selected"
        Me.tLMs.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(6, 76)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 19)
        Me.Label90.TabIndex = 390
        Me.Label90.Text = "Link"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(7, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 19)
        Me.Label35.TabIndex = 389
        Me.Label35.Text = "LM"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(7, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 19)
        Me.Label22.TabIndex = 388
        Me.Label22.Text = "District"
        '
        'tLink
        '
        Me.tLink.AutoSize = True
        Me.tLink.BackColor = System.Drawing.Color.Transparent
        Me.tLink.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLink.ForeColor = System.Drawing.Color.Red
        Me.tLink.Location = New System.Drawing.Point(68, 76)
        Me.tLink.Name = "tLink"
        Me.tLink.Size = New System.Drawing.Size(106, 19)
        Me.tLink.TabIndex = 387
        Me.tLink.Text = "Not Selected"
        '
        'tLM
        '
        Me.tLM.AutoSize = True
        Me.tLM.BackColor = System.Drawing.Color.Transparent
        Me.tLM.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLM.ForeColor = System.Drawing.Color.Red
        Me.tLM.Location = New System.Drawing.Point(68, 43)
        Me.tLM.Name = "tLM"
        Me.tLM.Size = New System.Drawing.Size(106, 19)
        Me.tLM.TabIndex = 386
        Me.tLM.Text = "Not Selected"
        '
        'tDistrict
        '
        Me.tDistrict.AutoSize = True
        Me.tDistrict.BackColor = System.Drawing.Color.Transparent
        Me.tDistrict.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tDistrict.ForeColor = System.Drawing.Color.Red
        Me.tDistrict.Location = New System.Drawing.Point(68, 13)
        Me.tDistrict.Name = "tDistrict"
        Me.tDistrict.Size = New System.Drawing.Size(106, 19)
        Me.tDistrict.TabIndex = 385
        Me.tDistrict.Text = "Not Selected"
        '
        'butGUI
        '
        Me.butGUI.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butGUI.Location = New System.Drawing.Point(882, 14)
        Me.butGUI.Name = "butGUI"
        Me.butGUI.Size = New System.Drawing.Size(206, 81)
        Me.butGUI.TabIndex = 384
        Me.butGUI.Text = "GRAPHICAL INTERFACE"
        Me.butGUI.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(664, 279)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(89, 54)
        Me.Button4.TabIndex = 381
        Me.Button4.Text = "Get from GPS"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'tVillageName
        '
        Me.tVillageName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tVillageName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tVillageName.Location = New System.Drawing.Point(193, 166)
        Me.tVillageName.Name = "tVillageName"
        Me.tVillageName.Size = New System.Drawing.Size(455, 26)
        Me.tVillageName.TabIndex = 380
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(4, 168)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(180, 19)
        Me.Label47.TabIndex = 379
        Me.Label47.Text = "Region/Suburb/Village"
        '
        'tRoadComments
        '
        Me.tRoadComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadComments.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadComments.Location = New System.Drawing.Point(193, 252)
        Me.tRoadComments.Name = "tRoadComments"
        Me.tRoadComments.Size = New System.Drawing.Size(455, 26)
        Me.tRoadComments.TabIndex = 377
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(47, 255)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(137, 19)
        Me.Label45.TabIndex = 376
        Me.Label45.Text = "Road Comments"
        '
        'tRoadName
        '
        Me.tRoadName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadName.Location = New System.Drawing.Point(439, 208)
        Me.tRoadName.Name = "tRoadName"
        Me.tRoadName.Size = New System.Drawing.Size(209, 26)
        Me.tRoadName.TabIndex = 375
        '
        'lRoadName
        '
        Me.lRoadName.AutoSize = True
        Me.lRoadName.BackColor = System.Drawing.Color.Transparent
        Me.lRoadName.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lRoadName.Location = New System.Drawing.Point(335, 210)
        Me.lRoadName.Name = "lRoadName"
        Me.lRoadName.Size = New System.Drawing.Size(98, 19)
        Me.lRoadName.TabIndex = 374
        Me.lRoadName.Text = "Road Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 19)
        Me.Label1.TabIndex = 309
        Me.Label1.Text = "Road Number"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(8, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1200, 1)
        Me.Label2.TabIndex = 292
        '
        'Pavement
        '
        Me.Pavement.Controls.Add(Me.cpavesurfage)
        Me.Pavement.Controls.Add(Me.Label54)
        Me.Pavement.Controls.Add(Me.cpavestructage)
        Me.Pavement.Controls.Add(Me.Label52)
        Me.Pavement.Controls.Add(Me.cpavestruct)
        Me.Pavement.Controls.Add(Me.Label17)
        Me.Pavement.Controls.Add(Me.Label3)
        Me.Pavement.Controls.Add(Me.tsection)
        Me.Pavement.Controls.Add(Me.tsegment)
        Me.Pavement.Controls.Add(Me.tsegstartkm)
        Me.Pavement.Controls.Add(Me.Button5)
        Me.Pavement.Controls.Add(Me.Label87)
        Me.Pavement.Controls.Add(Me.tsegendkm)
        Me.Pavement.Controls.Add(Me.Label6)
        Me.Pavement.Controls.Add(Me.Label42)
        Me.Pavement.Controls.Add(Me.Label5)
        Me.Pavement.Controls.Add(Me.ccRoadlistName)
        Me.Pavement.Controls.Add(Me.ccRoadList)
        Me.Pavement.Controls.Add(Me.Label53)
        Me.Pavement.Controls.Add(Me.croadcat)
        Me.Pavement.Controls.Add(Me.Button16)
        Me.Pavement.Controls.Add(Me.Button12)
        Me.Pavement.Controls.Add(Me.Label5345)
        Me.Pavement.Controls.Add(Me.tregion)
        Me.Pavement.Controls.Add(Me.Button9)
        Me.Pavement.Controls.Add(Me.Button17)
        Me.Pavement.Controls.Add(Me.Label6000)
        Me.Pavement.Controls.Add(Me.Button8)
        Me.Pavement.Controls.Add(Me.cclimate)
        Me.Pavement.Controls.Add(Me.Button7)
        Me.Pavement.Controls.Add(Me.Button6)
        Me.Pavement.Controls.Add(Me.ctrafcls)
        Me.Pavement.Controls.Add(Me.Label59)
        Me.Pavement.Controls.Add(Me.Label10)
        Me.Pavement.Controls.Add(Me.Label58)
        Me.Pavement.Controls.Add(Me.troadtype)
        Me.Pavement.Controls.Add(Me.croadcls)
        Me.Pavement.Controls.Add(Me.Label15)
        Me.Pavement.Controls.Add(Me.tshoulderwidth)
        Me.Pavement.Controls.Add(Me.cterrain)
        Me.Pavement.Controls.Add(Me.Label11)
        Me.Pavement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pavement.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pavement.Location = New System.Drawing.Point(1042, 448)
        Me.Pavement.Name = "Pavement"
        Me.Pavement.Size = New System.Drawing.Size(710, 132)
        Me.Pavement.TabIndex = 99
        Me.Pavement.TabStop = False
        Me.Pavement.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 14)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "ROAD TYPE"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(430, 81)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(75, 14)
        Me.Label58.TabIndex = 102
        Me.Label58.Text = "ROAD CLASS"
        Me.Label58.Visible = False
        '
        'troadtype
        '
        Me.troadtype.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.troadtype.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.troadtype.Location = New System.Drawing.Point(155, 75)
        Me.troadtype.Name = "troadtype"
        Me.troadtype.Size = New System.Drawing.Size(100, 20)
        Me.troadtype.TabIndex = 75
        '
        'croadcls
        '
        Me.croadcls.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.croadcls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.croadcls.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.croadcls.FormattingEnabled = True
        Me.croadcls.Items.AddRange(New Object() {"L1", "L2 ", "L3 ", "L4 "})
        Me.croadcls.Location = New System.Drawing.Point(512, 78)
        Me.croadcls.Name = "croadcls"
        Me.croadcls.Size = New System.Drawing.Size(155, 22)
        Me.croadcls.TabIndex = 101
        Me.croadcls.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 14)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "SHOULDER WIDTH"
        '
        'tshoulderwidth
        '
        Me.tshoulderwidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tshoulderwidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tshoulderwidth.Location = New System.Drawing.Point(170, 82)
        Me.tshoulderwidth.Name = "tshoulderwidth"
        Me.tshoulderwidth.Size = New System.Drawing.Size(129, 20)
        Me.tshoulderwidth.TabIndex = 78
        '
        'cterrain
        '
        Me.cterrain.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cterrain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cterrain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cterrain.FormattingEnabled = True
        Me.cterrain.Items.AddRange(New Object() {"F - FLAT", "R - ROLLING", "M - MOUNTAINOUS"})
        Me.cterrain.Location = New System.Drawing.Point(512, 94)
        Me.cterrain.Name = "cterrain"
        Me.cterrain.Size = New System.Drawing.Size(155, 22)
        Me.cterrain.TabIndex = 91
        Me.cterrain.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(452, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 14)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "TERRAIN"
        Me.Label11.Visible = False
        '
        'tRoadWidth
        '
        Me.tRoadWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadWidth.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadWidth.Location = New System.Drawing.Point(576, 390)
        Me.tRoadWidth.Name = "tRoadWidth"
        Me.tRoadWidth.Size = New System.Drawing.Size(82, 26)
        Me.tRoadWidth.TabIndex = 77
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDate.Location = New System.Drawing.Point(577, 449)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(135, 22)
        Me.lDate.TabIndex = 76
        Me.lDate.Text = "DATE"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(523, 451)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 19)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Date"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(441, 396)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 19)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "Road Width (m)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(30, 451)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 19)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "Assessor"
        '
        'tAssessor
        '
        Me.tAssessor.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAssessor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAssessor.Location = New System.Drawing.Point(133, 448)
        Me.tAssessor.Name = "tAssessor"
        Me.tAssessor.Size = New System.Drawing.Size(304, 26)
        Me.tAssessor.TabIndex = 70
        '
        'tEndkm
        '
        Me.tEndkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tEndkm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tEndkm.Location = New System.Drawing.Point(577, 307)
        Me.tEndkm.Name = "tEndkm"
        Me.tEndkm.Size = New System.Drawing.Size(81, 26)
        Me.tEndkm.TabIndex = 64
        '
        'tRoadNo
        '
        Me.tRoadNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadNo.Location = New System.Drawing.Point(193, 208)
        Me.tRoadNo.Name = "tRoadNo"
        Me.tRoadNo.Size = New System.Drawing.Size(100, 26)
        Me.tRoadNo.TabIndex = 62
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
    End Sub

End Class
