Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.rbSH0.Location = New System.Drawing.Point(12, 16)
        Me.rbSH0.Name = "rbSH0"
        Me.rbSH0.Size = New System.Drawing.Size(58, 27)
        Me.rbSH0.TabIndex = 442
        Me.rbSH0.TabStop = True
        Me.rbSH0.Text = "    0    "
        Me.rbSH0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH0.UseVisualStyleBackColor = True
        '
        'rbSH5
        '
        Me.rbSH5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSH5.AutoSize = True
        Me.rbSH5.Location = New System.Drawing.Point(416, 16)
        Me.rbSH5.Name = "rbSH5"
        Me.rbSH5.Size = New System.Drawing.Size(62, 27)
        Me.rbSH5.TabIndex = 5
        Me.rbSH5.Text = "     5    "
        Me.rbSH5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH5.UseVisualStyleBackColor = True
        '
        'rbSH4
        '
        Me.rbSH4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSH4.AutoSize = True
        Me.rbSH4.Location = New System.Drawing.Point(320, 16)
        Me.rbSH4.Name = "rbSH4"
        Me.rbSH4.Size = New System.Drawing.Size(86, 27)
        Me.rbSH4.TabIndex = 4
        Me.rbSH4.Text = "        4       "
        Me.rbSH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH4.UseVisualStyleBackColor = True
        '
        'rbSH3
        '
        Me.rbSH3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSH3.AutoSize = True
        Me.rbSH3.Location = New System.Drawing.Point(241, 16)
        Me.rbSH3.Name = "rbSH3"
        Me.rbSH3.Size = New System.Drawing.Size(70, 27)
        Me.rbSH3.TabIndex = 2
        Me.rbSH3.Text = "    3       "
        Me.rbSH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH3.UseVisualStyleBackColor = True
        '
        'rbSH2
        '
        Me.rbSH2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSH2.AutoSize = True
        Me.rbSH2.Location = New System.Drawing.Point(170, 16)
        Me.rbSH2.Name = "rbSH2"
        Me.rbSH2.Size = New System.Drawing.Size(62, 27)
        Me.rbSH2.TabIndex = 1
        Me.rbSH2.Text = "    2     "
        Me.rbSH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH2.UseVisualStyleBackColor = True
        '
        'rbSH1
        '
        Me.rbSH1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSH1.AutoSize = True
        Me.rbSH1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH1.Location = New System.Drawing.Point(80, 16)
        Me.rbSH1.Name = "rbSH1"
        Me.rbSH1.Size = New System.Drawing.Size(82, 27)
        Me.rbSH1.TabIndex = 0
        Me.rbSH1.Text = "       1       "
        Me.rbSH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH1.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.rbSD5)
        Me.GroupBox15.Controls.Add(Me.rbSD4)
        Me.GroupBox15.Controls.Add(Me.rbSD3)
        Me.GroupBox15.Controls.Add(Me.rbSD2)
        Me.GroupBox15.Controls.Add(Me.rbSD1)
        Me.GroupBox15.Controls.Add(Me.cbSD4)
        Me.GroupBox15.Controls.Add(Me.cbSD3)
        Me.GroupBox15.Controls.Add(Me.cbSD1)
        Me.GroupBox15.Controls.Add(Me.cbSD2)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox15.Location = New System.Drawing.Point(308, 181)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox15.TabIndex = 523
        Me.GroupBox15.TabStop = False
        '
        'rbSD5
        '
        Me.rbSD5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSD5.AutoSize = True
        Me.rbSD5.Location = New System.Drawing.Point(338, 16)
        Me.rbSD5.Name = "rbSD5"
        Me.rbSD5.Size = New System.Drawing.Size(86, 27)
        Me.rbSD5.TabIndex = 5
        Me.rbSD5.Text = "        5       "
        Me.rbSD5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSD5.UseVisualStyleBackColor = True
        '
        'rbSD4
        '
        Me.rbSD4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSD4.AutoSize = True
        Me.rbSD4.Location = New System.Drawing.Point(248, 17)
        Me.rbSD4.Name = "rbSD4"
        Me.rbSD4.Size = New System.Drawing.Size(86, 27)
        Me.rbSD4.TabIndex = 4
        Me.rbSD4.Text = "        4       "
        Me.rbSD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSD4.UseVisualStyleBackColor = True
        '
        'rbSD3
        '
        Me.rbSD3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSD3.AutoSize = True
        Me.rbSD3.Location = New System.Drawing.Point(169, 16)
        Me.rbSD3.Name = "rbSD3"
        Me.rbSD3.Size = New System.Drawing.Size(74, 27)
        Me.rbSD3.TabIndex = 2
        Me.rbSD3.Text = "      3      "
        Me.rbSD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSD3.UseVisualStyleBackColor = True
        '
        'rbSD2
        '
        Me.rbSD2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSD2.AutoSize = True
        Me.rbSD2.Location = New System.Drawing.Point(84, 16)
        Me.rbSD2.Name = "rbSD2"
        Me.rbSD2.Size = New System.Drawing.Size(74, 27)
        Me.rbSD2.TabIndex = 1
        Me.rbSD2.Text = "      2      "
        Me.rbSD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSD2.UseVisualStyleBackColor = True
        '
        'rbSD1
        '
        Me.rbSD1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSD1.AutoSize = True
        Me.rbSD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSD1.Checked = True
        Me.rbSD1.Location = New System.Drawing.Point(11, 16)
        Me.rbSD1.Name = "rbSD1"
        Me.rbSD1.Size = New System.Drawing.Size(66, 27)
        Me.rbSD1.TabIndex = 0
        Me.rbSD1.TabStop = True
        Me.rbSD1.Text = "     1     "
        Me.rbSD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSD1.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.rbSkid5)
        Me.GroupBox14.Controls.Add(Me.rbSkid4)
        Me.GroupBox14.Controls.Add(Me.rbSkid3)
        Me.GroupBox14.Controls.Add(Me.rbSkid2)
        Me.GroupBox14.Controls.Add(Me.rbSkid1)
        Me.GroupBox14.Controls.Add(Me.cbSkid1)
        Me.GroupBox14.Controls.Add(Me.cbSkid2)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox14.Location = New System.Drawing.Point(308, 92)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox14.TabIndex = 522
        Me.GroupBox14.TabStop = False
        '
        'rbSkid5
        '
        Me.rbSkid5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSkid5.AutoSize = True
        Me.rbSkid5.Location = New System.Drawing.Point(338, 16)
        Me.rbSkid5.Name = "rbSkid5"
        Me.rbSkid5.Size = New System.Drawing.Size(86, 27)
        Me.rbSkid5.TabIndex = 5
        Me.rbSkid5.Text = "        5       "
        Me.rbSkid5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSkid5.UseVisualStyleBackColor = True
        '
        'rbSkid4
        '
        Me.rbSkid4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSkid4.AutoSize = True
        Me.rbSkid4.Location = New System.Drawing.Point(242, 16)
        Me.rbSkid4.Name = "rbSkid4"
        Me.rbSkid4.Size = New System.Drawing.Size(90, 27)
        Me.rbSkid4.TabIndex = 4
        Me.rbSkid4.Text = "        4        "
        Me.rbSkid4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSkid4.UseVisualStyleBackColor = True
        '
        'rbSkid3
        '
        Me.rbSkid3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSkid3.AutoSize = True
        Me.rbSkid3.Location = New System.Drawing.Point(157, 16)
        Me.rbSkid3.Name = "rbSkid3"
        Me.rbSkid3.Size = New System.Drawing.Size(78, 27)
        Me.rbSkid3.TabIndex = 2
        Me.rbSkid3.Text = "      3       "
        Me.rbSkid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSkid3.UseVisualStyleBackColor = True
        '
        'rbSkid2
        '
        Me.rbSkid2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSkid2.AutoSize = True
        Me.rbSkid2.Location = New System.Drawing.Point(87, 16)
        Me.rbSkid2.Name = "rbSkid2"
        Me.rbSkid2.Size = New System.Drawing.Size(66, 27)
        Me.rbSkid2.TabIndex = 1
        Me.rbSkid2.Text = "     2     "
        Me.rbSkid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSkid2.UseVisualStyleBackColor = True
        '
        'rbSkid1
        '
        Me.rbSkid1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSkid1.AutoSize = True
        Me.rbSkid1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSkid1.Checked = True
        Me.rbSkid1.Location = New System.Drawing.Point(11, 16)
        Me.rbSkid1.Name = "rbSkid1"
        Me.rbSkid1.Size = New System.Drawing.Size(70, 27)
        Me.rbSkid1.TabIndex = 0
        Me.rbSkid1.TabStop = True
        Me.rbSkid1.Text = "     1      "
        Me.rbSkid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSkid1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.rbRQ5)
        Me.GroupBox13.Controls.Add(Me.rbRQ4)
        Me.GroupBox13.Controls.Add(Me.rbRQ3)
        Me.GroupBox13.Controls.Add(Me.rbRQ2)
        Me.GroupBox13.Controls.Add(Me.rbRQ1)
        Me.GroupBox13.Controls.Add(Me.cbRQ4)
        Me.GroupBox13.Controls.Add(Me.cbRQ1)
        Me.GroupBox13.Controls.Add(Me.cbRQ2)
        Me.GroupBox13.Controls.Add(Me.cbRQ3)
        Me.GroupBox13.Controls.Add(Me.cbRQ5)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox13.Location = New System.Drawing.Point(308, 3)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox13.TabIndex = 521
        Me.GroupBox13.TabStop = False
        '
        'rbRQ5
        '
        Me.rbRQ5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ5.AutoSize = True
        Me.rbRQ5.Location = New System.Drawing.Point(338, 16)
        Me.rbRQ5.Name = "rbRQ5"
        Me.rbRQ5.Size = New System.Drawing.Size(86, 27)
        Me.rbRQ5.TabIndex = 5
        Me.rbRQ5.Text = "        5       "
        Me.rbRQ5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ5.UseVisualStyleBackColor = True
        '
        'rbRQ4
        '
        Me.rbRQ4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ4.AutoSize = True
        Me.rbRQ4.Location = New System.Drawing.Point(242, 16)
        Me.rbRQ4.Name = "rbRQ4"
        Me.rbRQ4.Size = New System.Drawing.Size(90, 27)
        Me.rbRQ4.TabIndex = 4
        Me.rbRQ4.Text = "        4        "
        Me.rbRQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ4.UseVisualStyleBackColor = True
        '
        'rbRQ3
        '
        Me.rbRQ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ3.AutoSize = True
        Me.rbRQ3.Location = New System.Drawing.Point(157, 16)
        Me.rbRQ3.Name = "rbRQ3"
        Me.rbRQ3.Size = New System.Drawing.Size(78, 27)
        Me.rbRQ3.TabIndex = 2
        Me.rbRQ3.Text = "      3       "
        Me.rbRQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ3.UseVisualStyleBackColor = True
        '
        'rbRQ2
        '
        Me.rbRQ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ2.AutoSize = True
        Me.rbRQ2.Location = New System.Drawing.Point(84, 16)
        Me.rbRQ2.Name = "rbRQ2"
        Me.rbRQ2.Size = New System.Drawing.Size(66, 27)
        Me.rbRQ2.TabIndex = 1
        Me.rbRQ2.Text = "     2     "
        Me.rbRQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ2.UseVisualStyleBackColor = True
        '
        'rbRQ1
        '
        Me.rbRQ1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ1.AutoSize = True
        Me.rbRQ1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ1.Checked = True
        Me.rbRQ1.Location = New System.Drawing.Point(11, 16)
        Me.rbRQ1.Name = "rbRQ1"
        Me.rbRQ1.Size = New System.Drawing.Size(66, 27)
        Me.rbRQ1.TabIndex = 0
        Me.rbRQ1.TabStop = True
        Me.rbRQ1.Text = "     1     "
        Me.rbRQ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ1.UseVisualStyleBackColor = True
        '
        'cbRQ4
        '
        Me.cbRQ4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ4.AutoSize = True
        Me.cbRQ4.BackColor = System.Drawing.Color.Silver
        Me.cbRQ4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ4.Location = New System.Drawing.Point(242, 50)
        Me.cbRQ4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ4.Name = "cbRQ4"
        Me.cbRQ4.Size = New System.Drawing.Size(90, 27)
        Me.cbRQ4.TabIndex = 503
        Me.cbRQ4.Text = "Gen Uneven"
        Me.cbRQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ4.UseCompatibleTextRendering = True
        Me.cbRQ4.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.f18vgood)
        Me.GroupBox12.Controls.Add(Me.f18vpoor)
        Me.GroupBox12.Controls.Add(Me.f18poor)
        Me.GroupBox12.Controls.Add(Me.f18good)
        Me.GroupBox12.Controls.Add(Me.f18fair)
        Me.GroupBox12.Controls.Add(Me.f18vgoodgood)
        Me.GroupBox12.Controls.Add(Me.f18goodfair)
        Me.GroupBox12.Controls.Add(Me.f18fairpoor)
        Me.GroupBox12.Controls.Add(Me.f18poorvpoor)
        Me.GroupBox12.Controls.Add(Me.f19vgood)
        Me.GroupBox12.Controls.Add(Me.f19vpoor)
        Me.GroupBox12.Controls.Add(Me.f19poor)
        Me.GroupBox12.Controls.Add(Me.f19good)
        Me.GroupBox12.Controls.Add(Me.f19fair)
        Me.GroupBox12.Controls.Add(Me.f19vgoodgood)
        Me.GroupBox12.Controls.Add(Me.f19goodfair)
        Me.GroupBox12.Controls.Add(Me.f19fairpoor)
        Me.GroupBox12.Controls.Add(Me.f19poorvpoor)
        Me.GroupBox12.Controls.Add(Me.f22none)
        Me.GroupBox12.Controls.Add(Me.bf20adequate)
        Me.GroupBox12.Controls.Add(Me.Button35)
        Me.GroupBox12.Controls.Add(Me.bf21none)
        Me.GroupBox12.Controls.Add(Me.bf20warning)
        Me.GroupBox12.Controls.Add(Me.chf21lgravel)
        Me.GroupBox12.Controls.Add(Me.bf20inadequate)
        Me.GroupBox12.Controls.Add(Me.bf21safe)
        Me.GroupBox12.Controls.Add(Me.bf21warning)
        Me.GroupBox12.Controls.Add(Me.bf21unsafe)
        Me.GroupBox12.Controls.Add(Me.chf21edge)
        Me.GroupBox12.Controls.Add(Me.Label105)
        Me.GroupBox12.Controls.Add(Me.f22vgood)
        Me.GroupBox12.Controls.Add(Me.f22fair)
        Me.GroupBox12.Controls.Add(Me.f22vpoor)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Location = New System.Drawing.Point(989, 188)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(398, 181)
        Me.GroupBox12.TabIndex = 520
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "GroupBox12"
        Me.GroupBox12.Visible = False
        '
        'f18vgood
        '
        Me.f18vgood.Location = New System.Drawing.Point(14, 24)
        Me.f18vgood.Name = "f18vgood"
        Me.f18vgood.Size = New System.Drawing.Size(85, 28)
        Me.f18vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18vgood.TabIndex = 470
        Me.f18vgood.TabStop = False
        '
        'f18vpoor
        '
        Me.f18vpoor.Location = New System.Drawing.Point(704, 24)
        Me.f18vpoor.Name = "f18vpoor"
        Me.f18vpoor.Size = New System.Drawing.Size(80, 28)
        Me.f18vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18vpoor.TabIndex = 471
        Me.f18vpoor.TabStop = False
        '
        'f18poor
        '
        Me.f18poor.Location = New System.Drawing.Point(523, 24)
        Me.f18poor.Name = "f18poor"
        Me.f18poor.Size = New System.Drawing.Size(42, 28)
        Me.f18poor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18poor.TabIndex = 472
        Me.f18poor.TabStop = False
        '
        'f18good
        '
        Me.f18good.Location = New System.Drawing.Point(249, 24)
        Me.f18good.Name = "f18good"
        Me.f18good.Size = New System.Drawing.Size(47, 28)
        Me.f18good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18good.TabIndex = 473
        Me.f18good.TabStop = False
        '
        'f18fair
        '
        Me.f18fair.Location = New System.Drawing.Point(395, 24)
        Me.f18fair.Name = "f18fair"
        Me.f18fair.Size = New System.Drawing.Size(34, 28)
        Me.f18fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18fair.TabIndex = 474
        Me.f18fair.TabStop = False
        '
        'f18vgoodgood
        '
        Me.f18vgoodgood.Location = New System.Drawing.Point(108, 24)
        Me.f18vgoodgood.Name = "f18vgoodgood"
        Me.f18vgoodgood.Size = New System.Drawing.Size(132, 28)
        Me.f18vgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18vgoodgood.TabIndex = 489
        Me.f18vgoodgood.TabStop = False
        '
        'f18goodfair
        '
        Me.f18goodfair.Location = New System.Drawing.Point(305, 24)
        Me.f18goodfair.Name = "f18goodfair"
        Me.f18goodfair.Size = New System.Drawing.Size(81, 28)
        Me.f18goodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18goodfair.TabIndex = 490
        Me.f18goodfair.TabStop = False
        '
        'f18fairpoor
        '
        Me.f18fairpoor.Location = New System.Drawing.Point(438, 24)
        Me.f18fairpoor.Name = "f18fairpoor"
        Me.f18fairpoor.Size = New System.Drawing.Size(76, 28)
        Me.f18fairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18fairpoor.TabIndex = 491
        Me.f18fairpoor.TabStop = False
        '
        'f18poorvpoor
        '
        Me.f18poorvpoor.Location = New System.Drawing.Point(574, 24)
        Me.f18poorvpoor.Name = "f18poorvpoor"
        Me.f18poorvpoor.Size = New System.Drawing.Size(121, 28)
        Me.f18poorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18poorvpoor.TabIndex = 492
        Me.f18poorvpoor.TabStop = False
        '
        'f19vgood
        '
        Me.f19vgood.Location = New System.Drawing.Point(14, 58)
        Me.f19vgood.Name = "f19vgood"
        Me.f19vgood.Size = New System.Drawing.Size(85, 28)
        Me.f19vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19vgood.TabIndex = 475
        Me.f19vgood.TabStop = False
        '
        'f19vpoor
        '
        Me.f19vpoor.Location = New System.Drawing.Point(704, 58)
        Me.f19vpoor.Name = "f19vpoor"
        Me.f19vpoor.Size = New System.Drawing.Size(80, 28)
        Me.f19vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19vpoor.TabIndex = 493
        Me.f19vpoor.TabStop = False
        '
        'f19poor
        '
        Me.f19poor.Location = New System.Drawing.Point(523, 58)
        Me.f19poor.Name = "f19poor"
        Me.f19poor.Size = New System.Drawing.Size(42, 28)
        Me.f19poor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19poor.TabIndex = 494
        Me.f19poor.TabStop = False
        '
        'f19good
        '
        Me.f19good.Location = New System.Drawing.Point(249, 58)
        Me.f19good.Name = "f19good"
        Me.f19good.Size = New System.Drawing.Size(47, 28)
        Me.f19good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19good.TabIndex = 495
        Me.f19good.TabStop = False
        '
        'f19fair
        '
        Me.f19fair.Location = New System.Drawing.Point(395, 58)
        Me.f19fair.Name = "f19fair"
        Me.f19fair.Size = New System.Drawing.Size(34, 28)
        Me.f19fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19fair.TabIndex = 496
        Me.f19fair.TabStop = False
        '
        'f19vgoodgood
        '
        Me.f19vgoodgood.Location = New System.Drawing.Point(108, 58)
        Me.f19vgoodgood.Name = "f19vgoodgood"
        Me.f19vgoodgood.Size = New System.Drawing.Size(132, 28)
        Me.f19vgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19vgoodgood.TabIndex = 497
        Me.f19vgoodgood.TabStop = False
        '
        'f19goodfair
        '
        Me.f19goodfair.Location = New System.Drawing.Point(305, 58)
        Me.f19goodfair.Name = "f19goodfair"
        Me.f19goodfair.Size = New System.Drawing.Size(81, 28)
        Me.f19goodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19goodfair.TabIndex = 498
        Me.f19goodfair.TabStop = False
        '
        'f19fairpoor
        '
        Me.f19fairpoor.Location = New System.Drawing.Point(438, 58)
        Me.f19fairpoor.Name = "f19fairpoor"
        Me.f19fairpoor.Size = New System.Drawing.Size(76, 28)
        Me.f19fairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19fairpoor.TabIndex = 499
        Me.f19fairpoor.TabStop = False
        '
        'f19poorvpoor
        '
        Me.f19poorvpoor.Location = New System.Drawing.Point(574, 58)
        Me.f19poorvpoor.Name = "f19poorvpoor"
        Me.f19poorvpoor.Size = New System.Drawing.Size(121, 28)
        Me.f19poorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19poorvpoor.TabIndex = 500
        Me.f19poorvpoor.TabStop = False
        '
        'f22none
        '
        Me.f22none.Location = New System.Drawing.Point(210, 157)
        Me.f22none.Name = "f22none"
        Me.f22none.Size = New System.Drawing.Size(47, 28)
        Me.f22none.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22none.TabIndex = 502
        Me.f22none.TabStop = False
        '
        'bf20adequate
        '
        Me.bf20adequate.Location = New System.Drawing.Point(14, 92)
        Me.bf20adequate.Name = "bf20adequate"
        Me.bf20adequate.Size = New System.Drawing.Size(79, 28)
        Me.bf20adequate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf20adequate.TabIndex = 453
        Me.bf20adequate.TabStop = False
        '
        'bf21none
        '
        Me.bf21none.Location = New System.Drawing.Point(14, 126)
        Me.bf21none.Name = "bf21none"
        Me.bf21none.Size = New System.Drawing.Size(47, 28)
        Me.bf21none.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21none.TabIndex = 501
        Me.bf21none.TabStop = False
        '
        'bf20warning
        '
        Me.bf20warning.Location = New System.Drawing.Point(113, 92)
        Me.bf20warning.Name = "bf20warning"
        Me.bf20warning.Size = New System.Drawing.Size(70, 28)
        Me.bf20warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf20warning.TabIndex = 454
        Me.bf20warning.TabStop = False
        '
        'bf20inadequate
        '
        Me.bf20inadequate.Location = New System.Drawing.Point(212, 92)
        Me.bf20inadequate.Name = "bf20inadequate"
        Me.bf20inadequate.Size = New System.Drawing.Size(91, 28)
        Me.bf20inadequate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf20inadequate.TabIndex = 455
        Me.bf20inadequate.TabStop = False
        '
        'bf21safe
        '
        Me.bf21safe.Location = New System.Drawing.Point(111, 126)
        Me.bf21safe.Name = "bf21safe"
        Me.bf21safe.Size = New System.Drawing.Size(38, 28)
        Me.bf21safe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21safe.TabIndex = 456
        Me.bf21safe.TabStop = False
        '
        'bf21warning
        '
        Me.bf21warning.Location = New System.Drawing.Point(210, 126)
        Me.bf21warning.Name = "bf21warning"
        Me.bf21warning.Size = New System.Drawing.Size(70, 28)
        Me.bf21warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21warning.TabIndex = 457
        Me.bf21warning.TabStop = False
        '
        'bf21unsafe
        '
        Me.bf21unsafe.Location = New System.Drawing.Point(309, 126)
        Me.bf21unsafe.Name = "bf21unsafe"
        Me.bf21unsafe.Size = New System.Drawing.Size(58, 28)
        Me.bf21unsafe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21unsafe.TabIndex = 458
        Me.bf21unsafe.TabStop = False
        '
        'f22vgood
        '
        Me.f22vgood.Location = New System.Drawing.Point(287, 157)
        Me.f22vgood.Name = "f22vgood"
        Me.f22vgood.Size = New System.Drawing.Size(85, 28)
        Me.f22vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22vgood.TabIndex = 480
        Me.f22vgood.TabStop = False
        '
        'f22fair
        '
        Me.f22fair.Location = New System.Drawing.Point(406, 157)
        Me.f22fair.Name = "f22fair"
        Me.f22fair.Size = New System.Drawing.Size(34, 28)
        Me.f22fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22fair.TabIndex = 481
        Me.f22fair.TabStop = False
        '
        'f22vpoor
        '
        Me.f22vpoor.Location = New System.Drawing.Point(477, 157)
        Me.f22vpoor.Name = "f22vpoor"
        Me.f22vpoor.Size = New System.Drawing.Size(80, 28)
        Me.f22vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22vpoor.TabIndex = 482
        Me.f22vpoor.TabStop = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(952, 410)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 28)
        Me.Button29.TabIndex = 517
        Me.Button29.Text = "?"
        Me.Button29.UseVisualStyleBackColor = False
        Me.Button29.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(190, 410)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(104, 18)
        Me.Label85.TabIndex = 516
        Me.Label85.Text = "Edge Defects"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(986, 418)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 13)
        Me.Label82.TabIndex = 504
        Me.Label82.Text = "F17"
        Me.Label82.Visible = False
        '
        'cf1
        '
        Me.cf1.BackColor = System.Drawing.Color.Azure
        Me.cf1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cf1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cf1.FormattingEnabled = True
        Me.cf1.Items.AddRange(New Object() {"0 - VARYING", "1 - FINE", "2 - FINE -> MEDIUM", "3 - MEDIUM", "4 - MEDIUM -> COURSE", "5 - COURSE"})
        Me.cf1.Location = New System.Drawing.Point(105, 16)
        Me.cf1.Name = "cf1"
        Me.cf1.Size = New System.Drawing.Size(190, 27)
        Me.cf1.TabIndex = 166
        '
        'cSurfType
        '
        Me.cSurfType.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cSurfType.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cSurfType.ForeColor = System.Drawing.Color.Black
        Me.cSurfType.FormattingEnabled = True
        Me.cSurfType.Items.AddRange(New Object() {"AC: Asphalt surfacing - continuously-graded", "AG: Asphalt surfacing - gap-graded", "AS: Asphalt surfacing – semi-gap-graded", "AO: Asphalt surfacing - open-graded", "S1: Surface Treatment – single seal", "S2: Surface Treatment – multiple seal", "S3: Sand Seal", "S4: Cape Seal / Single seal and slurry", "S5: Slurry Seal"})
        Me.cSurfType.Location = New System.Drawing.Point(18, 53)
        Me.cSurfType.Name = "cSurfType"
        Me.cSurfType.Size = New System.Drawing.Size(418, 26)
        Me.cSurfType.TabIndex = 165
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(44, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 18)
        Me.Label50.TabIndex = 156
        Me.Label50.Text = "Texture"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(44, 69)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 18)
        Me.Label51.TabIndex = 155
        Me.Label51.Text = "Voids"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(979, 109)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 13)
        Me.Label48.TabIndex = 154
        Me.Label48.Text = "F2"
        Me.Label48.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(16, 94)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(132, 18)
        Me.Label46.TabIndex = 152
        Me.Label46.Text = "Surfacing Defects"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(674, 409)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 140
        Me.Label36.Text = "F7"
        Me.Label36.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(675, 333)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 139
        Me.Label33.Text = "F6"
        Me.Label33.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(675, 295)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 137
        Me.Label32.Text = "F4"
        Me.Label32.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(979, 42)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 153
        Me.Label49.Text = "F1"
        Me.Label49.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(675, 369)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 138
        Me.Label34.Text = "F5"
        Me.Label34.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(675, 219)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 136
        Me.Label31.Text = "F3"
        Me.Label31.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(787, 163)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 16)
        Me.Label30.TabIndex = 135
        Me.Label30.Text = "EXTENT"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(442, 163)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 16)
        Me.Label29.TabIndex = 134
        Me.Label29.Text = "DEGREE"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(145, 404)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(132, 18)
        Me.Label28.TabIndex = 133
        Me.Label28.Text = "Bleeding/Flushing"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(70, 328)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(207, 18)
        Me.Label27.TabIndex = 132
        Me.Label27.Text = "Binder Condition (Dry/Brittle)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(157, 366)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 18)
        Me.Label26.TabIndex = 131
        Me.Label26.Text = "Aggregate Loss"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(149, 290)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 18)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "Surfacing Cracks"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(151, 214)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(126, 18)
        Me.Label23.TabIndex = 129
        Me.Label23.Text = "Surfacing Failure"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(18, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(137, 18)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Current Surfacing :"
        '
        'cff2
        '
        Me.cff2.BackColor = System.Drawing.Color.Azure
        Me.cff2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cff2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cff2.FormattingEnabled = True
        Me.cff2.Items.AddRange(New Object() {"0 - VARYING", "1 - NONE", "2 - NONE -> FEW", "3 - FEW", "4 - FEW  -> MANY", "5 - MANY"})
        Me.cff2.Location = New System.Drawing.Point(105, 64)
        Me.cff2.Name = "cff2"
        Me.cff2.Size = New System.Drawing.Size(190, 27)
        Me.cff2.TabIndex = 167
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1109, 525)
        Me.TabControl1.TabIndex = 463
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Azure
        Me.TabPage2.Controls.Add(Me.Label107)
        Me.TabPage2.Controls.Add(Me.Label108)
        Me.TabPage2.Controls.Add(Me.LF7ade)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.LF7ad)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Button39)
        Me.TabPage2.Controls.Add(Me.Label112)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.LF3ade)
        Me.TabPage2.Controls.Add(Me.LF3ad)
        Me.TabPage2.Controls.Add(Me.Button38)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.Label106)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.LF7de)
        Me.TabPage2.Controls.Add(Me.LF6de)
        Me.TabPage2.Controls.Add(Me.LF5de)
        Me.TabPage2.Controls.Add(Me.LF4de)
        Me.TabPage2.Controls.Add(Me.LF3de)
        Me.TabPage2.Controls.Add(Me.LF7d)
        Me.TabPage2.Controls.Add(Me.LF6d)
        Me.TabPage2.Controls.Add(Me.LF5d)
        Me.TabPage2.Controls.Add(Me.LF4d)
        Me.TabPage2.Controls.Add(Me.LF3d)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.cSurfType)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.butsdse4)
        Me.TabPage2.Controls.Add(Me.butsdse5)
        Me.TabPage2.Controls.Add(Me.butsdse2)
        Me.TabPage2.Controls.Add(Me.butsdse3)
        Me.TabPage2.Controls.Add(Me.butsdse1)
        Me.TabPage2.Controls.Add(Me.butsdsd4)
        Me.TabPage2.Controls.Add(Me.butsdsd5)
        Me.TabPage2.Controls.Add(Me.butsdsd2)
        Me.TabPage2.Controls.Add(Me.butsdsd3)
        Me.TabPage2.Controls.Add(Me.butsdsd1)
        Me.TabPage2.Controls.Add(Me.butsdsd0)
        Me.TabPage2.Controls.Add(Me.butspe4)
        Me.TabPage2.Controls.Add(Me.butspe5)
        Me.TabPage2.Controls.Add(Me.butspe2)
        Me.TabPage2.Controls.Add(Me.butspe3)
        Me.TabPage2.Controls.Add(Me.butspe1)
        Me.TabPage2.Controls.Add(Me.butspd4)
        Me.TabPage2.Controls.Add(Me.butspd5)
        Me.TabPage2.Controls.Add(Me.butspd2)
        Me.TabPage2.Controls.Add(Me.butspd3)
        Me.TabPage2.Controls.Add(Me.butspd1)
        Me.TabPage2.Controls.Add(Me.butspd0)
        Me.TabPage2.Controls.Add(Me.butsbce4)
        Me.TabPage2.Controls.Add(Me.butsbce5)
        Me.TabPage2.Controls.Add(Me.butsbce2)
        Me.TabPage2.Controls.Add(Me.butsbce3)
        Me.TabPage2.Controls.Add(Me.butsbce1)
        Me.TabPage2.Controls.Add(Me.butsbcd4)
        Me.TabPage2.Controls.Add(Me.butsbcd5)
        Me.TabPage2.Controls.Add(Me.butsbcd2)
        Me.TabPage2.Controls.Add(Me.butsbcd3)
        Me.TabPage2.Controls.Add(Me.butsbcd1)
        Me.TabPage2.Controls.Add(Me.butsbcd0)
        Me.TabPage2.Controls.Add(Me.butsbfe4)
        Me.TabPage2.Controls.Add(Me.butsbfe5)
        Me.TabPage2.Controls.Add(Me.butsbfe2)
        Me.TabPage2.Controls.Add(Me.butsbfe3)
        Me.TabPage2.Controls.Add(Me.butsbfe1)
        Me.TabPage2.Controls.Add(Me.butsbfd4)
        Me.TabPage2.Controls.Add(Me.butsbfd5)
        Me.TabPage2.Controls.Add(Me.butsbfd2)
        Me.TabPage2.Controls.Add(Me.butsbfd3)
        Me.TabPage2.Controls.Add(Me.butsbfd1)
        Me.TabPage2.Controls.Add(Me.butsbfd0)
        Me.TabPage2.Controls.Add(Me.butsale4)
        Me.TabPage2.Controls.Add(Me.butsale5)
        Me.TabPage2.Controls.Add(Me.butsale2)
        Me.TabPage2.Controls.Add(Me.butsale3)
        Me.TabPage2.Controls.Add(Me.butsale1)
        Me.TabPage2.Controls.Add(Me.butsald4)
        Me.TabPage2.Controls.Add(Me.butsald5)
        Me.TabPage2.Controls.Add(Me.butsald2)
        Me.TabPage2.Controls.Add(Me.butsald3)
        Me.TabPage2.Controls.Add(Me.butsald1)
        Me.TabPage2.Controls.Add(Me.butsald0)
        Me.TabPage2.Controls.Add(Me.butsce4)
        Me.TabPage2.Controls.Add(Me.butsce5)
        Me.TabPage2.Controls.Add(Me.butsce2)
        Me.TabPage2.Controls.Add(Me.butsce3)
        Me.TabPage2.Controls.Add(Me.butsce1)
        Me.TabPage2.Controls.Add(Me.butscd4)
        Me.TabPage2.Controls.Add(Me.butscd5)
        Me.TabPage2.Controls.Add(Me.butscd2)
        Me.TabPage2.Controls.Add(Me.butscd3)
        Me.TabPage2.Controls.Add(Me.butscd1)
        Me.TabPage2.Controls.Add(Me.butscd0)
        Me.TabPage2.Controls.Add(Me.butsfe4)
        Me.TabPage2.Controls.Add(Me.butsfe5)
        Me.TabPage2.Controls.Add(Me.butsfe2)
        Me.TabPage2.Controls.Add(Me.butsfe3)
        Me.TabPage2.Controls.Add(Me.butsfe1)
        Me.TabPage2.Controls.Add(Me.butsfd4)
        Me.TabPage2.Controls.Add(Me.butsfd5)
        Me.TabPage2.Controls.Add(Me.butsfd2)
        Me.TabPage2.Controls.Add(Me.butsfd3)
        Me.TabPage2.Controls.Add(Me.butsfd1)
        Me.TabPage2.Controls.Add(Me.butsfd0)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  ENGINEERING-SURFACING  "
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(674, 257)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(25, 13)
        Me.Label107.TabIndex = 481
        Me.Label107.Text = "F3a"
        Me.Label107.Visible = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(675, 447)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(25, 13)
        Me.Label108.TabIndex = 482
        Me.Label108.Text = "F7a"
        Me.Label108.Visible = False
        '
        'LF7ade
        '
        Me.LF7ade.AutoSize = True
        Me.LF7ade.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF7ade.Location = New System.Drawing.Point(959, 444)
        Me.LF7ade.Name = "LF7ade"
        Me.LF7ade.Size = New System.Drawing.Size(13, 14)
        Me.LF7ade.TabIndex = 480
        Me.LF7ade.Text = "0"
        '
        'LF7ad
        '
        Me.LF7ad.AutoSize = True
        Me.LF7ad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF7ad.Location = New System.Drawing.Point(602, 444)
        Me.LF7ad.Name = "LF7ad"
        Me.LF7ad.Size = New System.Drawing.Size(13, 14)
        Me.LF7ad.TabIndex = 479
        Me.LF7ad.Text = "0"
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(633, 436)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(28, 28)
        Me.Button39.TabIndex = 478
        Me.Button39.Text = "?"
        Me.Button39.UseVisualStyleBackColor = False
        Me.Button39.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(53, 442)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(224, 18)
        Me.Label112.TabIndex = 477
        Me.Label112.Text = "Surfacing Deformation/Shoving"
        '
        'LF3ade
        '
        Me.LF3ade.AutoSize = True
        Me.LF3ade.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3ade.Location = New System.Drawing.Point(959, 254)
        Me.LF3ade.Name = "LF3ade"
        Me.LF3ade.Size = New System.Drawing.Size(13, 14)
        Me.LF3ade.TabIndex = 465
        Me.LF3ade.Text = "0"
        '
        'LF3ad
        '
        Me.LF3ad.AutoSize = True
        Me.LF3ad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3ad.Location = New System.Drawing.Point(602, 254)
        Me.LF3ad.Name = "LF3ad"
        Me.LF3ad.Size = New System.Drawing.Size(13, 14)
        Me.LF3ad.TabIndex = 464
        Me.LF3ad.Text = "0"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(633, 246)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(28, 28)
        Me.Button38.TabIndex = 463
        Me.Button38.Text = "?"
        Me.Button38.UseVisualStyleBackColor = False
        Me.Button38.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(138, 252)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(139, 18)
        Me.Label109.TabIndex = 462
        Me.Label109.Text = "Surfacing Patching"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(711, 183)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(218, 13)
        Me.Label106.TabIndex = 450
        Me.Label106.Text = "Minor                   Warning                  Severe"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(369, 183)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(218, 13)
        Me.Label98.TabIndex = 449
        Me.Label98.Text = "Minor                   Warning                  Severe"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rbALN)
        Me.GroupBox10.Controls.Add(Me.rbALA)
        Me.GroupBox10.Location = New System.Drawing.Point(15, 343)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(111, 64)
        Me.GroupBox10.TabIndex = 448
        Me.GroupBox10.TabStop = False
        '
        'rbALN
        '
        Me.rbALN.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbALN.AutoSize = True
        Me.rbALN.Location = New System.Drawing.Point(53, 22)
        Me.rbALN.Name = "rbALN"
        Me.rbALN.Size = New System.Drawing.Size(45, 28)
        Me.rbALN.TabIndex = 1
        Me.rbALN.Text = "  N  "
        Me.rbALN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbALN.UseVisualStyleBackColor = True
        '
        'rbALA
        '
        Me.rbALA.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbALA.AutoSize = True
        Me.rbALA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbALA.Checked = True
        Me.rbALA.Location = New System.Drawing.Point(6, 22)
        Me.rbALA.Name = "rbALA"
        Me.rbALA.Size = New System.Drawing.Size(41, 28)
        Me.rbALA.TabIndex = 0
        Me.rbALA.TabStop = True
        Me.rbALA.Text = "  A  "
        Me.rbALA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbALA.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.cf1)
        Me.GroupBox9.Controls.Add(Me.cff2)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.cagloss)
        Me.GroupBox9.Controls.Add(Me.PictureBox56)
        Me.GroupBox9.Controls.Add(Me.PictureBox57)
        Me.GroupBox9.Controls.Add(Me.PictureBox58)
        Me.GroupBox9.Controls.Add(Me.PictureBox59)
        Me.GroupBox9.Controls.Add(Me.web1)
        Me.GroupBox9.Location = New System.Drawing.Point(1005, 174)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(371, 190)
        Me.GroupBox9.TabIndex = 447
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        Me.GroupBox9.Visible = False
        '
        'cagloss
        '
        Me.cagloss.BackColor = System.Drawing.Color.Azure
        Me.cagloss.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cagloss.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cagloss.FormattingEnabled = True
        Me.cagloss.Items.AddRange(New Object() {"ACTIVE", "NON-ACTIVE"})
        Me.cagloss.Location = New System.Drawing.Point(13, 118)
        Me.cagloss.Name = "cagloss"
        Me.cagloss.Size = New System.Drawing.Size(110, 25)
        Me.cagloss.TabIndex = 168
        '
        'PictureBox56
        '
        Me.PictureBox56.Location = New System.Drawing.Point(13, 149)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(40, 7)
        Me.PictureBox56.TabIndex = 125
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.Location = New System.Drawing.Point(12, 161)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(41, 7)
        Me.PictureBox57.TabIndex = 126
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.Location = New System.Drawing.Point(12, 172)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(48, 7)
        Me.PictureBox58.TabIndex = 127
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.Location = New System.Drawing.Point(12, 183)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(58, 7)
        Me.PictureBox59.TabIndex = 128
        Me.PictureBox59.TabStop = False
        '
        'web1
        '
        Me.web1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.web1.Location = New System.Drawing.Point(63, 149)
        Me.web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web1.Name = "web1"
        Me.web1.Size = New System.Drawing.Size(30, 21)
        Me.web1.TabIndex = 510
        Me.web1.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rbVOIDS4)
        Me.GroupBox8.Controls.Add(Me.rbVOIDS3)
        Me.GroupBox8.Controls.Add(Me.rbVOIDS2)
        Me.GroupBox8.Controls.Add(Me.rbVOIDS1)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox8.Location = New System.Drawing.Point(618, 79)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(312, 64)
        Me.GroupBox8.TabIndex = 446
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Voids"
        '
        'rbVOIDS4
        '
        Me.rbVOIDS4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbVOIDS4.AutoSize = True
        Me.rbVOIDS4.Location = New System.Drawing.Point(236, 22)
        Me.rbVOIDS4.Name = "rbVOIDS4"
        Me.rbVOIDS4.Size = New System.Drawing.Size(65, 27)
        Me.rbVOIDS4.TabIndex = 4
        Me.rbVOIDS4.Text = "Varying"
        Me.rbVOIDS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbVOIDS4.UseVisualStyleBackColor = True
        '
        'rbVOIDS3
        '
        Me.rbVOIDS3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbVOIDS3.AutoSize = True
        Me.rbVOIDS3.Location = New System.Drawing.Point(159, 22)
        Me.rbVOIDS3.Name = "rbVOIDS3"
        Me.rbVOIDS3.Size = New System.Drawing.Size(68, 27)
        Me.rbVOIDS3.TabIndex = 2
        Me.rbVOIDS3.Text = "  None  "
        Me.rbVOIDS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbVOIDS3.UseVisualStyleBackColor = True
        '
        'rbVOIDS2
        '
        Me.rbVOIDS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbVOIDS2.AutoSize = True
        Me.rbVOIDS2.Location = New System.Drawing.Point(91, 22)
        Me.rbVOIDS2.Name = "rbVOIDS2"
        Me.rbVOIDS2.Size = New System.Drawing.Size(62, 27)
        Me.rbVOIDS2.TabIndex = 1
        Me.rbVOIDS2.Text = "  Few  "
        Me.rbVOIDS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbVOIDS2.UseVisualStyleBackColor = True
        '
        'rbVOIDS1
        '
        Me.rbVOIDS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbVOIDS1.AutoSize = True
        Me.rbVOIDS1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbVOIDS1.Checked = True
        Me.rbVOIDS1.Location = New System.Drawing.Point(15, 22)
        Me.rbVOIDS1.Name = "rbVOIDS1"
        Me.rbVOIDS1.Size = New System.Drawing.Size(68, 27)
        Me.rbVOIDS1.TabIndex = 0
        Me.rbVOIDS1.TabStop = True
        Me.rbVOIDS1.Text = "  Many  "
        Me.rbVOIDS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbVOIDS1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rbTEX4)
        Me.GroupBox7.Controls.Add(Me.rbTEX3)
        Me.GroupBox7.Controls.Add(Me.rbTEX2)
        Me.GroupBox7.Controls.Add(Me.rbTEX1)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox7.Location = New System.Drawing.Point(618, 11)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(312, 64)
        Me.GroupBox7.TabIndex = 445
        Me.GroupBox7.TabStop = False
    End Sub

End Class
