Partial Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(1, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1109, 525)
        Me.TabControl1.TabIndex = 517
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Azure
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.Button29)
        Me.TabPage4.Controls.Add(Me.Button31)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.Button34)
        Me.TabPage4.Controls.Add(Me.Button33)
        Me.TabPage4.Controls.Add(Me.Button32)
        Me.TabPage4.Controls.Add(Me.Label104)
        Me.TabPage4.Controls.Add(Me.Label103)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.Label94)
        Me.TabPage4.Controls.Add(Me.Label95)
        Me.TabPage4.Controls.Add(Me.Label96)
        Me.TabPage4.Controls.Add(Me.Label97)
        Me.TabPage4.Controls.Add(Me.Label100)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "  FUNCTIONAL  "
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.rbDS5)
        Me.GroupBox27.Controls.Add(Me.rbDS4)
        Me.GroupBox27.Controls.Add(Me.rbDS3)
        Me.GroupBox27.Controls.Add(Me.rbDS2)
        Me.GroupBox27.Controls.Add(Me.rbDS1)
        Me.GroupBox27.Controls.Add(Me.cbDS1)
        Me.GroupBox27.Controls.Add(Me.cbDS4)
        Me.GroupBox27.Controls.Add(Me.cbDS3)
        Me.GroupBox27.Controls.Add(Me.cbDS2)
        Me.GroupBox27.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox27.Location = New System.Drawing.Point(258, 366)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox27.TabIndex = 527
        Me.GroupBox27.TabStop = False
        '
        'rbDS5
        '
        Me.rbDS5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDS5.AutoSize = True
        Me.rbDS5.Location = New System.Drawing.Point(392, 16)
        Me.rbDS5.Name = "rbDS5"
        Me.rbDS5.Size = New System.Drawing.Size(86, 27)
        Me.rbDS5.TabIndex = 5
        Me.rbDS5.Text = "        5       "
        Me.rbDS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDS5.UseVisualStyleBackColor = True
        '
        'rbDS4
        '
        Me.rbDS4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDS4.AutoSize = True
        Me.rbDS4.Location = New System.Drawing.Point(298, 16)
        Me.rbDS4.Name = "rbDS4"
        Me.rbDS4.Size = New System.Drawing.Size(86, 27)
        Me.rbDS4.TabIndex = 4
        Me.rbDS4.Text = "        4       "
        Me.rbDS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDS4.UseVisualStyleBackColor = True
        '
        'rbDS3
        '
        Me.rbDS3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDS3.AutoSize = True
        Me.rbDS3.Location = New System.Drawing.Point(204, 16)
        Me.rbDS3.Name = "rbDS3"
        Me.rbDS3.Size = New System.Drawing.Size(86, 27)
        Me.rbDS3.TabIndex = 2
        Me.rbDS3.Text = "       3        "
        Me.rbDS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDS3.UseVisualStyleBackColor = True
        '
        'rbDS2
        '
        Me.rbDS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDS2.AutoSize = True
        Me.rbDS2.Location = New System.Drawing.Point(110, 16)
        Me.rbDS2.Name = "rbDS2"
        Me.rbDS2.Size = New System.Drawing.Size(86, 27)
        Me.rbDS2.TabIndex = 1
        Me.rbDS2.Text = "       2        "
        Me.rbDS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDS2.UseVisualStyleBackColor = True
        '
        'rbDS1
        '
        Me.rbDS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDS1.AutoSize = True
        Me.rbDS1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDS1.Checked = True
        Me.rbDS1.Location = New System.Drawing.Point(12, 16)
        Me.rbDS1.Name = "rbDS1"
        Me.rbDS1.Size = New System.Drawing.Size(90, 27)
        Me.rbDS1.TabIndex = 0
        Me.rbDS1.TabStop = True
        Me.rbDS1.Text = "        1        "
        Me.rbDS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDS1.UseVisualStyleBackColor = True
        '
        'cbDS1
        '
        Me.cbDS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDS1.AutoSize = True
        Me.cbDS1.BackColor = System.Drawing.Color.Silver
        Me.cbDS1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDS1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS1.Location = New System.Drawing.Point(12, 49)
        Me.cbDS1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDS1.Name = "cbDS1"
        Me.cbDS1.Size = New System.Drawing.Size(93, 27)
        Me.cbDS1.TabIndex = 436
        Me.cbDS1.Text = "Culvert Inlets"
        Me.cbDS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDS1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDS1.UseCompatibleTextRendering = True
        Me.cbDS1.UseVisualStyleBackColor = False
        '
        'cbDS4
        '
        Me.cbDS4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDS4.AutoSize = True
        Me.cbDS4.BackColor = System.Drawing.Color.Silver
        Me.cbDS4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDS4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDS4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS4.Location = New System.Drawing.Point(298, 49)
        Me.cbDS4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDS4.Name = "cbDS4"
        Me.cbDS4.Size = New System.Drawing.Size(83, 27)
        Me.cbDS4.TabIndex = 438
        Me.cbDS4.Text = "Road Level"
        Me.cbDS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDS4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDS4.UseCompatibleTextRendering = True
        Me.cbDS4.UseVisualStyleBackColor = False
        '
        'cbDS3
        '
        Me.cbDS3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDS3.AutoSize = True
        Me.cbDS3.BackColor = System.Drawing.Color.Silver
        Me.cbDS3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDS3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDS3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS3.Location = New System.Drawing.Point(204, 49)
        Me.cbDS3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDS3.Name = "cbDS3"
        Me.cbDS3.Size = New System.Drawing.Size(87, 27)
        Me.cbDS3.TabIndex = 440
        Me.cbDS3.Text = "Mitre Drains"
        Me.cbDS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDS3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDS3.UseCompatibleTextRendering = True
        Me.cbDS3.UseVisualStyleBackColor = False
        '
        'cbDS2
        '
        Me.cbDS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDS2.AutoSize = True
        Me.cbDS2.BackColor = System.Drawing.Color.Silver
        Me.cbDS2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDS2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDS2.Location = New System.Drawing.Point(110, 49)
        Me.cbDS2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDS2.Name = "cbDS2"
        Me.cbDS2.Size = New System.Drawing.Size(84, 27)
        Me.cbDS2.TabIndex = 441
        Me.cbDS2.Text = "Side Drains"
        Me.cbDS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDS2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDS2.UseCompatibleTextRendering = True
        Me.cbDS2.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(177, 418)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(67, 18)
        Me.Label28.TabIndex = 526
        Me.Label28.Text = "Problem"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(52, 386)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(192, 18)
        Me.Label32.TabIndex = 525
        Me.Label32.Text = "Drainage: Side of the road"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.GroupBox17)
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
        Me.Button29.Location = New System.Drawing.Point(923, 402)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 28)
        Me.Button29.TabIndex = 517
        Me.Button29.Text = "?"
        Me.Button29.UseVisualStyleBackColor = False
        Me.Button29.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(957, 410)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 13)
        Me.Label82.TabIndex = 504
        Me.Label82.Text = "F17"
        Me.Label82.Visible = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(959, 299)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(25, 13)
        Me.Label93.TabIndex = 417
        Me.Label93.Text = "F21"
        Me.Label93.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(959, 207)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(25, 13)
        Me.Label94.TabIndex = 416
        Me.Label94.Text = "F20"
        Me.Label94.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(959, 117)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(25, 13)
        Me.Label95.TabIndex = 415
        Me.Label95.Text = "F19"
        Me.Label95.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(177, 56)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(67, 18)
        Me.Label96.TabIndex = 414
        Me.Label96.Text = "Problem"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(959, 33)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(25, 13)
        Me.Label97.TabIndex = 413
        Me.Label97.Text = "F18"
        Me.Label97.Visible = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(82, 288)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(162, 18)
        Me.Label100.TabIndex = 410
        Me.Label100.Text = "Drainage: On the road"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(192, 202)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(52, 18)
        Me.Label101.TabIndex = 409
        Me.Label101.Text = "Safety"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(159, 112)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(85, 18)
        Me.Label102.TabIndex = 408
        Me.Label102.Text = "Trafficibility"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Azure
        Me.TabPage5.Controls.Add(Me.Label117)
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.Button36)
        Me.TabPage5.Controls.Add(Me.tAttentionOther)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "  SUMMARY  "
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label117.Location = New System.Drawing.Point(126, 142)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(128, 19)
        Me.Label117.TabIndex = 526
        Me.Label117.Text = "Other Problems"
        Me.Label117.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.cbOP4)
        Me.GroupBox20.Controls.Add(Me.cbOP1)
        Me.GroupBox20.Controls.Add(Me.cbOP3)
        Me.GroupBox20.Controls.Add(Me.cbOP2)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox20.Location = New System.Drawing.Point(260, 119)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(415, 60)
        Me.GroupBox20.TabIndex = 525
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Visible = False
        '
        'cbOP4
        '
        Me.cbOP4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbOP4.AutoSize = True
        Me.cbOP4.BackColor = System.Drawing.Color.Silver
        Me.cbOP4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbOP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOP4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOP4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP4.Location = New System.Drawing.Point(252, 18)
        Me.cbOP4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbOP4.Name = "cbOP4"
        Me.cbOP4.Size = New System.Drawing.Size(137, 27)
        Me.cbOP4.TabIndex = 439
        Me.cbOP4.Text = "Mechanical Damage"
        Me.cbOP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbOP4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbOP4.UseCompatibleTextRendering = True
        Me.cbOP4.UseVisualStyleBackColor = False
        '
        'cbOP1
        '
        Me.cbOP1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbOP1.AutoSize = True
        Me.cbOP1.BackColor = System.Drawing.Color.Silver
        Me.cbOP1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbOP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOP1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOP1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP1.Location = New System.Drawing.Point(11, 18)
        Me.cbOP1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbOP1.Name = "cbOP1"
        Me.cbOP1.Size = New System.Drawing.Size(123, 27)
        Me.cbOP1.TabIndex = 436
        Me.cbOP1.Text = "Service Crossings"
        Me.cbOP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbOP1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbOP1.UseCompatibleTextRendering = True
        Me.cbOP1.UseVisualStyleBackColor = False
        '
        'cbOP3
        '
        Me.cbOP3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbOP3.AutoSize = True
        Me.cbOP3.BackColor = System.Drawing.Color.Silver
        Me.cbOP3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbOP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOP3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOP3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP3.Location = New System.Drawing.Point(195, 18)
        Me.cbOP3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbOP3.Name = "cbOP3"
        Me.cbOP3.Size = New System.Drawing.Size(51, 27)
        Me.cbOP3.TabIndex = 440
        Me.cbOP3.Text = "Moles"
        Me.cbOP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbOP3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbOP3.UseCompatibleTextRendering = True
        Me.cbOP3.UseVisualStyleBackColor = False
        '
        'cbOP2
        '
        Me.cbOP2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbOP2.AutoSize = True
        Me.cbOP2.BackColor = System.Drawing.Color.Silver
        Me.cbOP2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbOP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOP2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOP2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbOP2.Location = New System.Drawing.Point(140, 18)
        Me.cbOP2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbOP2.Name = "cbOP2"
        Me.cbOP2.Size = New System.Drawing.Size(49, 27)
        Me.cbOP2.TabIndex = 441
        Me.cbOP2.Text = "Trees"
        Me.cbOP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbOP2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbOP2.UseCompatibleTextRendering = True
        Me.cbOP2.UseVisualStyleBackColor = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.rbOPC5)
        Me.GroupBox19.Controls.Add(Me.rbOPC4)
        Me.GroupBox19.Controls.Add(Me.rbOPC3)
        Me.GroupBox19.Controls.Add(Me.rbOPC2)
        Me.GroupBox19.Controls.Add(Me.rbOPC1)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox19.Location = New System.Drawing.Point(260, 43)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(415, 53)
        Me.GroupBox19.TabIndex = 522
        Me.GroupBox19.TabStop = False
        '
        'rbOPC5
        '
        Me.rbOPC5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOPC5.AutoSize = True
        Me.rbOPC5.Location = New System.Drawing.Point(335, 16)
        Me.rbOPC5.Name = "rbOPC5"
        Me.rbOPC5.Size = New System.Drawing.Size(66, 27)
        Me.rbOPC5.TabIndex = 5
        Me.rbOPC5.Text = "     5     "
        Me.rbOPC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOPC5.UseVisualStyleBackColor = True
        '
        'rbOPC4
        '
        Me.rbOPC4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOPC4.AutoSize = True
        Me.rbOPC4.Location = New System.Drawing.Point(254, 16)
        Me.rbOPC4.Name = "rbOPC4"
        Me.rbOPC4.Size = New System.Drawing.Size(66, 27)
        Me.rbOPC4.TabIndex = 4
        Me.rbOPC4.Text = "     4     "
        Me.rbOPC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOPC4.UseVisualStyleBackColor = True
        '
        'rbOPC3
        '
        Me.rbOPC3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOPC3.AutoSize = True
        Me.rbOPC3.Location = New System.Drawing.Point(173, 16)
        Me.rbOPC3.Name = "rbOPC3"
        Me.rbOPC3.Size = New System.Drawing.Size(66, 27)
        Me.rbOPC3.TabIndex = 2
        Me.rbOPC3.Text = "     3     "
        Me.rbOPC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOPC3.UseVisualStyleBackColor = True
        '
        'rbOPC2
        '
        Me.rbOPC2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOPC2.AutoSize = True
        Me.rbOPC2.Location = New System.Drawing.Point(92, 16)
        Me.rbOPC2.Name = "rbOPC2"
        Me.rbOPC2.Size = New System.Drawing.Size(66, 27)
        Me.rbOPC2.TabIndex = 1
        Me.rbOPC2.Text = "     2     "
        Me.rbOPC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOPC2.UseVisualStyleBackColor = True
        '
        'rbOPC1
        '
        Me.rbOPC1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOPC1.AutoSize = True
        Me.rbOPC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOPC1.Checked = True
        Me.rbOPC1.Location = New System.Drawing.Point(11, 16)
        Me.rbOPC1.Name = "rbOPC1"
        Me.rbOPC1.Size = New System.Drawing.Size(66, 27)
        Me.rbOPC1.TabIndex = 0
        Me.rbOPC1.TabStop = True
        Me.rbOPC1.Text = "     1     "
        Me.rbOPC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOPC1.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label56)
        Me.GroupBox18.Controls.Add(Me.battentionroutinea)
        Me.GroupBox18.Controls.Add(Me.bpoorvpoor)
        Me.GroupBox18.Controls.Add(Me.battentionroutineb)
        Me.GroupBox18.Controls.Add(Me.bfairpoor)
        Me.GroupBox18.Controls.Add(Me.battentionroutinec)
        Me.GroupBox18.Controls.Add(Me.bgoodfair)
        Me.GroupBox18.Controls.Add(Me.battentionresealA)
        Me.GroupBox18.Controls.Add(Me.bvgoodgood)
        Me.GroupBox18.Controls.Add(Me.battentionlrehabA)
        Me.GroupBox18.Controls.Add(Me.bfair)
        Me.GroupBox18.Controls.Add(Me.battentionhrehabA)
        Me.GroupBox18.Controls.Add(Me.bgood)
        Me.GroupBox18.Controls.Add(Me.battentionresealB)
        Me.GroupBox18.Controls.Add(Me.bpoor)
        Me.GroupBox18.Controls.Add(Me.battentionlrehabB)
        Me.GroupBox18.Controls.Add(Me.bverypoor)
        Me.GroupBox18.Controls.Add(Me.bverygood)
        Me.GroupBox18.Controls.Add(Me.battentionhrehabB)
        Me.GroupBox18.Controls.Add(Me.Button37)
        Me.GroupBox18.Controls.Add(Me.battentionresealC)
        Me.GroupBox18.Controls.Add(Me.battentionlrehabC)
        Me.GroupBox18.Controls.Add(Me.battentionhrehabC)
        Me.GroupBox18.Controls.Add(Me.Label57)
        Me.GroupBox18.Controls.Add(Me.Label4)
        Me.GroupBox18.Controls.Add(Me.attentionnone)
        Me.GroupBox18.Controls.Add(Me.Label9)
        Me.GroupBox18.Controls.Add(Me.Label18)
        Me.GroupBox18.Controls.Add(Me.Label12)
        Me.GroupBox18.Location = New System.Drawing.Point(988, 88)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(405, 223)
        Me.GroupBox18.TabIndex = 510
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "GroupBox18"
        Me.GroupBox18.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label56.Location = New System.Drawing.Point(24, 31)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(202, 19)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "Type Of Attention Needed"
        '
        'battentionroutinea
        '
        Me.battentionroutinea.Location = New System.Drawing.Point(513, 81)
        Me.battentionroutinea.Name = "battentionroutinea"
        Me.battentionroutinea.Size = New System.Drawing.Size(30, 30)
        Me.battentionroutinea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionroutinea.TabIndex = 446
        Me.battentionroutinea.TabStop = False
        '
        'bpoorvpoor
        '
        Me.bpoorvpoor.Location = New System.Drawing.Point(123, 53)
        Me.bpoorvpoor.Name = "bpoorvpoor"
        Me.bpoorvpoor.Size = New System.Drawing.Size(121, 28)
        Me.bpoorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bpoorvpoor.TabIndex = 509
        Me.bpoorvpoor.TabStop = False
        '
        'battentionroutineb
        '
        Me.battentionroutineb.Location = New System.Drawing.Point(566, 81)
        Me.battentionroutineb.Name = "battentionroutineb"
        Me.battentionroutineb.Size = New System.Drawing.Size(30, 30)
        Me.battentionroutineb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionroutineb.TabIndex = 452
        Me.battentionroutineb.TabStop = False
        '
        'bfairpoor
        '
        Me.bfairpoor.Location = New System.Drawing.Point(316, 53)
        Me.bfairpoor.Name = "bfairpoor"
        Me.bfairpoor.Size = New System.Drawing.Size(76, 28)
        Me.bfairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bfairpoor.TabIndex = 508
        Me.bfairpoor.TabStop = False
        '
        'battentionroutinec
        '
        Me.battentionroutinec.Location = New System.Drawing.Point(619, 81)
        Me.battentionroutinec.Name = "battentionroutinec"
        Me.battentionroutinec.Size = New System.Drawing.Size(30, 30)
        Me.battentionroutinec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionroutinec.TabIndex = 453
        Me.battentionroutinec.TabStop = False
        '
        'bgoodfair
        '
        Me.bgoodfair.Location = New System.Drawing.Point(456, 53)
        Me.bgoodfair.Name = "bgoodfair"
        Me.bgoodfair.Size = New System.Drawing.Size(81, 28)
        Me.bgoodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bgoodfair.TabIndex = 507
        Me.bgoodfair.TabStop = False
        '
        'battentionresealA
        '
        Me.battentionresealA.Location = New System.Drawing.Point(513, 117)
        Me.battentionresealA.Name = "battentionresealA"
        Me.battentionresealA.Size = New System.Drawing.Size(30, 30)
        Me.battentionresealA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionresealA.TabIndex = 454
        Me.battentionresealA.TabStop = False
        '
        'bvgoodgood
        '
        Me.bvgoodgood.Location = New System.Drawing.Point(614, 53)
        Me.bvgoodgood.Name = "bvgoodgood"
        Me.bvgoodgood.Size = New System.Drawing.Size(132, 28)
        Me.bvgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bvgoodgood.TabIndex = 506
        Me.bvgoodgood.TabStop = False
        '
        'battentionlrehabA
        '
        Me.battentionlrehabA.Location = New System.Drawing.Point(513, 153)
        Me.battentionlrehabA.Name = "battentionlrehabA"
        Me.battentionlrehabA.Size = New System.Drawing.Size(30, 30)
        Me.battentionlrehabA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionlrehabA.TabIndex = 455
        Me.battentionlrehabA.TabStop = False
        '
        'bfair
        '
        Me.bfair.Location = New System.Drawing.Point(407, 53)
        Me.bfair.Name = "bfair"
        Me.bfair.Size = New System.Drawing.Size(34, 28)
        Me.bfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bfair.TabIndex = 505
        Me.bfair.TabStop = False
        '
        'battentionhrehabA
        '
        Me.battentionhrehabA.Location = New System.Drawing.Point(513, 189)
        Me.battentionhrehabA.Name = "battentionhrehabA"
        Me.battentionhrehabA.Size = New System.Drawing.Size(30, 30)
        Me.battentionhrehabA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionhrehabA.TabIndex = 456
        Me.battentionhrehabA.TabStop = False
        '
        'bgood
        '
        Me.bgood.Location = New System.Drawing.Point(552, 53)
        Me.bgood.Name = "bgood"
        Me.bgood.Size = New System.Drawing.Size(47, 28)
        Me.bgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bgood.TabIndex = 504
        Me.bgood.TabStop = False
        '
        'battentionresealB
        '
        Me.battentionresealB.Location = New System.Drawing.Point(566, 116)
        Me.battentionresealB.Name = "battentionresealB"
        Me.battentionresealB.Size = New System.Drawing.Size(30, 30)
        Me.battentionresealB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionresealB.TabIndex = 457
        Me.battentionresealB.TabStop = False
        '
        'bpoor
        '
        Me.bpoor.Location = New System.Drawing.Point(259, 53)
        Me.bpoor.Name = "bpoor"
        Me.bpoor.Size = New System.Drawing.Size(42, 28)
        Me.bpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bpoor.TabIndex = 503
        Me.bpoor.TabStop = False
        '
        'battentionlrehabB
        '
        Me.battentionlrehabB.Location = New System.Drawing.Point(566, 153)
        Me.battentionlrehabB.Name = "battentionlrehabB"
        Me.battentionlrehabB.Size = New System.Drawing.Size(30, 30)
        Me.battentionlrehabB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionlrehabB.TabIndex = 458
        Me.battentionlrehabB.TabStop = False
        '
        'bverypoor
        '
        Me.bverypoor.Location = New System.Drawing.Point(28, 53)
        Me.bverypoor.Name = "bverypoor"
        Me.bverypoor.Size = New System.Drawing.Size(80, 28)
        Me.bverypoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bverypoor.TabIndex = 502
        Me.bverypoor.TabStop = False
        '
        'bverygood
        '
        Me.bverygood.Location = New System.Drawing.Point(761, 53)
        Me.bverygood.Name = "bverygood"
        Me.bverygood.Size = New System.Drawing.Size(85, 28)
        Me.bverygood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bverygood.TabIndex = 501
        Me.bverygood.TabStop = False
        '
        'battentionhrehabB
        '
        Me.battentionhrehabB.Location = New System.Drawing.Point(566, 189)
        Me.battentionhrehabB.Name = "battentionhrehabB"
        Me.battentionhrehabB.Size = New System.Drawing.Size(30, 30)
        Me.battentionhrehabB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionhrehabB.TabIndex = 459
        Me.battentionhrehabB.TabStop = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(230, 76)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(39, 35)
        Me.Button37.TabIndex = 489
        Me.Button37.Text = "?"
        Me.Button37.UseVisualStyleBackColor = False
        Me.Button37.Visible = False
        '
        'battentionresealC
        '
        Me.battentionresealC.Location = New System.Drawing.Point(619, 116)
        Me.battentionresealC.Name = "battentionresealC"
        Me.battentionresealC.Size = New System.Drawing.Size(30, 30)
        Me.battentionresealC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionresealC.TabIndex = 460
        Me.battentionresealC.TabStop = False
        '
        'battentionlrehabC
        '
        Me.battentionlrehabC.Location = New System.Drawing.Point(619, 152)
        Me.battentionlrehabC.Name = "battentionlrehabC"
        Me.battentionlrehabC.Size = New System.Drawing.Size(30, 30)
        Me.battentionlrehabC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionlrehabC.TabIndex = 461
        Me.battentionlrehabC.TabStop = False
        '
        'battentionhrehabC
        '
        Me.battentionhrehabC.Location = New System.Drawing.Point(619, 187)
        Me.battentionhrehabC.Name = "battentionhrehabC"
        Me.battentionhrehabC.Size = New System.Drawing.Size(30, 30)
        Me.battentionhrehabC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.battentionhrehabC.TabIndex = 462
        Me.battentionhrehabC.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(524, 47)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(84, 19)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "PRIORITY"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(376, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 19)
        Me.Label4.TabIndex = 450
        Me.Label4.Text = "HEAVY REHAB"
        '
        'attentionnone
        '
        Me.attentionnone.Appearance = System.Windows.Forms.Appearance.Button
        Me.attentionnone.AutoSize = True
        Me.attentionnone.BackColor = System.Drawing.Color.Silver
        Me.attentionnone.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.attentionnone.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.attentionnone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.attentionnone.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attentionnone.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.attentionnone.Location = New System.Drawing.Point(291, 80)
        Me.attentionnone.Margin = New System.Windows.Forms.Padding(0)
        Me.attentionnone.Name = "attentionnone"
        Me.attentionnone.Size = New System.Drawing.Size(52, 29)
        Me.attentionnone.TabIndex = 5
        Me.attentionnone.Text = "None"
        Me.attentionnone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.attentionnone.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.attentionnone.UseCompatibleTextRendering = True
        Me.attentionnone.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(376, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 19)
        Me.Label9.TabIndex = 449
        Me.Label9.Text = "LIGHT REHAB"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(376, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 19)
        Me.Label18.TabIndex = 447
        Me.Label18.Text = "ROUTINE"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(376, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 19)
        Me.Label12.TabIndex = 448
        Me.Label12.Text = "RESEAL"
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(693, 55)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(28, 28)
        Me.Button36.TabIndex = 488
        Me.Button36.Text = "?"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'tAttentionOther
        '
        Me.tAttentionOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAttentionOther.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tAttentionOther.Location = New System.Drawing.Point(135, 212)
        Me.tAttentionOther.Multiline = True
        Me.tAttentionOther.Name = "tAttentionOther"
        Me.tAttentionOther.Size = New System.Drawing.Size(946, 256)
        Me.tAttentionOther.TabIndex = 463
        Me.tAttentionOther.Text = "Enter any relevant information about road attention here"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(23, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 19)
        Me.Label19.TabIndex = 451
        Me.Label19.Text = "Comments"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label55.Location = New System.Drawing.Point(33, 64)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(221, 19)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Overall Pavement Condition"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Khaki
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Controls.Add(Me.lloginv)
        Me.TabPage6.Controls.Add(Me.loginvitem)
        Me.TabPage6.Controls.Add(Me.cInventory)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "  Inventory Logging  "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Label41.Location = New System.Drawing.Point(5, 168)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(159, 18)
        Me.Label41.TabIndex = 124
        Me.Label41.Text = "Logged Items History:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lgpsfix)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.lelev)
        Me.GroupBox2.Controls.Add(Me.llon)
        Me.GroupBox2.Controls.Add(Me.llat)
        Me.GroupBox2.Controls.Add(Me.ltyd)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(764, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(318, 180)
        Me.GroupBox2.TabIndex = 123
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current GPS Position"
        '
        'lgpsfix
        '
        Me.lgpsfix.AutoSize = True
        Me.lgpsfix.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lgpsfix.ForeColor = System.Drawing.Color.Black
        Me.lgpsfix.Location = New System.Drawing.Point(133, 136)
        Me.lgpsfix.Name = "lgpsfix"
        Me.lgpsfix.Size = New System.Drawing.Size(60, 19)
        Me.lgpsfix.TabIndex = 132
        Me.lgpsfix.Text = "gps fix"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(6, 136)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 19)
        Me.Label44.TabIndex = 131
        Me.Label44.Text = "GPS FIX"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(121, 19)
        Me.Label40.TabIndex = 130
        Me.Label40.Text = "GPS Time(sec)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 19)
        Me.Label39.TabIndex = 129
        Me.Label39.Text = "LON"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(6, 110)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 19)
        Me.Label38.TabIndex = 128
        Me.Label38.Text = "Elevation"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 19)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "LAT"
        '
        'lelev
        '
        Me.lelev.AutoSize = True
        Me.lelev.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lelev.ForeColor = System.Drawing.Color.Black
        Me.lelev.Location = New System.Drawing.Point(133, 110)
        Me.lelev.Name = "lelev"
        Me.lelev.Size = New System.Drawing.Size(111, 19)
        Me.lelev.TabIndex = 126
        Me.lelev.Text = "gps elevation"
        '
        'llon
        '
        Me.llon.AutoSize = True
        Me.llon.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.llon.ForeColor = System.Drawing.Color.Black
        Me.llon.Location = New System.Drawing.Point(133, 84)
        Me.llon.Name = "llon"
        Me.llon.Size = New System.Drawing.Size(114, 19)
        Me.llon.TabIndex = 125
        Me.llon.Text = "gps longitude"
        '
        'llat
        '
        Me.llat.AutoSize = True
        Me.llat.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.llat.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
