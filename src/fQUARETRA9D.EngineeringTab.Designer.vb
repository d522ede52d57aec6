Partial Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9D))
        Me.cpavestructage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpavestructage.FormattingEnabled = True
        Me.cpavestructage.Items.AddRange(New Object() {"N - NEW ( <5 years )", "I - INTERMEDIATE (5 to 15years)", "O - OLD (15 to 25 years)", "V - VERY OLD ( >25 years)"})
        Me.cpavestructage.Location = New System.Drawing.Point(155, 27)
        Me.cpavestructage.Name = "cpavestructage"
        Me.cpavestructage.Size = New System.Drawing.Size(258, 22)
        Me.cpavestructage.TabIndex = 102
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(6, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(155, 14)
        Me.Label52.TabIndex = 101
        Me.Label52.Text = "PAVEMENT STRUCTURAL AGE"
        '
        'cpavestruct
        '
        Me.cpavestruct.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cpavestruct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cpavestruct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpavestruct.FormattingEnabled = True
        Me.cpavestruct.Items.AddRange(New Object() {"PCC - CONCRETE PAVEMENTS", "A - ASPHALT BASE", "B - GRANULAR BASE", "C - CEMENTED BASE (stabilised)"})
        Me.cpavestruct.Location = New System.Drawing.Point(155, 16)
        Me.cpavestruct.Name = "cpavestruct"
        Me.cpavestruct.Size = New System.Drawing.Size(258, 22)
        Me.cpavestruct.TabIndex = 100
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 14)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "PAVEMENT STRUCTURE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 14)
        Me.Label3.TabIndex = 307
        Me.Label3.Text = "Section"
        Me.Label3.Visible = False
        '
        'tsection
        '
        Me.tsection.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsection.Location = New System.Drawing.Point(52, 86)
        Me.tsection.Name = "tsection"
        Me.tsection.Size = New System.Drawing.Size(118, 20)
        Me.tsection.TabIndex = 308
        Me.tsection.Visible = False
        '
        'tsegment
        '
        Me.tsegment.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsegment.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsegment.Location = New System.Drawing.Point(52, 93)
        Me.tsegment.Name = "tsegment"
        Me.tsegment.Size = New System.Drawing.Size(188, 20)
        Me.tsegment.TabIndex = 304
        Me.tsegment.Visible = False
        '
        'tsegstartkm
        '
        Me.tsegstartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsegstartkm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsegstartkm.Location = New System.Drawing.Point(52, 102)
        Me.tsegstartkm.Name = "tsegstartkm"
        Me.tsegstartkm.Size = New System.Drawing.Size(188, 20)
        Me.tsegstartkm.TabIndex = 303
        Me.tsegstartkm.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(415, 69)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(30, 30)
        Me.Button5.TabIndex = 382
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(343, 69)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 14)
        Me.Label87.TabIndex = 383
        Me.Label87.Text = "eg.N2P"
        '
        'tsegendkm
        '
        Me.tsegendkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsegendkm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsegendkm.Location = New System.Drawing.Point(52, 115)
        Me.tsegendkm.Name = "tsegendkm"
        Me.tsegendkm.Size = New System.Drawing.Size(188, 20)
        Me.tsegendkm.TabIndex = 306
        Me.tsegendkm.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 14)
        Me.Label6.TabIndex = 302
        Me.Label6.Text = "Segment No"
        Me.Label6.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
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
        Me.tRoadWidth.Location = New System.Drawing.Point(193, 352)
        Me.tRoadWidth.Name = "tRoadWidth"
        Me.tRoadWidth.Size = New System.Drawing.Size(82, 26)
        Me.tRoadWidth.TabIndex = 77
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDate.Location = New System.Drawing.Point(116, 453)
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
        Me.Label16.Location = New System.Drawing.Point(62, 455)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 19)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Date"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(58, 358)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 19)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "Road Width (m)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(25, 417)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 19)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "Assessor"
        '
        'tAssessor
        '
        Me.tAssessor.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAssessor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAssessor.Location = New System.Drawing.Point(116, 414)
        Me.tAssessor.Name = "tAssessor"
        Me.tAssessor.Size = New System.Drawing.Size(304, 26)
        Me.tAssessor.TabIndex = 70
        '
        'tEndkm
        '
        Me.tEndkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tEndkm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tEndkm.Location = New System.Drawing.Point(577, 272)
        Me.tEndkm.Name = "tEndkm"
        Me.tEndkm.Size = New System.Drawing.Size(81, 26)
        Me.tEndkm.TabIndex = 64
        '
        'tRoadNo
        '
        Me.tRoadNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadNo.Location = New System.Drawing.Point(193, 193)
        Me.tRoadNo.Name = "tRoadNo"
        Me.tRoadNo.Size = New System.Drawing.Size(100, 26)
        Me.tRoadNo.TabIndex = 62
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(435, 313)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(132, 19)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "End Description"
        '
        'tStartkm
        '
        Me.tStartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tStartkm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStartkm.Location = New System.Drawing.Point(193, 272)
        Me.tStartkm.Name = "tStartkm"
        Me.tStartkm.Size = New System.Drawing.Size(84, 26)
        Me.tStartkm.TabIndex = 45
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(500, 273)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 19)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "End km"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(47, 313)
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
        Me.Label2000.Location = New System.Drawing.Point(112, 273)
        Me.Label2000.Name = "Label2000"
        Me.Label2000.Size = New System.Drawing.Size(72, 19)
        Me.Label2000.TabIndex = 38
        Me.Label2000.Text = "Start km"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Azure
        Me.TabPage3.Controls.Add(Me.Label111)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.LF14de)
        Me.TabPage3.Controls.Add(Me.LF13de)
        Me.TabPage3.Controls.Add(Me.LF14d)
        Me.TabPage3.Controls.Add(Me.LF13d)
        Me.TabPage3.Controls.Add(Me.LF12de)
        Me.TabPage3.Controls.Add(Me.LF11de)
        Me.TabPage3.Controls.Add(Me.LF10de)
        Me.TabPage3.Controls.Add(Me.LF9de)
        Me.TabPage3.Controls.Add(Me.LF8de)
        Me.TabPage3.Controls.Add(Me.LF12d)
        Me.TabPage3.Controls.Add(Me.LF11d)
        Me.TabPage3.Controls.Add(Me.LF10d)
        Me.TabPage3.Controls.Add(Me.LF9d)
        Me.TabPage3.Controls.Add(Me.LF8d)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.Button25)
        Me.TabPage3.Controls.Add(Me.Button24)
        Me.TabPage3.Controls.Add(Me.Button23)
        Me.TabPage3.Controls.Add(Me.Button22)
        Me.TabPage3.Controls.Add(Me.Button21)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label77)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.LabelF14)
        Me.TabPage3.Controls.Add(Me.LabelF13)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.LabelF12)
        Me.TabPage3.Controls.Add(Me.LabelF11)
        Me.TabPage3.Controls.Add(Me.LabelF10)
        Me.TabPage3.Controls.Add(Me.LabelF9)
        Me.TabPage3.Controls.Add(Me.LabelF8)
        Me.TabPage3.Controls.Add(Me.bf11d0)
        Me.TabPage3.Controls.Add(Me.bf14e4)
        Me.TabPage3.Controls.Add(Me.bf14e5)
        Me.TabPage3.Controls.Add(Me.bf14e2)
        Me.TabPage3.Controls.Add(Me.bf14e3)
        Me.TabPage3.Controls.Add(Me.bf14e1)
        Me.TabPage3.Controls.Add(Me.bf13e4)
        Me.TabPage3.Controls.Add(Me.bf13e5)
        Me.TabPage3.Controls.Add(Me.bf13e2)
        Me.TabPage3.Controls.Add(Me.bf13e3)
        Me.TabPage3.Controls.Add(Me.bf13e1)
        Me.TabPage3.Controls.Add(Me.bf11e4)
        Me.TabPage3.Controls.Add(Me.bf11e5)
        Me.TabPage3.Controls.Add(Me.bf11e2)
        Me.TabPage3.Controls.Add(Me.bf11e3)
        Me.TabPage3.Controls.Add(Me.bf11e1)
        Me.TabPage3.Controls.Add(Me.bf12e4)
        Me.TabPage3.Controls.Add(Me.bf12e5)
        Me.TabPage3.Controls.Add(Me.bf12e2)
        Me.TabPage3.Controls.Add(Me.bf12e3)
        Me.TabPage3.Controls.Add(Me.bf12e1)
        Me.TabPage3.Controls.Add(Me.bf10e4)
        Me.TabPage3.Controls.Add(Me.bf10e5)
        Me.TabPage3.Controls.Add(Me.bf10e2)
        Me.TabPage3.Controls.Add(Me.bf10e3)
        Me.TabPage3.Controls.Add(Me.bf10e1)
        Me.TabPage3.Controls.Add(Me.bcle4)
        Me.TabPage3.Controls.Add(Me.bcle5)
        Me.TabPage3.Controls.Add(Me.bcle2)
        Me.TabPage3.Controls.Add(Me.bcle3)
        Me.TabPage3.Controls.Add(Me.bcle1)
        Me.TabPage3.Controls.Add(Me.bcbse4)
        Me.TabPage3.Controls.Add(Me.bcbse5)
        Me.TabPage3.Controls.Add(Me.bcbse2)
        Me.TabPage3.Controls.Add(Me.bcbse3)
        Me.TabPage3.Controls.Add(Me.bcbse1)
        Me.TabPage3.Controls.Add(Me.bf14d0)
        Me.TabPage3.Controls.Add(Me.bf13d0)
        Me.TabPage3.Controls.Add(Me.bf14d4)
        Me.TabPage3.Controls.Add(Me.bf14d5)
        Me.TabPage3.Controls.Add(Me.bf14d2)
        Me.TabPage3.Controls.Add(Me.bf14d3)
        Me.TabPage3.Controls.Add(Me.bf14d1)
        Me.TabPage3.Controls.Add(Me.bf13d4)
        Me.TabPage3.Controls.Add(Me.bf13d5)
        Me.TabPage3.Controls.Add(Me.bf13d2)
        Me.TabPage3.Controls.Add(Me.bf13d3)
        Me.TabPage3.Controls.Add(Me.bf13d1)
        Me.TabPage3.Controls.Add(Me.bf12d0)
        Me.TabPage3.Controls.Add(Me.bf11d4)
        Me.TabPage3.Controls.Add(Me.bf11d5)
        Me.TabPage3.Controls.Add(Me.bf11d2)
        Me.TabPage3.Controls.Add(Me.bf11d3)
        Me.TabPage3.Controls.Add(Me.bf11d1)
        Me.TabPage3.Controls.Add(Me.bcld0)
        Me.TabPage3.Controls.Add(Me.bf12d4)
        Me.TabPage3.Controls.Add(Me.bf12d5)
        Me.TabPage3.Controls.Add(Me.bf12d2)
        Me.TabPage3.Controls.Add(Me.bf12d3)
        Me.TabPage3.Controls.Add(Me.bf12d1)
        Me.TabPage3.Controls.Add(Me.bf10d0)
        Me.TabPage3.Controls.Add(Me.bf10d4)
        Me.TabPage3.Controls.Add(Me.bf10d5)
        Me.TabPage3.Controls.Add(Me.bf10d2)
        Me.TabPage3.Controls.Add(Me.bf10d3)
        Me.TabPage3.Controls.Add(Me.bf10d1)
        Me.TabPage3.Controls.Add(Me.bcbsd0)
        Me.TabPage3.Controls.Add(Me.bcld4)
        Me.TabPage3.Controls.Add(Me.bcld5)
        Me.TabPage3.Controls.Add(Me.bcld2)
        Me.TabPage3.Controls.Add(Me.bcld3)
        Me.TabPage3.Controls.Add(Me.bcld1)
        Me.TabPage3.Controls.Add(Me.bcbsd4)
        Me.TabPage3.Controls.Add(Me.bcbsd5)
        Me.TabPage3.Controls.Add(Me.bcbsd2)
        Me.TabPage3.Controls.Add(Me.bcbsd3)
        Me.TabPage3.Controls.Add(Me.bcbsd1)
        Me.TabPage3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "  ENGINEERING "
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(706, 67)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(218, 13)
        Me.Label111.TabIndex = 463
        Me.Label111.Text = "Minor                   Warning                  Severe"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(365, 67)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(218, 13)
        Me.Label110.TabIndex = 462
        Me.Label110.Text = "Minor                   Warning                  Severe"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.cblockstab)
        Me.GroupBox11.Controls.Add(Me.clongslip)
        Me.GroupBox11.Controls.Add(Me.cpatch)
        Me.GroupBox11.Controls.Add(Me.LF16de)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Controls.Add(Me.LF15de)
        Me.GroupBox11.Controls.Add(Me.PictureBox14)
        Me.GroupBox11.Controls.Add(Me.PictureBox13)
        Me.GroupBox11.Controls.Add(Me.PictureBox12)
        Me.GroupBox11.Controls.Add(Me.LF16d)
        Me.GroupBox11.Controls.Add(Me.PictureBox11)
        Me.GroupBox11.Controls.Add(Me.Label79)
        Me.GroupBox11.Controls.Add(Me.LF15d)
        Me.GroupBox11.Controls.Add(Me.chpatchstruct)
        Me.GroupBox11.Controls.Add(Me.chpatchvalleys)
        Me.GroupBox11.Controls.Add(Me.chpatchgradients)
        Me.GroupBox11.Controls.Add(Me.chpatchcuttings)
        Me.GroupBox11.Controls.Add(Me.chpatchgeneral)
        Me.GroupBox11.Controls.Add(Me.Label80)
        Me.GroupBox11.Controls.Add(Me.chfailstruct)
        Me.GroupBox11.Controls.Add(Me.chfailvalleys)
        Me.GroupBox11.Controls.Add(Me.chfailgradients)
        Me.GroupBox11.Controls.Add(Me.chfailcuttings)
        Me.GroupBox11.Controls.Add(Me.chfailgeneral)
        Me.GroupBox11.Controls.Add(Me.Label73)
        Me.GroupBox11.Controls.Add(Me.Button30)
        Me.GroupBox11.Controls.Add(Me.Label84)
        Me.GroupBox11.Controls.Add(Me.Button28)
        Me.GroupBox11.Controls.Add(Me.bf15d1)
        Me.GroupBox11.Controls.Add(Me.bf15d3)
        Me.GroupBox11.Controls.Add(Me.bf15d2)
        Me.GroupBox11.Controls.Add(Me.bf15d5)
        Me.GroupBox11.Controls.Add(Me.bf15d4)
        Me.GroupBox11.Controls.Add(Me.bf15d0)
        Me.GroupBox11.Controls.Add(Me.bf16d1)
        Me.GroupBox11.Controls.Add(Me.bf16d3)
        Me.GroupBox11.Controls.Add(Me.bf16d2)
        Me.GroupBox11.Controls.Add(Me.Label83)
        Me.GroupBox11.Controls.Add(Me.bf16d5)
        Me.GroupBox11.Controls.Add(Me.Label81)
        Me.GroupBox11.Controls.Add(Me.bf16d4)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Controls.Add(Me.bf16d0)
        Me.GroupBox11.Controls.Add(Me.bf15e1)
        Me.GroupBox11.Controls.Add(Me.bf15e3)
        Me.GroupBox11.Controls.Add(Me.bf15e2)
        Me.GroupBox11.Controls.Add(Me.bf15e5)
        Me.GroupBox11.Controls.Add(Me.bf15e4)
        Me.GroupBox11.Controls.Add(Me.bf16e1)
        Me.GroupBox11.Controls.Add(Me.bf16e3)
        Me.GroupBox11.Controls.Add(Me.bf16e2)
        Me.GroupBox11.Controls.Add(Me.bf16e5)
        Me.GroupBox11.Controls.Add(Me.bf16e4)
        Me.GroupBox11.Location = New System.Drawing.Point(1047, 243)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1059, 240)
        Me.GroupBox11.TabIndex = 461
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GroupBox11"
        Me.GroupBox11.Visible = False
        '
        'cblockstab
        '
        Me.cblockstab.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cblockstab.FormattingEnabled = True
        Me.cblockstab.Items.AddRange(New Object() {"N - Narrow", "M - Medium", "L - Large"})
        Me.cblockstab.Location = New System.Drawing.Point(6, 23)
        Me.cblockstab.Name = "cblockstab"
        Me.cblockstab.Size = New System.Drawing.Size(121, 24)
        Me.cblockstab.TabIndex = 406
        '
        'clongslip
        '
        Me.clongslip.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.clongslip.FormattingEnabled = True
        Me.clongslip.Items.AddRange(New Object() {"N - Narrow", "M - Medium", "L - Large"})
        Me.clongslip.Location = New System.Drawing.Point(6, 53)
        Me.clongslip.Name = "clongslip"
        Me.clongslip.Size = New System.Drawing.Size(121, 24)
        Me.clongslip.TabIndex = 407
        '
        'cpatch
        '
        Me.cpatch.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cpatch.FormattingEnabled = True
        Me.cpatch.Items.AddRange(New Object() {"Small <2m²", "Medium =5m²", "Large >10m²"})
        Me.cpatch.Location = New System.Drawing.Point(6, 80)
        Me.cpatch.Name = "cpatch"
        Me.cpatch.Size = New System.Drawing.Size(121, 24)
        Me.cpatch.TabIndex = 408
        '
        'LF16de
        '
        Me.LF16de.AutoSize = True
        Me.LF16de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF16de.Location = New System.Drawing.Point(824, 91)
        Me.LF16de.Name = "LF16de"
        Me.LF16de.Size = New System.Drawing.Size(13, 14)
        Me.LF16de.TabIndex = 459
        Me.LF16de.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 107)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(58, 18)
        Me.Label60.TabIndex = 234
        Me.Label60.Text = "Cracks"
        '
        'LF15de
        '
        Me.LF15de.AutoSize = True
        Me.LF15de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF15de.Location = New System.Drawing.Point(824, 51)
        Me.LF15de.Name = "LF15de"
        Me.LF15de.Size = New System.Drawing.Size(13, 14)
        Me.LF15de.TabIndex = 458
        Me.LF15de.Text = "0"
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(9, 128)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(40, 7)
        Me.PictureBox14.TabIndex = 208
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(55, 127)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(41, 7)
        Me.PictureBox13.TabIndex = 209
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(9, 140)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(48, 7)
        Me.PictureBox12.TabIndex = 210
        Me.PictureBox12.TabStop = False
        '
        'LF16d
        '
        Me.LF16d.AutoSize = True
        Me.LF16d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF16d.Location = New System.Drawing.Point(467, 91)
        Me.LF16d.Name = "LF16d"
        Me.LF16d.Size = New System.Drawing.Size(13, 14)
        Me.LF16d.TabIndex = 454
        Me.LF16d.Text = "0"
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(9, 153)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(58, 7)
        Me.PictureBox11.TabIndex = 211
        Me.PictureBox11.TabStop = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(13, 163)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(83, 18)
        Me.Label79.TabIndex = 312
        Me.Label79.Text = "Occurance"
        '
        'LF15d
        '
        Me.LF15d.AutoSize = True
        Me.LF15d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF15d.Location = New System.Drawing.Point(467, 51)
        Me.LF15d.Name = "LF15d"
        Me.LF15d.Size = New System.Drawing.Size(13, 14)
        Me.LF15d.TabIndex = 452
        Me.LF15d.Text = "0"
        '
        'chpatchstruct
        '
        Me.chpatchstruct.Appearance = System.Windows.Forms.Appearance.Button
        Me.chpatchstruct.AutoSize = True
        Me.chpatchstruct.BackColor = System.Drawing.Color.Silver
        Me.chpatchstruct.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchstruct.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chpatchstruct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chpatchstruct.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chpatchstruct.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchstruct.Location = New System.Drawing.Point(163, 155)
        Me.chpatchstruct.Margin = New System.Windows.Forms.Padding(0)
        Me.chpatchstruct.Name = "chpatchstruct"
        Me.chpatchstruct.Size = New System.Drawing.Size(106, 27)
        Me.chpatchstruct.TabIndex = 412
        Me.chpatchstruct.Text = "STRUCTURES"
        Me.chpatchstruct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chpatchstruct.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chpatchstruct.UseCompatibleTextRendering = True
        Me.chpatchstruct.UseVisualStyleBackColor = False
        '
        'chpatchvalleys
        '
        Me.chpatchvalleys.Appearance = System.Windows.Forms.Appearance.Button
        Me.chpatchvalleys.AutoSize = True
        Me.chpatchvalleys.BackColor = System.Drawing.Color.Silver
        Me.chpatchvalleys.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchvalleys.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chpatchvalleys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chpatchvalleys.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chpatchvalleys.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchvalleys.Location = New System.Drawing.Point(285, 155)
        Me.chpatchvalleys.Margin = New System.Windows.Forms.Padding(0)
        Me.chpatchvalleys.Name = "chpatchvalleys"
        Me.chpatchvalleys.Size = New System.Drawing.Size(74, 27)
        Me.chpatchvalleys.TabIndex = 414
        Me.chpatchvalleys.Text = "VALLEYS"
        Me.chpatchvalleys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chpatchvalleys.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chpatchvalleys.UseCompatibleTextRendering = True
        Me.chpatchvalleys.UseVisualStyleBackColor = False
        '
        'chpatchgradients
        '
        Me.chpatchgradients.Appearance = System.Windows.Forms.Appearance.Button
        Me.chpatchgradients.AutoSize = True
        Me.chpatchgradients.BackColor = System.Drawing.Color.Silver
        Me.chpatchgradients.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchgradients.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chpatchgradients.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chpatchgradients.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chpatchgradients.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchgradients.Location = New System.Drawing.Point(374, 154)
        Me.chpatchgradients.Margin = New System.Windows.Forms.Padding(0)
        Me.chpatchgradients.Name = "chpatchgradients"
        Me.chpatchgradients.Size = New System.Drawing.Size(93, 27)
        Me.chpatchgradients.TabIndex = 415
        Me.chpatchgradients.Text = "GRADIENTS"
        Me.chpatchgradients.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chpatchgradients.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chpatchgradients.UseCompatibleTextRendering = True
        Me.chpatchgradients.UseVisualStyleBackColor = False
        '
        'chpatchcuttings
        '
        Me.chpatchcuttings.Appearance = System.Windows.Forms.Appearance.Button
        Me.chpatchcuttings.AutoSize = True
        Me.chpatchcuttings.BackColor = System.Drawing.Color.Silver
        Me.chpatchcuttings.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchcuttings.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chpatchcuttings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chpatchcuttings.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chpatchcuttings.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchcuttings.Location = New System.Drawing.Point(487, 154)
        Me.chpatchcuttings.Margin = New System.Windows.Forms.Padding(0)
        Me.chpatchcuttings.Name = "chpatchcuttings"
        Me.chpatchcuttings.Size = New System.Drawing.Size(83, 27)
        Me.chpatchcuttings.TabIndex = 416
        Me.chpatchcuttings.Text = "CUTTINGS"
        Me.chpatchcuttings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chpatchcuttings.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chpatchcuttings.UseCompatibleTextRendering = True
        Me.chpatchcuttings.UseVisualStyleBackColor = False
        '
        'chpatchgeneral
        '
        Me.chpatchgeneral.Appearance = System.Windows.Forms.Appearance.Button
        Me.chpatchgeneral.AutoSize = True
        Me.chpatchgeneral.BackColor = System.Drawing.Color.Silver
        Me.chpatchgeneral.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchgeneral.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chpatchgeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chpatchgeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chpatchgeneral.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchgeneral.Location = New System.Drawing.Point(593, 154)
        Me.chpatchgeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.chpatchgeneral.Name = "chpatchgeneral"
        Me.chpatchgeneral.Size = New System.Drawing.Size(79, 27)
        Me.chpatchgeneral.TabIndex = 417
        Me.chpatchgeneral.Text = "GENERAL"
        Me.chpatchgeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chpatchgeneral.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chpatchgeneral.UseCompatibleTextRendering = True
        Me.chpatchgeneral.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(13, 181)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(83, 18)
        Me.Label80.TabIndex = 313
        Me.Label80.Text = "Occurance"
        '
        'chfailstruct
        '
        Me.chfailstruct.Appearance = System.Windows.Forms.Appearance.Button
        Me.chfailstruct.AutoSize = True
        Me.chfailstruct.BackColor = System.Drawing.Color.Silver
        Me.chfailstruct.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailstruct.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chfailstruct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chfailstruct.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chfailstruct.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailstruct.Location = New System.Drawing.Point(164, 171)
        Me.chfailstruct.Margin = New System.Windows.Forms.Padding(0)
        Me.chfailstruct.Name = "chfailstruct"
        Me.chfailstruct.Size = New System.Drawing.Size(106, 27)
        Me.chfailstruct.TabIndex = 418
        Me.chfailstruct.Text = "STRUCTURES"
        Me.chfailstruct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chfailstruct.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chfailstruct.UseCompatibleTextRendering = True
        Me.chfailstruct.UseVisualStyleBackColor = False
        '
        'chfailvalleys
        '
        Me.chfailvalleys.Appearance = System.Windows.Forms.Appearance.Button
        Me.chfailvalleys.AutoSize = True
        Me.chfailvalleys.BackColor = System.Drawing.Color.Silver
        Me.chfailvalleys.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailvalleys.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chfailvalleys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chfailvalleys.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chfailvalleys.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailvalleys.Location = New System.Drawing.Point(285, 171)
        Me.chfailvalleys.Margin = New System.Windows.Forms.Padding(0)
        Me.chfailvalleys.Name = "chfailvalleys"
        Me.chfailvalleys.Size = New System.Drawing.Size(74, 27)
        Me.chfailvalleys.TabIndex = 419
        Me.chfailvalleys.Text = "VALLEYS"
        Me.chfailvalleys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chfailvalleys.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chfailvalleys.UseCompatibleTextRendering = True
        Me.chfailvalleys.UseVisualStyleBackColor = False
        '
        'chfailgradients
        '
        Me.chfailgradients.Appearance = System.Windows.Forms.Appearance.Button
        Me.chfailgradients.AutoSize = True
        Me.chfailgradients.BackColor = System.Drawing.Color.Silver
        Me.chfailgradients.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailgradients.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chfailgradients.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chfailgradients.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chfailgradients.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailgradients.Location = New System.Drawing.Point(374, 171)
        Me.chfailgradients.Margin = New System.Windows.Forms.Padding(0)
        Me.chfailgradients.Name = "chfailgradients"
        Me.chfailgradients.Size = New System.Drawing.Size(93, 27)
        Me.chfailgradients.TabIndex = 420
        Me.chfailgradients.Text = "GRADIENTS"
        Me.chfailgradients.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chfailgradients.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chfailgradients.UseCompatibleTextRendering = True
        Me.chfailgradients.UseVisualStyleBackColor = False
        '
        'chfailcuttings
        '
        Me.chfailcuttings.Appearance = System.Windows.Forms.Appearance.Button
        Me.chfailcuttings.AutoSize = True
        Me.chfailcuttings.BackColor = System.Drawing.Color.Silver
        Me.chfailcuttings.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailcuttings.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chfailcuttings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chfailcuttings.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chfailcuttings.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailcuttings.Location = New System.Drawing.Point(487, 171)
        Me.chfailcuttings.Margin = New System.Windows.Forms.Padding(0)
        Me.chfailcuttings.Name = "chfailcuttings"
        Me.chfailcuttings.Size = New System.Drawing.Size(83, 27)
        Me.chfailcuttings.TabIndex = 421
        Me.chfailcuttings.Text = "CUTTINGS"
        Me.chfailcuttings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chfailcuttings.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chfailcuttings.UseCompatibleTextRendering = True
        Me.chfailcuttings.UseVisualStyleBackColor = False
        '
        'chfailgeneral
        '
        Me.chfailgeneral.Appearance = System.Windows.Forms.Appearance.Button
        Me.chfailgeneral.AutoSize = True
        Me.chfailgeneral.BackColor = System.Drawing.Color.Silver
        Me.chfailgeneral.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailgeneral.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chfailgeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chfailgeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chfailgeneral.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chfailgeneral.Location = New System.Drawing.Point(593, 171)
        Me.chfailgeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.chfailgeneral.Name = "chfailgeneral"
        Me.chfailgeneral.Size = New System.Drawing.Size(79, 27)
        Me.chfailgeneral.TabIndex = 422
        Me.chfailgeneral.Text = "GENERAL"
        Me.chfailgeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chfailgeneral.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chfailgeneral.UseCompatibleTextRendering = True
        Me.chfailgeneral.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 217)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(94, 18)
        Me.Label73.TabIndex = 245
        Me.Label73.Text = "Deformation"
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(499, 84)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 28)
        Me.Button30.TabIndex = 439
        Me.Button30.Text = "?"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Azure
        Me.Label84.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(13, 89)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(129, 18)
        Me.Label84.TabIndex = 409
        Me.Label84.Text = "Failures/Potholes"
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(499, 44)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 28)
        Me.Button28.TabIndex = 438
        Me.Button28.Text = "?"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'bf15d1
        '
        Me.bf15d1.Image = CType(resources.GetObject("bf15d1.Image"), System.Drawing.Image)
        Me.bf15d1.Location = New System.Drawing.Point(236, 44)
        Me.bf15d1.Name = "bf15d1"
        Me.bf15d1.Size = New System.Drawing.Size(28, 28)
        Me.bf15d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d1.TabIndex = 270
        Me.bf15d1.TabStop = False
        '
        'bf15d3
        '
        Me.bf15d3.Image = CType(resources.GetObject("bf15d3.Image"), System.Drawing.Image)
        Me.bf15d3.Location = New System.Drawing.Point(327, 44)
        Me.bf15d3.Name = "bf15d3"
        Me.bf15d3.Size = New System.Drawing.Size(28, 28)
        Me.bf15d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d3.TabIndex = 271
        Me.bf15d3.TabStop = False
        '
        'bf15d2
        '
        Me.bf15d2.Image = CType(resources.GetObject("bf15d2.Image"), System.Drawing.Image)
        Me.bf15d2.Location = New System.Drawing.Point(281, 44)
        Me.bf15d2.Name = "bf15d2"
        Me.bf15d2.Size = New System.Drawing.Size(28, 28)
    End Sub
End Class
