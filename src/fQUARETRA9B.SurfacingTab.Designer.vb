Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9B))
        Me.GroupBox7.Text = "Texture"
        '
        'rbTEX4
        '
        Me.rbTEX4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTEX4.AutoSize = True
        Me.rbTEX4.Location = New System.Drawing.Point(235, 22)
        Me.rbTEX4.Name = "rbTEX4"
        Me.rbTEX4.Size = New System.Drawing.Size(65, 27)
        Me.rbTEX4.TabIndex = 4
        Me.rbTEX4.Text = "Varying"
        Me.rbTEX4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTEX4.UseVisualStyleBackColor = True
        '
        'rbTEX3
        '
        Me.rbTEX3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTEX3.AutoSize = True
        Me.rbTEX3.Location = New System.Drawing.Point(166, 22)
        Me.rbTEX3.Name = "rbTEX3"
        Me.rbTEX3.Size = New System.Drawing.Size(62, 27)
        Me.rbTEX3.TabIndex = 2
        Me.rbTEX3.Text = "  Fine  "
        Me.rbTEX3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTEX3.UseVisualStyleBackColor = True
        '
        'rbTEX2
        '
        Me.rbTEX2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTEX2.AutoSize = True
        Me.rbTEX2.Location = New System.Drawing.Point(88, 22)
        Me.rbTEX2.Name = "rbTEX2"
        Me.rbTEX2.Size = New System.Drawing.Size(69, 27)
        Me.rbTEX2.TabIndex = 1
        Me.rbTEX2.Text = "Medium"
        Me.rbTEX2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTEX2.UseVisualStyleBackColor = True
        '
        'rbTEX1
        '
        Me.rbTEX1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTEX1.AutoSize = True
        Me.rbTEX1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTEX1.Checked = True
        Me.rbTEX1.Location = New System.Drawing.Point(15, 22)
        Me.rbTEX1.Name = "rbTEX1"
        Me.rbTEX1.Size = New System.Drawing.Size(66, 27)
        Me.rbTEX1.TabIndex = 0
        Me.rbTEX1.TabStop = True
        Me.rbTEX1.Text = "Coarse"
        Me.rbTEX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTEX1.UseVisualStyleBackColor = True
        '
        'LF7de
        '
        Me.LF7de.AutoSize = True
        Me.LF7de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF7de.Location = New System.Drawing.Point(959, 406)
        Me.LF7de.Name = "LF7de"
        Me.LF7de.Size = New System.Drawing.Size(13, 14)
        Me.LF7de.TabIndex = 295
        Me.LF7de.Text = "0"
        '
        'LF6de
        '
        Me.LF6de.AutoSize = True
        Me.LF6de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF6de.Location = New System.Drawing.Point(960, 330)
        Me.LF6de.Name = "LF6de"
        Me.LF6de.Size = New System.Drawing.Size(13, 14)
        Me.LF6de.TabIndex = 294
        Me.LF6de.Text = "0"
        '
        'LF5de
        '
        Me.LF5de.AutoSize = True
        Me.LF5de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF5de.Location = New System.Drawing.Point(959, 368)
        Me.LF5de.Name = "LF5de"
        Me.LF5de.Size = New System.Drawing.Size(13, 14)
        Me.LF5de.TabIndex = 293
        Me.LF5de.Text = "0"
        '
        'LF4de
        '
        Me.LF4de.AutoSize = True
        Me.LF4de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4de.Location = New System.Drawing.Point(959, 292)
        Me.LF4de.Name = "LF4de"
        Me.LF4de.Size = New System.Drawing.Size(13, 14)
        Me.LF4de.TabIndex = 292
        Me.LF4de.Text = "0"
        '
        'LF3de
        '
        Me.LF3de.AutoSize = True
        Me.LF3de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3de.Location = New System.Drawing.Point(959, 216)
        Me.LF3de.Name = "LF3de"
        Me.LF3de.Size = New System.Drawing.Size(13, 14)
        Me.LF3de.TabIndex = 291
        Me.LF3de.Text = "0"
        '
        'LF7d
        '
        Me.LF7d.AutoSize = True
        Me.LF7d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF7d.Location = New System.Drawing.Point(602, 406)
        Me.LF7d.Name = "LF7d"
        Me.LF7d.Size = New System.Drawing.Size(13, 14)
        Me.LF7d.TabIndex = 290
        Me.LF7d.Text = "0"
        '
        'LF6d
        '
        Me.LF6d.AutoSize = True
        Me.LF6d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF6d.Location = New System.Drawing.Point(603, 330)
        Me.LF6d.Name = "LF6d"
        Me.LF6d.Size = New System.Drawing.Size(13, 14)
        Me.LF6d.TabIndex = 289
        Me.LF6d.Text = "0"
        '
        'LF5d
        '
        Me.LF5d.AutoSize = True
        Me.LF5d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF5d.Location = New System.Drawing.Point(602, 368)
        Me.LF5d.Name = "LF5d"
        Me.LF5d.Size = New System.Drawing.Size(13, 14)
        Me.LF5d.TabIndex = 288
        Me.LF5d.Text = "0"
        '
        'LF4d
        '
        Me.LF4d.AutoSize = True
        Me.LF4d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4d.Location = New System.Drawing.Point(602, 292)
        Me.LF4d.Name = "LF4d"
        Me.LF4d.Size = New System.Drawing.Size(13, 14)
        Me.LF4d.TabIndex = 287
        Me.LF4d.Text = "0"
        '
        'LF3d
        '
        Me.LF3d.AutoSize = True
        Me.LF3d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3d.Location = New System.Drawing.Point(602, 216)
        Me.LF3d.Name = "LF3d"
        Me.LF3d.Size = New System.Drawing.Size(13, 14)
        Me.LF3d.TabIndex = 286
        Me.LF3d.Text = "0"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(943, 98)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 28)
        Me.Button20.TabIndex = 285
        Me.Button20.Text = "?"
        Me.Button20.UseVisualStyleBackColor = False
        Me.Button20.Visible = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(943, 30)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 28)
        Me.Button19.TabIndex = 284
        Me.Button19.Text = "?"
        Me.Button19.UseVisualStyleBackColor = False
        Me.Button19.Visible = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(445, 50)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(28, 28)
        Me.Button18.TabIndex = 283
        Me.Button18.Text = "?"
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(633, 398)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(28, 28)
        Me.Button15.TabIndex = 282
        Me.Button15.Text = "?"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Button15.Visible = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(634, 322)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(28, 28)
        Me.Button14.TabIndex = 281
        Me.Button14.Text = "?"
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(633, 360)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(28, 28)
        Me.Button13.TabIndex = 280
        Me.Button13.Text = "?"
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button13.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(633, 284)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 28)
        Me.Button11.TabIndex = 279
        Me.Button11.Text = "?"
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(633, 208)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 28)
        Me.Button10.TabIndex = 278
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'butsdse4
        '
        Me.butsdse4.Image = CType(resources.GetObject("butsdse4.Image"), System.Drawing.Image)
        Me.butsdse4.Location = New System.Drawing.Point(849, 436)
        Me.butsdse4.Name = "butsdse4"
        Me.butsdse4.Size = New System.Drawing.Size(30, 30)
        Me.butsdse4.TabIndex = 476
        Me.butsdse4.TabStop = False
        '
        'butsdse5
        '
        Me.butsdse5.Image = CType(resources.GetObject("butsdse5.Image"), System.Drawing.Image)
        Me.butsdse5.Location = New System.Drawing.Point(899, 436)
        Me.butsdse5.Name = "butsdse5"
        Me.butsdse5.Size = New System.Drawing.Size(30, 30)
        Me.butsdse5.TabIndex = 475
        Me.butsdse5.TabStop = False
        '
        'butsdse2
        '
        Me.butsdse2.Image = CType(resources.GetObject("butsdse2.Image"), System.Drawing.Image)
        Me.butsdse2.Location = New System.Drawing.Point(756, 436)
        Me.butsdse2.Name = "butsdse2"
        Me.butsdse2.Size = New System.Drawing.Size(30, 30)
        Me.butsdse2.TabIndex = 474
        Me.butsdse2.TabStop = False
        '
        'butsdse3
        '
        Me.butsdse3.Image = CType(resources.GetObject("butsdse3.Image"), System.Drawing.Image)
        Me.butsdse3.Location = New System.Drawing.Point(802, 436)
        Me.butsdse3.Name = "butsdse3"
        Me.butsdse3.Size = New System.Drawing.Size(30, 30)
        Me.butsdse3.TabIndex = 473
        Me.butsdse3.TabStop = False
        '
        'butsdse1
        '
        Me.butsdse1.Image = CType(resources.GetObject("butsdse1.Image"), System.Drawing.Image)
        Me.butsdse1.Location = New System.Drawing.Point(711, 436)
        Me.butsdse1.Name = "butsdse1"
        Me.butsdse1.Size = New System.Drawing.Size(30, 30)
        Me.butsdse1.TabIndex = 472
        Me.butsdse1.TabStop = False
        '
        'butsdsd4
        '
        Me.butsdsd4.Image = CType(resources.GetObject("butsdsd4.Image"), System.Drawing.Image)
        Me.butsdsd4.Location = New System.Drawing.Point(503, 436)
        Me.butsdsd4.Name = "butsdsd4"
        Me.butsdsd4.Size = New System.Drawing.Size(30, 30)
        Me.butsdsd4.TabIndex = 471
        Me.butsdsd4.TabStop = False
        '
        'butsdsd5
        '
        Me.butsdsd5.Image = CType(resources.GetObject("butsdsd5.Image"), System.Drawing.Image)
        Me.butsdsd5.Location = New System.Drawing.Point(552, 436)
        Me.butsdsd5.Name = "butsdsd5"
        Me.butsdsd5.Size = New System.Drawing.Size(30, 30)
        Me.butsdsd5.TabIndex = 470
        Me.butsdsd5.TabStop = False
        '
        'butsdsd2
        '
        Me.butsdsd2.Image = CType(resources.GetObject("butsdsd2.Image"), System.Drawing.Image)
        Me.butsdsd2.Location = New System.Drawing.Point(416, 436)
        Me.butsdsd2.Name = "butsdsd2"
        Me.butsdsd2.Size = New System.Drawing.Size(30, 30)
        Me.butsdsd2.TabIndex = 469
        Me.butsdsd2.TabStop = False
        '
        'butsdsd3
        '
        Me.butsdsd3.Image = CType(resources.GetObject("butsdsd3.Image"), System.Drawing.Image)
        Me.butsdsd3.Location = New System.Drawing.Point(461, 436)
        Me.butsdsd3.Name = "butsdsd3"
        Me.butsdsd3.Size = New System.Drawing.Size(30, 30)
        Me.butsdsd3.TabIndex = 468
        Me.butsdsd3.TabStop = False
        '
        'butsdsd1
        '
        Me.butsdsd1.Image = CType(resources.GetObject("butsdsd1.Image"), System.Drawing.Image)
        Me.butsdsd1.Location = New System.Drawing.Point(371, 436)
        Me.butsdsd1.Name = "butsdsd1"
        Me.butsdsd1.Size = New System.Drawing.Size(30, 30)
        Me.butsdsd1.TabIndex = 467
        Me.butsdsd1.TabStop = False
        '
        'butsdsd0
        '
        Me.butsdsd0.Image = CType(resources.GetObject("butsdsd0.Image"), System.Drawing.Image)
        Me.butsdsd0.Location = New System.Drawing.Point(302, 436)
        Me.butsdsd0.Name = "butsdsd0"
        Me.butsdsd0.Size = New System.Drawing.Size(30, 30)
        Me.butsdsd0.TabIndex = 466
        Me.butsdsd0.TabStop = False
        '
        'butspe4
        '
        Me.butspe4.Image = CType(resources.GetObject("butspe4.Image"), System.Drawing.Image)
        Me.butspe4.Location = New System.Drawing.Point(849, 246)
        Me.butspe4.Name = "butspe4"
        Me.butspe4.Size = New System.Drawing.Size(30, 30)
        Me.butspe4.TabIndex = 461
        Me.butspe4.TabStop = False
        '
        'butspe5
        '
        Me.butspe5.Image = CType(resources.GetObject("butspe5.Image"), System.Drawing.Image)
        Me.butspe5.Location = New System.Drawing.Point(899, 246)
        Me.butspe5.Name = "butspe5"
        Me.butspe5.Size = New System.Drawing.Size(30, 30)
        Me.butspe5.TabIndex = 460
        Me.butspe5.TabStop = False
        '
        'butspe2
        '
        Me.butspe2.Image = CType(resources.GetObject("butspe2.Image"), System.Drawing.Image)
        Me.butspe2.Location = New System.Drawing.Point(756, 246)
        Me.butspe2.Name = "butspe2"
        Me.butspe2.Size = New System.Drawing.Size(30, 30)
        Me.butspe2.TabIndex = 459
        Me.butspe2.TabStop = False
        '
        'butspe3
        '
        Me.butspe3.Image = CType(resources.GetObject("butspe3.Image"), System.Drawing.Image)
        Me.butspe3.Location = New System.Drawing.Point(802, 246)
        Me.butspe3.Name = "butspe3"
        Me.butspe3.Size = New System.Drawing.Size(30, 30)
        Me.butspe3.TabIndex = 458
        Me.butspe3.TabStop = False
        '
        'butspe1
        '
        Me.butspe1.Image = CType(resources.GetObject("butspe1.Image"), System.Drawing.Image)
        Me.butspe1.Location = New System.Drawing.Point(711, 246)
        Me.butspe1.Name = "butspe1"
        Me.butspe1.Size = New System.Drawing.Size(30, 30)
        Me.butspe1.TabIndex = 457
        Me.butspe1.TabStop = False
        '
        'butspd4
        '
        Me.butspd4.Image = CType(resources.GetObject("butspd4.Image"), System.Drawing.Image)
        Me.butspd4.Location = New System.Drawing.Point(503, 246)
        Me.butspd4.Name = "butspd4"
        Me.butspd4.Size = New System.Drawing.Size(30, 30)
        Me.butspd4.TabIndex = 456
        Me.butspd4.TabStop = False
        '
        'butspd5
        '
        Me.butspd5.Image = CType(resources.GetObject("butspd5.Image"), System.Drawing.Image)
        Me.butspd5.Location = New System.Drawing.Point(552, 246)
        Me.butspd5.Name = "butspd5"
        Me.butspd5.Size = New System.Drawing.Size(30, 30)
        Me.butspd5.TabIndex = 455
        Me.butspd5.TabStop = False
        '
        'butspd2
        '
        Me.butspd2.Image = CType(resources.GetObject("butspd2.Image"), System.Drawing.Image)
        Me.butspd2.Location = New System.Drawing.Point(416, 246)
        Me.butspd2.Name = "butspd2"
        Me.butspd2.Size = New System.Drawing.Size(30, 30)
        Me.butspd2.TabIndex = 454
        Me.butspd2.TabStop = False
        '
        'butspd3
        '
        Me.butspd3.Image = CType(resources.GetObject("butspd3.Image"), System.Drawing.Image)
        Me.butspd3.Location = New System.Drawing.Point(461, 246)
        Me.butspd3.Name = "butspd3"
        Me.butspd3.Size = New System.Drawing.Size(30, 30)
        Me.butspd3.TabIndex = 453
        Me.butspd3.TabStop = False
        '
        'butspd1
        '
        Me.butspd1.Image = CType(resources.GetObject("butspd1.Image"), System.Drawing.Image)
        Me.butspd1.Location = New System.Drawing.Point(371, 246)
        Me.butspd1.Name = "butspd1"
        Me.butspd1.Size = New System.Drawing.Size(30, 30)
        Me.butspd1.TabIndex = 452
        Me.butspd1.TabStop = False
        '
        'butspd0
        '
        Me.butspd0.Image = CType(resources.GetObject("butspd0.Image"), System.Drawing.Image)
        Me.butspd0.Location = New System.Drawing.Point(302, 246)
        Me.butspd0.Name = "butspd0"
        Me.butspd0.Size = New System.Drawing.Size(30, 30)
        Me.butspd0.TabIndex = 451
        Me.butspd0.TabStop = False
        '
        'butsbce4
        '
        Me.butsbce4.Image = CType(resources.GetObject("butsbce4.Image"), System.Drawing.Image)
        Me.butsbce4.Location = New System.Drawing.Point(850, 322)
        Me.butsbce4.Name = "butsbce4"
        Me.butsbce4.Size = New System.Drawing.Size(30, 30)
        Me.butsbce4.TabIndex = 124
        Me.butsbce4.TabStop = False
        '
        'butsbce5
        '
        Me.butsbce5.Image = CType(resources.GetObject("butsbce5.Image"), System.Drawing.Image)
        Me.butsbce5.Location = New System.Drawing.Point(900, 322)
        Me.butsbce5.Name = "butsbce5"
        Me.butsbce5.Size = New System.Drawing.Size(30, 30)
        Me.butsbce5.TabIndex = 123
        Me.butsbce5.TabStop = False
        '
        'butsbce2
        '
        Me.butsbce2.Image = CType(resources.GetObject("butsbce2.Image"), System.Drawing.Image)
        Me.butsbce2.Location = New System.Drawing.Point(757, 322)
        Me.butsbce2.Name = "butsbce2"
        Me.butsbce2.Size = New System.Drawing.Size(30, 30)
        Me.butsbce2.TabIndex = 122
        Me.butsbce2.TabStop = False
        '
        'butsbce3
        '
        Me.butsbce3.Image = CType(resources.GetObject("butsbce3.Image"), System.Drawing.Image)
        Me.butsbce3.Location = New System.Drawing.Point(803, 322)
        Me.butsbce3.Name = "butsbce3"
        Me.butsbce3.Size = New System.Drawing.Size(30, 30)
        Me.butsbce3.TabIndex = 121
        Me.butsbce3.TabStop = False
        '
        'butsbce1
        '
        Me.butsbce1.Image = CType(resources.GetObject("butsbce1.Image"), System.Drawing.Image)
        Me.butsbce1.Location = New System.Drawing.Point(712, 322)
        Me.butsbce1.Name = "butsbce1"
        Me.butsbce1.Size = New System.Drawing.Size(30, 30)
        Me.butsbce1.TabIndex = 120
        Me.butsbce1.TabStop = False
        '
        'butsbcd4
        '
        Me.butsbcd4.Image = CType(resources.GetObject("butsbcd4.Image"), System.Drawing.Image)
        Me.butsbcd4.Location = New System.Drawing.Point(504, 322)
        Me.butsbcd4.Name = "butsbcd4"
        Me.butsbcd4.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd4.TabIndex = 119
        Me.butsbcd4.TabStop = False
        '
        'butsbcd5
        '
        Me.butsbcd5.Image = CType(resources.GetObject("butsbcd5.Image"), System.Drawing.Image)
        Me.butsbcd5.Location = New System.Drawing.Point(553, 322)
        Me.butsbcd5.Name = "butsbcd5"
        Me.butsbcd5.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd5.TabIndex = 118
        Me.butsbcd5.TabStop = False
        '
        'butsbcd2
        '
        Me.butsbcd2.Image = CType(resources.GetObject("butsbcd2.Image"), System.Drawing.Image)
        Me.butsbcd2.Location = New System.Drawing.Point(417, 322)
        Me.butsbcd2.Name = "butsbcd2"
        Me.butsbcd2.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd2.TabIndex = 117
        Me.butsbcd2.TabStop = False
        '
        'butsbcd3
        '
        Me.butsbcd3.Image = CType(resources.GetObject("butsbcd3.Image"), System.Drawing.Image)
        Me.butsbcd3.Location = New System.Drawing.Point(462, 322)
        Me.butsbcd3.Name = "butsbcd3"
        Me.butsbcd3.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd3.TabIndex = 116
        Me.butsbcd3.TabStop = False
        '
        'butsbcd1
        '
        Me.butsbcd1.Image = CType(resources.GetObject("butsbcd1.Image"), System.Drawing.Image)
        Me.butsbcd1.Location = New System.Drawing.Point(372, 322)
        Me.butsbcd1.Name = "butsbcd1"
        Me.butsbcd1.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd1.TabIndex = 115
        Me.butsbcd1.TabStop = False
        '
        'butsbcd0
        '
        Me.butsbcd0.Image = CType(resources.GetObject("butsbcd0.Image"), System.Drawing.Image)
        Me.butsbcd0.Location = New System.Drawing.Point(303, 322)
        Me.butsbcd0.Name = "butsbcd0"
        Me.butsbcd0.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd0.TabIndex = 114
        Me.butsbcd0.TabStop = False
        '
        'butsbfe4
        '
        Me.butsbfe4.Image = CType(resources.GetObject("butsbfe4.Image"), System.Drawing.Image)
        Me.butsbfe4.Location = New System.Drawing.Point(849, 398)
        Me.butsbfe4.Name = "butsbfe4"
        Me.butsbfe4.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe4.TabIndex = 113
        Me.butsbfe4.TabStop = False
        '
        'butsbfe5
        '
        Me.butsbfe5.Image = CType(resources.GetObject("butsbfe5.Image"), System.Drawing.Image)
        Me.butsbfe5.Location = New System.Drawing.Point(899, 398)
        Me.butsbfe5.Name = "butsbfe5"
        Me.butsbfe5.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe5.TabIndex = 112
        Me.butsbfe5.TabStop = False
        '
        'butsbfe2
        '
        Me.butsbfe2.Image = CType(resources.GetObject("butsbfe2.Image"), System.Drawing.Image)
        Me.butsbfe2.Location = New System.Drawing.Point(756, 398)
        Me.butsbfe2.Name = "butsbfe2"
        Me.butsbfe2.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe2.TabIndex = 111
        Me.butsbfe2.TabStop = False
        '
        'butsbfe3
        '
        Me.butsbfe3.Image = CType(resources.GetObject("butsbfe3.Image"), System.Drawing.Image)
        Me.butsbfe3.Location = New System.Drawing.Point(802, 398)
        Me.butsbfe3.Name = "butsbfe3"
        Me.butsbfe3.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe3.TabIndex = 110
        Me.butsbfe3.TabStop = False
        '
        'butsbfe1
        '
        Me.butsbfe1.Image = CType(resources.GetObject("butsbfe1.Image"), System.Drawing.Image)
        Me.butsbfe1.Location = New System.Drawing.Point(711, 398)
        Me.butsbfe1.Name = "butsbfe1"
        Me.butsbfe1.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe1.TabIndex = 109
        Me.butsbfe1.TabStop = False
        '
        'butsbfd4
        '
        Me.butsbfd4.Image = CType(resources.GetObject("butsbfd4.Image"), System.Drawing.Image)
        Me.butsbfd4.Location = New System.Drawing.Point(504, 398)
        Me.butsbfd4.Name = "butsbfd4"
        Me.butsbfd4.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd4.TabIndex = 108
        Me.butsbfd4.TabStop = False
        '
        'butsbfd5
        '
        Me.butsbfd5.Image = CType(resources.GetObject("butsbfd5.Image"), System.Drawing.Image)
        Me.butsbfd5.Location = New System.Drawing.Point(553, 398)
        Me.butsbfd5.Name = "butsbfd5"
        Me.butsbfd5.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd5.TabIndex = 107
        Me.butsbfd5.TabStop = False
        '
        'butsbfd2
        '
        Me.butsbfd2.Image = CType(resources.GetObject("butsbfd2.Image"), System.Drawing.Image)
        Me.butsbfd2.Location = New System.Drawing.Point(417, 398)
        Me.butsbfd2.Name = "butsbfd2"
        Me.butsbfd2.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd2.TabIndex = 106
        Me.butsbfd2.TabStop = False
        '
        'butsbfd3
        '
        Me.butsbfd3.Image = CType(resources.GetObject("butsbfd3.Image"), System.Drawing.Image)
        Me.butsbfd3.Location = New System.Drawing.Point(462, 398)
        Me.butsbfd3.Name = "butsbfd3"
        Me.butsbfd3.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd3.TabIndex = 105
        Me.butsbfd3.TabStop = False
        '
        'butsbfd1
        '
        Me.butsbfd1.Image = CType(resources.GetObject("butsbfd1.Image"), System.Drawing.Image)
        Me.butsbfd1.Location = New System.Drawing.Point(372, 398)
        Me.butsbfd1.Name = "butsbfd1"
        Me.butsbfd1.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd1.TabIndex = 104
        Me.butsbfd1.TabStop = False
        '
        'butsbfd0
        '
        Me.butsbfd0.Image = CType(resources.GetObject("butsbfd0.Image"), System.Drawing.Image)
        Me.butsbfd0.Location = New System.Drawing.Point(302, 398)
        Me.butsbfd0.Name = "butsbfd0"
        Me.butsbfd0.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd0.TabIndex = 103
        Me.butsbfd0.TabStop = False
        '
        'butsale4
        '
        Me.butsale4.Image = CType(resources.GetObject("butsale4.Image"), System.Drawing.Image)
        Me.butsale4.Location = New System.Drawing.Point(849, 360)
        Me.butsale4.Name = "butsale4"
        Me.butsale4.Size = New System.Drawing.Size(30, 30)
        Me.butsale4.TabIndex = 102
        Me.butsale4.TabStop = False
        '
        'butsale5
        '
        Me.butsale5.Image = CType(resources.GetObject("butsale5.Image"), System.Drawing.Image)
        Me.butsale5.Location = New System.Drawing.Point(899, 360)
        Me.butsale5.Name = "butsale5"
        Me.butsale5.Size = New System.Drawing.Size(30, 30)
        Me.butsale5.TabIndex = 101
        Me.butsale5.TabStop = False
        '
        'butsale2
        '
        Me.butsale2.Image = CType(resources.GetObject("butsale2.Image"), System.Drawing.Image)
        Me.butsale2.Location = New System.Drawing.Point(756, 360)
        Me.butsale2.Name = "butsale2"
        Me.butsale2.Size = New System.Drawing.Size(30, 30)
        Me.butsale2.TabIndex = 100
        Me.butsale2.TabStop = False
        '
        'butsale3
        '
        Me.butsale3.Image = CType(resources.GetObject("butsale3.Image"), System.Drawing.Image)
        Me.butsale3.Location = New System.Drawing.Point(802, 360)
        Me.butsale3.Name = "butsale3"
        Me.butsale3.Size = New System.Drawing.Size(30, 30)
        Me.butsale3.TabIndex = 99
        Me.butsale3.TabStop = False
        '
        'butsale1
        '
        Me.butsale1.Image = CType(resources.GetObject("butsale1.Image"), System.Drawing.Image)
        Me.butsale1.Location = New System.Drawing.Point(711, 360)
        Me.butsale1.Name = "butsale1"
        Me.butsale1.Size = New System.Drawing.Size(30, 30)
        Me.butsale1.TabIndex = 98
        Me.butsale1.TabStop = False
        '
        'butsald4
        '
        Me.butsald4.Image = CType(resources.GetObject("butsald4.Image"), System.Drawing.Image)
        Me.butsald4.Location = New System.Drawing.Point(503, 360)
        Me.butsald4.Name = "butsald4"
        Me.butsald4.Size = New System.Drawing.Size(30, 30)
        Me.butsald4.TabIndex = 97
        Me.butsald4.TabStop = False
        '
        'butsald5
        '
        Me.butsald5.Image = CType(resources.GetObject("butsald5.Image"), System.Drawing.Image)
        Me.butsald5.Location = New System.Drawing.Point(552, 360)
        Me.butsald5.Name = "butsald5"
        Me.butsald5.Size = New System.Drawing.Size(30, 30)
        Me.butsald5.TabIndex = 96
        Me.butsald5.TabStop = False
        '
        'butsald2
        '
        Me.butsald2.Image = CType(resources.GetObject("butsald2.Image"), System.Drawing.Image)
        Me.butsald2.Location = New System.Drawing.Point(416, 360)
        Me.butsald2.Name = "butsald2"
        Me.butsald2.Size = New System.Drawing.Size(30, 30)
        Me.butsald2.TabIndex = 95
        Me.butsald2.TabStop = False
        '
        'butsald3
        '
        Me.butsald3.Image = CType(resources.GetObject("butsald3.Image"), System.Drawing.Image)
        Me.butsald3.Location = New System.Drawing.Point(461, 360)
        Me.butsald3.Name = "butsald3"
        Me.butsald3.Size = New System.Drawing.Size(30, 30)
        Me.butsald3.TabIndex = 94
        Me.butsald3.TabStop = False
        '
        'butsald1
        '
        Me.butsald1.Image = CType(resources.GetObject("butsald1.Image"), System.Drawing.Image)
        Me.butsald1.Location = New System.Drawing.Point(371, 360)
        Me.butsald1.Name = "butsald1"
        Me.butsald1.Size = New System.Drawing.Size(30, 30)
        Me.butsald1.TabIndex = 93
        Me.butsald1.TabStop = False
        '
        'butsald0
        '
        Me.butsald0.Image = CType(resources.GetObject("butsald0.Image"), System.Drawing.Image)
        Me.butsald0.Location = New System.Drawing.Point(302, 360)
        Me.butsald0.Name = "butsald0"
        Me.butsald0.Size = New System.Drawing.Size(30, 30)
        Me.butsald0.TabIndex = 92
        Me.butsald0.TabStop = False
        '
        'butsce4
        '
        Me.butsce4.Image = CType(resources.GetObject("butsce4.Image"), System.Drawing.Image)
        Me.butsce4.Location = New System.Drawing.Point(849, 284)
        Me.butsce4.Name = "butsce4"
        Me.butsce4.Size = New System.Drawing.Size(30, 30)
        Me.butsce4.TabIndex = 91
        Me.butsce4.TabStop = False
        '
        'butsce5
        '
        Me.butsce5.Image = CType(resources.GetObject("butsce5.Image"), System.Drawing.Image)
        Me.butsce5.Location = New System.Drawing.Point(899, 284)
        Me.butsce5.Name = "butsce5"
        Me.butsce5.Size = New System.Drawing.Size(30, 30)
        Me.butsce5.TabIndex = 90
        Me.butsce5.TabStop = False
        '
        'butsce2
        '
        Me.butsce2.Image = CType(resources.GetObject("butsce2.Image"), System.Drawing.Image)
        Me.butsce2.Location = New System.Drawing.Point(756, 284)
        Me.butsce2.Name = "butsce2"
        Me.butsce2.Size = New System.Drawing.Size(30, 30)
        Me.butsce2.TabIndex = 89
        Me.butsce2.TabStop = False
        '
        'butsce3
        '
        Me.butsce3.Image = CType(resources.GetObject("butsce3.Image"), System.Drawing.Image)
        Me.butsce3.Location = New System.Drawing.Point(802, 284)
        Me.butsce3.Name = "butsce3"
        Me.butsce3.Size = New System.Drawing.Size(30, 30)
        Me.butsce3.TabIndex = 88
        Me.butsce3.TabStop = False
        '
        'butsce1
        '
        Me.butsce1.Image = CType(resources.GetObject("butsce1.Image"), System.Drawing.Image)
        Me.butsce1.Location = New System.Drawing.Point(711, 284)
        Me.butsce1.Name = "butsce1"
        Me.butsce1.Size = New System.Drawing.Size(30, 30)
        Me.butsce1.TabIndex = 87
        Me.butsce1.TabStop = False
        '
        'butscd4
        '
        Me.butscd4.Image = CType(resources.GetObject("butscd4.Image"), System.Drawing.Image)
        Me.butscd4.Location = New System.Drawing.Point(503, 284)
        Me.butscd4.Name = "butscd4"
        Me.butscd4.Size = New System.Drawing.Size(30, 30)
        Me.butscd4.TabIndex = 86
        Me.butscd4.TabStop = False
        '
        'butscd5
        '
        Me.butscd5.Image = CType(resources.GetObject("butscd5.Image"), System.Drawing.Image)
        Me.butscd5.Location = New System.Drawing.Point(552, 284)
        Me.butscd5.Name = "butscd5"
        Me.butscd5.Size = New System.Drawing.Size(30, 30)
        Me.butscd5.TabIndex = 85
        Me.butscd5.TabStop = False
        '
        'butscd2
        '
        Me.butscd2.Image = CType(resources.GetObject("butscd2.Image"), System.Drawing.Image)
        Me.butscd2.Location = New System.Drawing.Point(416, 284)
        Me.butscd2.Name = "butscd2"
        Me.butscd2.Size = New System.Drawing.Size(30, 30)
        Me.butscd2.TabIndex = 84
        Me.butscd2.TabStop = False
        '
        'butscd3
        '
        Me.butscd3.Image = CType(resources.GetObject("butscd3.Image"), System.Drawing.Image)
        Me.butscd3.Location = New System.Drawing.Point(461, 284)
        Me.butscd3.Name = "butscd3"
        Me.butscd3.Size = New System.Drawing.Size(30, 30)
        Me.butscd3.TabIndex = 83
        Me.butscd3.TabStop = False
        '
        'butscd1
        '
        Me.butscd1.Image = CType(resources.GetObject("butscd1.Image"), System.Drawing.Image)
        Me.butscd1.Location = New System.Drawing.Point(371, 284)
        Me.butscd1.Name = "butscd1"
        Me.butscd1.Size = New System.Drawing.Size(30, 30)
        Me.butscd1.TabIndex = 82
        Me.butscd1.TabStop = False
        '
        'butscd0
        '
        Me.butscd0.Image = CType(resources.GetObject("butscd0.Image"), System.Drawing.Image)
        Me.butscd0.Location = New System.Drawing.Point(302, 284)
        Me.butscd0.Name = "butscd0"
        Me.butscd0.Size = New System.Drawing.Size(30, 30)
        Me.butscd0.TabIndex = 81
        Me.butscd0.TabStop = False
        '
        'butsfe4
        '
        Me.butsfe4.Image = CType(resources.GetObject("butsfe4.Image"), System.Drawing.Image)
        Me.butsfe4.Location = New System.Drawing.Point(849, 208)
        Me.butsfe4.Name = "butsfe4"
        Me.butsfe4.Size = New System.Drawing.Size(30, 30)
        Me.butsfe4.TabIndex = 80
        Me.butsfe4.TabStop = False
        '
        'butsfe5
        '
        Me.butsfe5.Image = CType(resources.GetObject("butsfe5.Image"), System.Drawing.Image)
        Me.butsfe5.Location = New System.Drawing.Point(899, 208)
        Me.butsfe5.Name = "butsfe5"
        Me.butsfe5.Size = New System.Drawing.Size(30, 30)
        Me.butsfe5.TabIndex = 79
        Me.butsfe5.TabStop = False
        '
        'butsfe2
        '
        Me.butsfe2.Image = CType(resources.GetObject("butsfe2.Image"), System.Drawing.Image)
        Me.butsfe2.Location = New System.Drawing.Point(756, 208)
        Me.butsfe2.Name = "butsfe2"
        Me.butsfe2.Size = New System.Drawing.Size(30, 30)
        Me.butsfe2.TabIndex = 78
        Me.butsfe2.TabStop = False
        '
        'butsfe3
        '
        Me.butsfe3.Image = CType(resources.GetObject("butsfe3.Image"), System.Drawing.Image)
        Me.butsfe3.Location = New System.Drawing.Point(802, 208)
        Me.butsfe3.Name = "butsfe3"
        Me.butsfe3.Size = New System.Drawing.Size(30, 30)
        Me.butsfe3.TabIndex = 77
        Me.butsfe3.TabStop = False
        '
        'butsfe1
        '
        Me.butsfe1.Image = CType(resources.GetObject("butsfe1.Image"), System.Drawing.Image)
        Me.butsfe1.Location = New System.Drawing.Point(711, 208)
        Me.butsfe1.Name = "butsfe1"
        Me.butsfe1.Size = New System.Drawing.Size(30, 30)
        Me.butsfe1.TabIndex = 76
        Me.butsfe1.TabStop = False
        '
        'butsfd4
        '
        Me.butsfd4.Image = CType(resources.GetObject("butsfd4.Image"), System.Drawing.Image)
        Me.butsfd4.Location = New System.Drawing.Point(503, 208)
        Me.butsfd4.Name = "butsfd4"
        Me.butsfd4.Size = New System.Drawing.Size(30, 30)
        Me.butsfd4.TabIndex = 75
        Me.butsfd4.TabStop = False
        '
        'butsfd5
        '
        Me.butsfd5.Image = CType(resources.GetObject("butsfd5.Image"), System.Drawing.Image)
        Me.butsfd5.Location = New System.Drawing.Point(552, 208)
        Me.butsfd5.Name = "butsfd5"
        Me.butsfd5.Size = New System.Drawing.Size(30, 30)
        Me.butsfd5.TabIndex = 74
        Me.butsfd5.TabStop = False
        '
        'butsfd2
        '
        Me.butsfd2.Image = CType(resources.GetObject("butsfd2.Image"), System.Drawing.Image)
        Me.butsfd2.Location = New System.Drawing.Point(416, 208)
        Me.butsfd2.Name = "butsfd2"
        Me.butsfd2.Size = New System.Drawing.Size(30, 30)
        Me.butsfd2.TabIndex = 73
        Me.butsfd2.TabStop = False
        '
        'butsfd3
        '
        Me.butsfd3.Image = CType(resources.GetObject("butsfd3.Image"), System.Drawing.Image)
        Me.butsfd3.Location = New System.Drawing.Point(461, 208)
        Me.butsfd3.Name = "butsfd3"
        Me.butsfd3.Size = New System.Drawing.Size(30, 30)
        Me.butsfd3.TabIndex = 72
        Me.butsfd3.TabStop = False
        '
        'butsfd1
        '
        Me.butsfd1.Image = CType(resources.GetObject("butsfd1.Image"), System.Drawing.Image)
        Me.butsfd1.Location = New System.Drawing.Point(371, 208)
        Me.butsfd1.Name = "butsfd1"
        Me.butsfd1.Size = New System.Drawing.Size(30, 30)
        Me.butsfd1.TabIndex = 71
        Me.butsfd1.TabStop = False
        '
        'butsfd0
        '
        Me.butsfd0.Image = CType(resources.GetObject("butsfd0.Image"), System.Drawing.Image)
        Me.butsfd0.Location = New System.Drawing.Point(302, 208)
        Me.butsfd0.Name = "butsfd0"
        Me.butsfd0.Size = New System.Drawing.Size(30, 30)
        Me.butsfd0.TabIndex = 70
        Me.butsfd0.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Azure
        Me.TabPage3.Controls.Add(Me.Label111)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.LF16de)
        Me.TabPage3.Controls.Add(Me.LF15de)
        Me.TabPage3.Controls.Add(Me.LF14de)
        Me.TabPage3.Controls.Add(Me.LF13de)
        Me.TabPage3.Controls.Add(Me.LF16d)
        Me.TabPage3.Controls.Add(Me.LF14d)
        Me.TabPage3.Controls.Add(Me.LF15d)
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
        Me.TabPage3.Controls.Add(Me.Button30)
        Me.TabPage3.Controls.Add(Me.Button28)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.Button25)
        Me.TabPage3.Controls.Add(Me.Button24)
        Me.TabPage3.Controls.Add(Me.Button23)
        Me.TabPage3.Controls.Add(Me.Button22)
        Me.TabPage3.Controls.Add(Me.Button21)
        Me.TabPage3.Controls.Add(Me.Label84)
        Me.TabPage3.Controls.Add(Me.Label83)
        Me.TabPage3.Controls.Add(Me.Label81)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label77)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.bf11d0)
        Me.TabPage3.Controls.Add(Me.bf16e4)
        Me.TabPage3.Controls.Add(Me.bf16e5)
        Me.TabPage3.Controls.Add(Me.bf16e2)
        Me.TabPage3.Controls.Add(Me.bf16e3)
        Me.TabPage3.Controls.Add(Me.bf16e1)
        Me.TabPage3.Controls.Add(Me.bf15e4)
        Me.TabPage3.Controls.Add(Me.bf15e5)
        Me.TabPage3.Controls.Add(Me.bf15e2)
        Me.TabPage3.Controls.Add(Me.bf15e3)
        Me.TabPage3.Controls.Add(Me.bf15e1)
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
        Me.TabPage3.Controls.Add(Me.bf16d0)
        Me.TabPage3.Controls.Add(Me.bf14d0)
        Me.TabPage3.Controls.Add(Me.bf16d4)
        Me.TabPage3.Controls.Add(Me.bf16d5)
        Me.TabPage3.Controls.Add(Me.bf16d2)
        Me.TabPage3.Controls.Add(Me.bf16d3)
        Me.TabPage3.Controls.Add(Me.bf16d1)
        Me.TabPage3.Controls.Add(Me.bf15d0)
        Me.TabPage3.Controls.Add(Me.bf15d4)
        Me.TabPage3.Controls.Add(Me.bf15d5)
        Me.TabPage3.Controls.Add(Me.bf15d2)
        Me.TabPage3.Controls.Add(Me.bf15d3)
        Me.TabPage3.Controls.Add(Me.bf15d1)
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
        Me.TabPage3.Text = "  ENGINEERING-STRUCTURAL  "
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(685, 45)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(218, 13)
        Me.Label111.TabIndex = 463
        Me.Label111.Text = "Minor                   Warning                  Severe"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(344, 45)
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
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Controls.Add(Me.PictureBox14)
        Me.GroupBox11.Controls.Add(Me.PictureBox13)
        Me.GroupBox11.Controls.Add(Me.PictureBox12)
        Me.GroupBox11.Controls.Add(Me.PictureBox11)
        Me.GroupBox11.Controls.Add(Me.Label79)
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
        Me.GroupBox11.Location = New System.Drawing.Point(1047, 243)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1059, 240)
        Me.GroupBox11.TabIndex = 461
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GroupBox11"
        Me.GroupBox11.Visible = False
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
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(9, 153)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(58, 7)
        Me.PictureBox11.TabIndex = 211
        Me.PictureBox11.TabStop = False
        '
        'bf11d0
        '
        Me.bf11d0.Image = CType(resources.GetObject("bf11d0.Image"), System.Drawing.Image)
        Me.bf11d0.Location = New System.Drawing.Point(275, 196)
        Me.bf11d0.Name = "bf11d0"
        Me.bf11d0.Size = New System.Drawing.Size(28, 28)
        Me.bf11d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d0.TabIndex = 411
        Me.bf11d0.TabStop = False
        '
        'bf16e4
        '
        Me.bf16e4.Image = CType(resources.GetObject("bf16e4.Image"), System.Drawing.Image)
        Me.bf16e4.Location = New System.Drawing.Point(823, 396)
        Me.bf16e4.Name = "bf16e4"
        Me.bf16e4.Size = New System.Drawing.Size(28, 28)
        Me.bf16e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e4.TabIndex = 383
        Me.bf16e4.TabStop = False
        '
        'bf16e5
        '
        Me.bf16e5.Image = CType(resources.GetObject("bf16e5.Image"), System.Drawing.Image)
        Me.bf16e5.Location = New System.Drawing.Point(873, 396)
        Me.bf16e5.Name = "bf16e5"
        Me.bf16e5.Size = New System.Drawing.Size(28, 28)
        Me.bf16e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e5.TabIndex = 382
        Me.bf16e5.TabStop = False
        '
        'bf16e2
        '
        Me.bf16e2.Image = CType(resources.GetObject("bf16e2.Image"), System.Drawing.Image)
        Me.bf16e2.Location = New System.Drawing.Point(730, 396)
        Me.bf16e2.Name = "bf16e2"
        Me.bf16e2.Size = New System.Drawing.Size(28, 28)
        Me.bf16e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e2.TabIndex = 381
        Me.bf16e2.TabStop = False
        '
        'bf16e3
        '
        Me.bf16e3.Image = CType(resources.GetObject("bf16e3.Image"), System.Drawing.Image)
        Me.bf16e3.Location = New System.Drawing.Point(776, 396)
        Me.bf16e3.Name = "bf16e3"
        Me.bf16e3.Size = New System.Drawing.Size(28, 28)
        Me.bf16e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e3.TabIndex = 380
        Me.bf16e3.TabStop = False
        '
        'bf16e1
        '
        Me.bf16e1.Image = CType(resources.GetObject("bf16e1.Image"), System.Drawing.Image)
        Me.bf16e1.Location = New System.Drawing.Point(685, 396)
        Me.bf16e1.Name = "bf16e1"
        Me.bf16e1.Size = New System.Drawing.Size(28, 28)
        Me.bf16e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e1.TabIndex = 379
        Me.bf16e1.TabStop = False
        '
        'bf15e4
        '
        Me.bf15e4.Image = CType(resources.GetObject("bf15e4.Image"), System.Drawing.Image)
        Me.bf15e4.Location = New System.Drawing.Point(823, 356)
        Me.bf15e4.Name = "bf15e4"
        Me.bf15e4.Size = New System.Drawing.Size(28, 28)
        Me.bf15e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e4.TabIndex = 378
        Me.bf15e4.TabStop = False
        '
        'bf15e5
        '
        Me.bf15e5.Image = CType(resources.GetObject("bf15e5.Image"), System.Drawing.Image)
        Me.bf15e5.Location = New System.Drawing.Point(873, 356)
        Me.bf15e5.Name = "bf15e5"
        Me.bf15e5.Size = New System.Drawing.Size(28, 28)
        Me.bf15e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e5.TabIndex = 377
        Me.bf15e5.TabStop = False
        '
        'bf15e2
        '
        Me.bf15e2.Image = CType(resources.GetObject("bf15e2.Image"), System.Drawing.Image)
        Me.bf15e2.Location = New System.Drawing.Point(730, 356)
        Me.bf15e2.Name = "bf15e2"
        Me.bf15e2.Size = New System.Drawing.Size(28, 28)
        Me.bf15e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e2.TabIndex = 376
        Me.bf15e2.TabStop = False
        '
        'bf15e3
        '
        Me.bf15e3.Image = CType(resources.GetObject("bf15e3.Image"), System.Drawing.Image)
        Me.bf15e3.Location = New System.Drawing.Point(776, 356)
        Me.bf15e3.Name = "bf15e3"
        Me.bf15e3.Size = New System.Drawing.Size(28, 28)
        Me.bf15e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e3.TabIndex = 375
        Me.bf15e3.TabStop = False
        '
        'bf15e1
        '
        Me.bf15e1.Image = CType(resources.GetObject("bf15e1.Image"), System.Drawing.Image)
        Me.bf15e1.Location = New System.Drawing.Point(685, 356)
        Me.bf15e1.Name = "bf15e1"
        Me.bf15e1.Size = New System.Drawing.Size(28, 28)
        Me.bf15e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e1.TabIndex = 374
        Me.bf15e1.TabStop = False
        '
        'bf14e4
        '
        Me.bf14e4.Image = CType(resources.GetObject("bf14e4.Image"), System.Drawing.Image)
        Me.bf14e4.Location = New System.Drawing.Point(823, 316)
        Me.bf14e4.Name = "bf14e4"
        Me.bf14e4.Size = New System.Drawing.Size(28, 28)
        Me.bf14e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e4.TabIndex = 373
        Me.bf14e4.TabStop = False
        '
        'bf14e5
        '
        Me.bf14e5.Image = CType(resources.GetObject("bf14e5.Image"), System.Drawing.Image)
        Me.bf14e5.Location = New System.Drawing.Point(873, 316)
        Me.bf14e5.Name = "bf14e5"
        Me.bf14e5.Size = New System.Drawing.Size(28, 28)
        Me.bf14e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e5.TabIndex = 372
        Me.bf14e5.TabStop = False
        '
        'bf14e2
        '
        Me.bf14e2.Image = CType(resources.GetObject("bf14e2.Image"), System.Drawing.Image)
        Me.bf14e2.Location = New System.Drawing.Point(730, 316)
        Me.bf14e2.Name = "bf14e2"
        Me.bf14e2.Size = New System.Drawing.Size(28, 28)
        Me.bf14e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e2.TabIndex = 371
        Me.bf14e2.TabStop = False
        '
        'bf14e3
        '
        Me.bf14e3.Image = CType(resources.GetObject("bf14e3.Image"), System.Drawing.Image)
        Me.bf14e3.Location = New System.Drawing.Point(776, 316)
        Me.bf14e3.Name = "bf14e3"
        Me.bf14e3.Size = New System.Drawing.Size(28, 28)
        Me.bf14e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e3.TabIndex = 370
        Me.bf14e3.TabStop = False
        '
        'bf14e1
        '
        Me.bf14e1.Image = CType(resources.GetObject("bf14e1.Image"), System.Drawing.Image)
        Me.bf14e1.Location = New System.Drawing.Point(685, 316)
        Me.bf14e1.Name = "bf14e1"
        Me.bf14e1.Size = New System.Drawing.Size(28, 28)
        Me.bf14e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e1.TabIndex = 369
        Me.bf14e1.TabStop = False
        '
        'bf13e4
        '
        Me.bf13e4.Image = CType(resources.GetObject("bf13e4.Image"), System.Drawing.Image)
        Me.bf13e4.Location = New System.Drawing.Point(823, 276)
        Me.bf13e4.Name = "bf13e4"
        Me.bf13e4.Size = New System.Drawing.Size(28, 28)
        Me.bf13e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e4.TabIndex = 368
        Me.bf13e4.TabStop = False
        '
        'bf13e5
        '
        Me.bf13e5.Image = CType(resources.GetObject("bf13e5.Image"), System.Drawing.Image)
        Me.bf13e5.Location = New System.Drawing.Point(873, 276)
        Me.bf13e5.Name = "bf13e5"
        Me.bf13e5.Size = New System.Drawing.Size(28, 28)
        Me.bf13e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e5.TabIndex = 367
        Me.bf13e5.TabStop = False
        '
        'bf13e2
        '
        Me.bf13e2.Image = CType(resources.GetObject("bf13e2.Image"), System.Drawing.Image)
        Me.bf13e2.Location = New System.Drawing.Point(730, 276)
        Me.bf13e2.Name = "bf13e2"
        Me.bf13e2.Size = New System.Drawing.Size(28, 28)
        Me.bf13e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e2.TabIndex = 366
        Me.bf13e2.TabStop = False
        '
        'bf13e3
        '
        Me.bf13e3.Image = CType(resources.GetObject("bf13e3.Image"), System.Drawing.Image)
        Me.bf13e3.Location = New System.Drawing.Point(776, 276)
        Me.bf13e3.Name = "bf13e3"
        Me.bf13e3.Size = New System.Drawing.Size(28, 28)
        Me.bf13e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e3.TabIndex = 365
        Me.bf13e3.TabStop = False
        '
        'bf13e1
        '
        Me.bf13e1.Image = CType(resources.GetObject("bf13e1.Image"), System.Drawing.Image)
        Me.bf13e1.Location = New System.Drawing.Point(685, 276)
        Me.bf13e1.Name = "bf13e1"
        Me.bf13e1.Size = New System.Drawing.Size(28, 28)
        Me.bf13e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e1.TabIndex = 364
        Me.bf13e1.TabStop = False
        '
        'bf11e4
        '
        Me.bf11e4.Image = CType(resources.GetObject("bf11e4.Image"), System.Drawing.Image)
        Me.bf11e4.Location = New System.Drawing.Point(823, 196)
        Me.bf11e4.Name = "bf11e4"
        Me.bf11e4.Size = New System.Drawing.Size(28, 28)
        Me.bf11e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e4.TabIndex = 353
        Me.bf11e4.TabStop = False
        '
        'bf11e5
        '
        Me.bf11e5.Image = CType(resources.GetObject("bf11e5.Image"), System.Drawing.Image)
        Me.bf11e5.Location = New System.Drawing.Point(873, 196)
        Me.bf11e5.Name = "bf11e5"
        Me.bf11e5.Size = New System.Drawing.Size(28, 28)
        Me.bf11e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e5.TabIndex = 352
        Me.bf11e5.TabStop = False
        '
        'bf11e2
        '
        Me.bf11e2.Image = CType(resources.GetObject("bf11e2.Image"), System.Drawing.Image)
        Me.bf11e2.Location = New System.Drawing.Point(730, 196)
        Me.bf11e2.Name = "bf11e2"
        Me.bf11e2.Size = New System.Drawing.Size(28, 28)
        Me.bf11e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e2.TabIndex = 351
        Me.bf11e2.TabStop = False
        '
        'bf11e3
        '
        Me.bf11e3.Image = CType(resources.GetObject("bf11e3.Image"), System.Drawing.Image)
        Me.bf11e3.Location = New System.Drawing.Point(776, 196)
        Me.bf11e3.Name = "bf11e3"
        Me.bf11e3.Size = New System.Drawing.Size(28, 28)
        Me.bf11e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e3.TabIndex = 350
        Me.bf11e3.TabStop = False
        '
        'bf11e1
        '
        Me.bf11e1.Image = CType(resources.GetObject("bf11e1.Image"), System.Drawing.Image)
        Me.bf11e1.Location = New System.Drawing.Point(685, 196)
        Me.bf11e1.Name = "bf11e1"
        Me.bf11e1.Size = New System.Drawing.Size(28, 28)
        Me.bf11e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e1.TabIndex = 349
        Me.bf11e1.TabStop = False
        '
        'bf12e4
        '
        Me.bf12e4.Image = CType(resources.GetObject("bf12e4.Image"), System.Drawing.Image)
        Me.bf12e4.Location = New System.Drawing.Point(823, 236)
        Me.bf12e4.Name = "bf12e4"
        Me.bf12e4.Size = New System.Drawing.Size(28, 28)
        Me.bf12e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e4.TabIndex = 348
        Me.bf12e4.TabStop = False
        '
        'bf12e5
        '
        Me.bf12e5.Image = CType(resources.GetObject("bf12e5.Image"), System.Drawing.Image)
        Me.bf12e5.Location = New System.Drawing.Point(873, 236)
        Me.bf12e5.Name = "bf12e5"
        Me.bf12e5.Size = New System.Drawing.Size(28, 28)
        Me.bf12e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e5.TabIndex = 347
        Me.bf12e5.TabStop = False
        '
        'bf12e2
        '
        Me.bf12e2.Image = CType(resources.GetObject("bf12e2.Image"), System.Drawing.Image)
        Me.bf12e2.Location = New System.Drawing.Point(730, 236)
        Me.bf12e2.Name = "bf12e2"
        Me.bf12e2.Size = New System.Drawing.Size(28, 28)
        Me.bf12e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e2.TabIndex = 346
        Me.bf12e2.TabStop = False
        '
        'bf12e3
        '
        Me.bf12e3.Image = CType(resources.GetObject("bf12e3.Image"), System.Drawing.Image)
        Me.bf12e3.Location = New System.Drawing.Point(776, 236)
        Me.bf12e3.Name = "bf12e3"
        Me.bf12e3.Size = New System.Drawing.Size(28, 28)
        Me.bf12e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e3.TabIndex = 345
        Me.bf12e3.TabStop = False
        '
        'bf12e1
        '
        Me.bf12e1.Image = CType(resources.GetObject("bf12e1.Image"), System.Drawing.Image)
        Me.bf12e1.Location = New System.Drawing.Point(685, 236)
        Me.bf12e1.Name = "bf12e1"
        Me.bf12e1.Size = New System.Drawing.Size(28, 28)
        Me.bf12e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e1.TabIndex = 344
        Me.bf12e1.TabStop = False
        '
    End Sub
End Class
