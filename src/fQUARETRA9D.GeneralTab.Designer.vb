Partial Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9D))
        Me.bf17d4.Size = New System.Drawing.Size(28, 28)
        Me.bf17d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d4.TabIndex = 509
        Me.bf17d4.TabStop = False
        Me.bf17d0.Image = CType(resources.GetObject("bf17d0.Image"), System.Drawing.Image)
        Me.bf17d0.Location = New System.Drawing.Point(16, 53)
        Me.bf17d0.Name = "bf17d0"
        Me.bf17d0.Size = New System.Drawing.Size(28, 28)
        Me.bf17d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d0.TabIndex = 510
        Me.bf17d0.TabStop = False
        Me.bf17e1.Image = CType(resources.GetObject("bf17e1.Image"), System.Drawing.Image)
        Me.bf17e1.Location = New System.Drawing.Point(344, 53)
        Me.bf17e1.Name = "bf17e1"
        Me.bf17e1.Size = New System.Drawing.Size(28, 28)
        Me.bf17e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e1.TabIndex = 511
        Me.bf17e1.TabStop = False
        Me.bf17e3.Image = CType(resources.GetObject("bf17e3.Image"), System.Drawing.Image)
        Me.bf17e3.Location = New System.Drawing.Point(437, 53)
        Me.bf17e3.Name = "bf17e3"
        Me.bf17e3.Size = New System.Drawing.Size(28, 28)
        Me.bf17e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e3.TabIndex = 512
        Me.bf17e3.TabStop = False
        Me.bf17e2.Image = CType(resources.GetObject("bf17e2.Image"), System.Drawing.Image)
        Me.bf17e2.Location = New System.Drawing.Point(390, 53)
        Me.bf17e2.Name = "bf17e2"
        Me.bf17e2.Size = New System.Drawing.Size(28, 28)
        Me.bf17e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e2.TabIndex = 513
        Me.bf17e2.TabStop = False
        Me.bf17e5.Image = CType(resources.GetObject("bf17e5.Image"), System.Drawing.Image)
        Me.bf17e5.Location = New System.Drawing.Point(535, 52)
        Me.bf17e5.Name = "bf17e5"
        Me.bf17e5.Size = New System.Drawing.Size(28, 28)
        Me.bf17e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e5.TabIndex = 514
        Me.bf17e5.TabStop = False
        Me.bf17e4.Image = CType(resources.GetObject("bf17e4.Image"), System.Drawing.Image)
        Me.bf17e4.Location = New System.Drawing.Point(484, 52)
        Me.bf17e4.Name = "bf17e4"
        Me.bf17e4.Size = New System.Drawing.Size(28, 28)
        Me.bf17e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e4.TabIndex = 515
        Me.bf17e4.TabStop = False
        Me.f18vgood.Location = New System.Drawing.Point(14, 24)
        Me.f18vgood.Name = "f18vgood"
        Me.f18vgood.Size = New System.Drawing.Size(85, 28)
        Me.f18vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18vgood.TabIndex = 470
        Me.f18vgood.TabStop = False
        Me.f18vpoor.Location = New System.Drawing.Point(704, 24)
        Me.f18vpoor.Name = "f18vpoor"
        Me.f18vpoor.Size = New System.Drawing.Size(80, 28)
        Me.f18vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18vpoor.TabIndex = 471
        Me.f18vpoor.TabStop = False
        Me.f18poor.Location = New System.Drawing.Point(523, 24)
        Me.f18poor.Name = "f18poor"
        Me.f18poor.Size = New System.Drawing.Size(42, 28)
        Me.f18poor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18poor.TabIndex = 472
        Me.f18poor.TabStop = False
        Me.f18good.Location = New System.Drawing.Point(249, 24)
        Me.f18good.Name = "f18good"
        Me.f18good.Size = New System.Drawing.Size(47, 28)
        Me.f18good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18good.TabIndex = 473
        Me.f18good.TabStop = False
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(14, 92)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 28)
        Me.Button29.TabIndex = 517
        Me.Button29.Text = "?"
        Me.Button29.UseVisualStyleBackColor = False
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(36, 118)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 13)
        Me.Label82.TabIndex = 504
        Me.Label82.Text = "F17"
        Me.Label82.Visible = False
        Me.f18fair.Location = New System.Drawing.Point(395, 24)
        Me.f18fair.Name = "f18fair"
        Me.f18fair.Size = New System.Drawing.Size(34, 28)
        Me.f18fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18fair.TabIndex = 474
        Me.f18fair.TabStop = False
        Me.f18vgoodgood.Location = New System.Drawing.Point(108, 24)
        Me.f18vgoodgood.Name = "f18vgoodgood"
        Me.f18vgoodgood.Size = New System.Drawing.Size(132, 28)
        Me.f18vgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18vgoodgood.TabIndex = 489
        Me.f18vgoodgood.TabStop = False
        Me.f18goodfair.Location = New System.Drawing.Point(305, 24)
        Me.f18goodfair.Name = "f18goodfair"
        Me.f18goodfair.Size = New System.Drawing.Size(81, 28)
        Me.f18goodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18goodfair.TabIndex = 490
        Me.f18goodfair.TabStop = False
        Me.f18fairpoor.Location = New System.Drawing.Point(438, 24)
        Me.f18fairpoor.Name = "f18fairpoor"
        Me.f18fairpoor.Size = New System.Drawing.Size(76, 28)
        Me.f18fairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18fairpoor.TabIndex = 491
        Me.f18fairpoor.TabStop = False
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(11, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(67, 18)
        Me.Label88.TabIndex = 423
        Me.Label88.Text = "Problem"
        Me.f18poorvpoor.Location = New System.Drawing.Point(574, 24)
        Me.f18poorvpoor.Name = "f18poorvpoor"
        Me.f18poorvpoor.Size = New System.Drawing.Size(121, 28)
        Me.f18poorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f18poorvpoor.TabIndex = 492
        Me.f18poorvpoor.TabStop = False
        Me.f19vgood.Location = New System.Drawing.Point(14, 58)
        Me.f19vgood.Name = "f19vgood"
        Me.f19vgood.Size = New System.Drawing.Size(85, 28)
        Me.f19vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19vgood.TabIndex = 475
        Me.f19vgood.TabStop = False
        Me.f19vpoor.Location = New System.Drawing.Point(704, 58)
        Me.f19vpoor.Name = "f19vpoor"
        Me.f19vpoor.Size = New System.Drawing.Size(80, 28)
        Me.f19vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19vpoor.TabIndex = 493
        Me.f19vpoor.TabStop = False
        Me.f19poor.Location = New System.Drawing.Point(523, 58)
        Me.f19poor.Name = "f19poor"
        Me.f19poor.Size = New System.Drawing.Size(42, 28)
        Me.f19poor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19poor.TabIndex = 494
        Me.f19poor.TabStop = False
        Me.f19good.Location = New System.Drawing.Point(249, 58)
        Me.f19good.Name = "f19good"
        Me.f19good.Size = New System.Drawing.Size(47, 28)
        Me.f19good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19good.TabIndex = 495
        Me.f19good.TabStop = False
        Me.f19fair.Location = New System.Drawing.Point(395, 58)
        Me.f19fair.Name = "f19fair"
        Me.f19fair.Size = New System.Drawing.Size(34, 28)
        Me.f19fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19fair.TabIndex = 496
        Me.f19fair.TabStop = False
        Me.f19vgoodgood.Location = New System.Drawing.Point(108, 58)
        Me.f19vgoodgood.Name = "f19vgoodgood"
        Me.f19vgoodgood.Size = New System.Drawing.Size(132, 28)
        Me.f19vgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19vgoodgood.TabIndex = 497
        Me.f19vgoodgood.TabStop = False
        Me.f19goodfair.Location = New System.Drawing.Point(305, 58)
        Me.f19goodfair.Name = "f19goodfair"
        Me.f19goodfair.Size = New System.Drawing.Size(81, 28)
        Me.f19goodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19goodfair.TabIndex = 498
        Me.f19goodfair.TabStop = False
        Me.f19fairpoor.Location = New System.Drawing.Point(438, 58)
        Me.f19fairpoor.Name = "f19fairpoor"
        Me.f19fairpoor.Size = New System.Drawing.Size(76, 28)
        Me.f19fairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19fairpoor.TabIndex = 499
        Me.f19fairpoor.TabStop = False
        Me.f19poorvpoor.Location = New System.Drawing.Point(574, 58)
        Me.f19poorvpoor.Name = "f19poorvpoor"
        Me.f19poorvpoor.Size = New System.Drawing.Size(121, 28)
        Me.f19poorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f19poorvpoor.TabIndex = 500
        Me.f19poorvpoor.TabStop = False
        Me.f22none.Location = New System.Drawing.Point(210, 157)
        Me.f22none.Name = "f22none"
        Me.f22none.Size = New System.Drawing.Size(47, 28)
        Me.f22none.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22none.TabIndex = 502
        Me.f22none.TabStop = False
        Me.bf20adequate.Location = New System.Drawing.Point(14, 92)
        Me.bf20adequate.Name = "bf20adequate"
        Me.bf20adequate.Size = New System.Drawing.Size(79, 28)
        Me.bf20adequate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf20adequate.TabIndex = 453
        Me.bf20adequate.TabStop = False
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(101, 154)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(37, 37)
        Me.Button35.TabIndex = 488
        Me.Button35.Text = "?"
        Me.Button35.UseVisualStyleBackColor = False
        Me.bf21none.Location = New System.Drawing.Point(14, 126)
        Me.bf21none.Name = "bf21none"
        Me.bf21none.Size = New System.Drawing.Size(47, 28)
        Me.bf21none.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21none.TabIndex = 501
        Me.bf21none.TabStop = False
        Me.bf20warning.Location = New System.Drawing.Point(113, 92)
        Me.bf20warning.Name = "bf20warning"
        Me.bf20warning.Size = New System.Drawing.Size(70, 28)
        Me.bf20warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf20warning.TabIndex = 454
        Me.bf20warning.TabStop = False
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
        Me.bf20inadequate.Location = New System.Drawing.Point(212, 92)
        Me.bf20inadequate.Name = "bf20inadequate"
        Me.bf20inadequate.Size = New System.Drawing.Size(91, 28)
        Me.bf20inadequate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf20inadequate.TabIndex = 455
        Me.bf20inadequate.TabStop = False
        Me.bf21safe.Location = New System.Drawing.Point(111, 126)
        Me.bf21safe.Name = "bf21safe"
        Me.bf21safe.Size = New System.Drawing.Size(38, 28)
        Me.bf21safe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21safe.TabIndex = 456
        Me.bf21safe.TabStop = False
        Me.bf21warning.Location = New System.Drawing.Point(210, 126)
        Me.bf21warning.Name = "bf21warning"
        Me.bf21warning.Size = New System.Drawing.Size(70, 28)
        Me.bf21warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21warning.TabIndex = 457
        Me.bf21warning.TabStop = False
        Me.bf21unsafe.Location = New System.Drawing.Point(309, 126)
        Me.bf21unsafe.Name = "bf21unsafe"
        Me.bf21unsafe.Size = New System.Drawing.Size(58, 28)
        Me.bf21unsafe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.bf21unsafe.TabIndex = 458
        Me.bf21unsafe.TabStop = False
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
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(11, 163)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(53, 18)
        Me.Label105.TabIndex = 426
        Me.Label105.Text = "Paved"
        Me.f22vgood.Location = New System.Drawing.Point(287, 157)
        Me.f22vgood.Name = "f22vgood"
        Me.f22vgood.Size = New System.Drawing.Size(85, 28)
        Me.f22vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22vgood.TabIndex = 480
        Me.f22vgood.TabStop = False
        Me.f22fair.Location = New System.Drawing.Point(406, 157)
        Me.f22fair.Name = "f22fair"
        Me.f22fair.Size = New System.Drawing.Size(34, 28)
        Me.f22fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22fair.TabIndex = 481
        Me.f22fair.TabStop = False
        Me.f22vpoor.Location = New System.Drawing.Point(477, 157)
        Me.f22vpoor.Name = "f22vpoor"
        Me.f22vpoor.Size = New System.Drawing.Size(80, 28)
        Me.f22vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.f22vpoor.TabIndex = 482
        Me.f22vpoor.TabStop = False
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(144, 163)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(36, 18)
        Me.Label89.TabIndex = 421
        Me.Label89.Text = "F22"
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
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1109, 525)
        Me.TabControl1.TabIndex = 517
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.GroupBox24)
        Me.TabPage1.Controls.Add(Me.GroupBox23)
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
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.rbCH3)
        Me.GroupBox24.Controls.Add(Me.rbCH2)
        Me.GroupBox24.Controls.Add(Me.rbCH1)
        Me.GroupBox24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(803, 430)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox24.TabIndex = 453
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "CHAMFER"
        '
        'rbCH3
        '
        Me.rbCH3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCH3.AutoSize = True
        Me.rbCH3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCH3.Location = New System.Drawing.Point(194, 16)
        Me.rbCH3.Name = "rbCH3"
        Me.rbCH3.Size = New System.Drawing.Size(66, 28)
        Me.rbCH3.TabIndex = 2
        Me.rbCH3.Text = "    90    "
        Me.rbCH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCH3.UseVisualStyleBackColor = True
        '
        'rbCH2
        '
        Me.rbCH2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCH2.AutoSize = True
        Me.rbCH2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCH2.Location = New System.Drawing.Point(102, 16)
        Me.rbCH2.Name = "rbCH2"
        Me.rbCH2.Size = New System.Drawing.Size(77, 28)
        Me.rbCH2.TabIndex = 1
        Me.rbCH2.Text = "      R      "
        Me.rbCH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCH2.UseVisualStyleBackColor = True
        '
        'rbCH1
        '
        Me.rbCH1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCH1.AutoSize = True
        Me.rbCH1.Checked = True
        Me.rbCH1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCH1.Location = New System.Drawing.Point(15, 16)
        Me.rbCH1.Name = "rbCH1"
        Me.rbCH1.Size = New System.Drawing.Size(66, 28)
        Me.rbCH1.TabIndex = 0
        Me.rbCH1.TabStop = True
        Me.rbCH1.Text = "    45    "
        Me.rbCH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCH1.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.tBT)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(499, 424)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox23.TabIndex = 452
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "BLOCK THICKNESS (mm)"
        '
        'tBT
        '
        Me.tBT.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tBT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBT.Location = New System.Drawing.Point(15, 20)
        Me.tBT.Name = "tBT"
        Me.tBT.Size = New System.Drawing.Size(81, 26)
        Me.tBT.TabIndex = 65
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.rbBS3)
        Me.GroupBox22.Controls.Add(Me.rbBS2)
        Me.GroupBox22.Controls.Add(Me.rbBS1)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(499, 370)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox22.TabIndex = 451
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "BLOCK SHAPE"
        '
        'rbBS3
        '
        Me.rbBS3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBS3.AutoSize = True
        Me.rbBS3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBS3.Location = New System.Drawing.Point(194, 16)
        Me.rbBS3.Name = "rbBS3"
        Me.rbBS3.Size = New System.Drawing.Size(84, 28)
        Me.rbBS3.TabIndex = 2
        Me.rbBS3.Text = "     S-C     "
        Me.rbBS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbBS3.UseVisualStyleBackColor = True
        '
        'rbBS2
        '
        Me.rbBS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBS2.AutoSize = True
        Me.rbBS2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBS2.Location = New System.Drawing.Point(102, 16)
        Me.rbBS2.Name = "rbBS2"
        Me.rbBS2.Size = New System.Drawing.Size(84, 28)
        Me.rbBS2.TabIndex = 1
        Me.rbBS2.Text = "     S-B     "
        Me.rbBS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbBS2.UseVisualStyleBackColor = True
        '
        'rbBS1
        '
        Me.rbBS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBS1.AutoSize = True
        Me.rbBS1.Checked = True
        Me.rbBS1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBS1.Location = New System.Drawing.Point(15, 16)
        Me.rbBS1.Name = "rbBS1"
        Me.rbBS1.Size = New System.Drawing.Size(81, 28)
        Me.rbBS1.TabIndex = 0
        Me.rbBS1.TabStop = True
        Me.rbBS1.Text = "     S-A     "
        Me.rbBS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbBS1.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.rbLP4)
        Me.GroupBox21.Controls.Add(Me.rbLP3)
        Me.GroupBox21.Controls.Add(Me.rbLP2)
        Me.GroupBox21.Controls.Add(Me.rbLP1)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(803, 370)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox21.TabIndex = 450
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "LAY PATTERN"
        '
        'rbLP4
        '
        Me.rbLP4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLP4.AutoSize = True
        Me.rbLP4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLP4.Location = New System.Drawing.Point(223, 16)
        Me.rbLP4.Name = "rbLP4"
        Me.rbLP4.Size = New System.Drawing.Size(56, 28)
        Me.rbLP4.TabIndex = 3
        Me.rbLP4.Text = "  OT  "
        Me.rbLP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLP4.UseVisualStyleBackColor = True
        '
        'rbLP3
        '
        Me.rbLP3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLP3.AutoSize = True
        Me.rbLP3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLP3.Location = New System.Drawing.Point(154, 16)
        Me.rbLP3.Name = "rbLP3"
        Me.rbLP3.Size = New System.Drawing.Size(58, 28)
        Me.rbLP3.TabIndex = 2
        Me.rbLP3.Text = "  BW  "
        Me.rbLP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLP3.UseVisualStyleBackColor = True
        '
        'rbLP2
        '
        Me.rbLP2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLP2.AutoSize = True
        Me.rbLP2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLP2.Location = New System.Drawing.Point(85, 16)
        Me.rbLP2.Name = "rbLP2"
        Me.rbLP2.Size = New System.Drawing.Size(55, 28)
        Me.rbLP2.TabIndex = 1
        Me.rbLP2.Text = "  SB  "
        Me.rbLP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLP2.UseVisualStyleBackColor = True
        '
        'rbLP1
        '
        Me.rbLP1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLP1.AutoSize = True
        Me.rbLP1.Checked = True
        Me.rbLP1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLP1.Location = New System.Drawing.Point(15, 16)
        Me.rbLP1.Name = "rbLP1"
        Me.rbLP1.Size = New System.Drawing.Size(56, 28)
        Me.rbLP1.TabIndex = 0
        Me.rbLP1.TabStop = True
        Me.rbLP1.Text = "  HB  "
        Me.rbLP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLP1.UseVisualStyleBackColor = True
        '
        'tEndDesc
        '
        Me.tEndDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tEndDesc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tEndDesc.FormattingEnabled = True
        Me.tEndDesc.Items.AddRange(New Object() {"X: Intersection ", "EP: End of paved segment", "T: T-Junction ", "SP: Start of paved segment", "TL: T-junction left ", "ST: Start of segment (no node)", "TR: T-Junction right ", "EN: End of segment (no node)", "V: Towns/villages ", "BO: Borders/boundaries", "CP: Change of pavement type", "MX: Maximum segment length used as segment end"})
        Me.tEndDesc.Location = New System.Drawing.Point(576, 310)
        Me.tEndDesc.Name = "tEndDesc"
        Me.tEndDesc.Size = New System.Drawing.Size(221, 26)
        Me.tEndDesc.TabIndex = 449
        '
        'tStartDesc
        '
        Me.tStartDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tStartDesc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStartDesc.FormattingEnabled = True
        Me.tStartDesc.Items.AddRange(New Object() {"X: Intersection ", "EP: End of paved segment", "T: T-Junction ", "SP: Start of paved segment", "TL: T-junction left ", "ST: Start of segment (no node)", "TR: T-Junction right ", "EN: End of segment (no node)", "V: Towns/villages ", "BO: Borders/boundaries", "CP: Change of pavement type", "MX: Maximum segment length used as segment end"})
        Me.tStartDesc.Location = New System.Drawing.Point(193, 311)
        Me.tStartDesc.Name = "tStartDesc"
        Me.tStartDesc.Size = New System.Drawing.Size(207, 26)
        Me.tStartDesc.TabIndex = 448
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(61, 122)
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
        Me.cmbRA.Location = New System.Drawing.Point(193, 120)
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
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(803, 180)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox6.TabIndex = 445
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "TRAFFIC"
        '
        'rbTR5
        '
        Me.rbTR5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR5.AutoSize = True
        Me.rbTR5.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTR5.Location = New System.Drawing.Point(234, 16)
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
        Me.rbTR4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTR4.Location = New System.Drawing.Point(179, 16)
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
        Me.rbTR3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTR3.Location = New System.Drawing.Point(122, 16)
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
        Me.rbTR2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTR2.Location = New System.Drawing.Point(69, 16)
        Me.rbTR2.Name = "rbTR2"
        Me.rbTR2.Size = New System.Drawing.Size(35, 28)
        Me.rbTR2.TabIndex = 1
        Me.rbTR2.Text = " L "
        Me.rbTR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR2.UseVisualStyleBackColor = True
        '
        'rbTR1
        '
        Me.rbTR1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTR1.AutoSize = True
        Me.rbTR1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR1.Checked = True
        Me.rbTR1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTR1.Location = New System.Drawing.Point(15, 16)
        Me.rbTR1.Name = "rbTR1"
        Me.rbTR1.Size = New System.Drawing.Size(36, 28)
        Me.rbTR1.TabIndex = 0
        Me.rbTR1.TabStop = True
        Me.rbTR1.Text = "VL"
        Me.rbTR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTR1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbRC5)
        Me.GroupBox5.Controls.Add(Me.rbRC4)
        Me.GroupBox5.Controls.Add(Me.rbRC3)
        Me.GroupBox5.Controls.Add(Me.rbRC2)
        Me.GroupBox5.Controls.Add(Me.rbRC1)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(803, 119)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox5.TabIndex = 444
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ROUTE CLASS"
        '
        'rbRC5
        '
        Me.rbRC5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC5.AutoSize = True
        Me.rbRC5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRC5.Location = New System.Drawing.Point(239, 16)
        Me.rbRC5.Name = "rbRC5"
        Me.rbRC5.Size = New System.Drawing.Size(34, 28)
        Me.rbRC5.TabIndex = 4
        Me.rbRC5.Text = " 5 "
        Me.rbRC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC5.UseVisualStyleBackColor = True
        '
        'rbRC4
        '
        Me.rbRC4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC4.AutoSize = True
        Me.rbRC4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRC4.Location = New System.Drawing.Point(180, 16)
        Me.rbRC4.Name = "rbRC4"
        Me.rbRC4.Size = New System.Drawing.Size(34, 28)
        Me.rbRC4.TabIndex = 3
        Me.rbRC4.Text = " 4 "
        Me.rbRC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRC4.UseVisualStyleBackColor = True
        '
        'rbRC3
        '
        Me.rbRC3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRC3.AutoSize = True
        Me.rbRC3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRC3.Location = New System.Drawing.Point(126, 16)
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
        Me.rbRC2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRC2.Location = New System.Drawing.Point(69, 16)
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
        Me.rbRC1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRC1.Location = New System.Drawing.Point(15, 16)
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
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(803, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox4.TabIndex = 443
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "TERRAIN"
        '
        'rbTE3
        '
        Me.rbTE3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTE3.AutoSize = True
        Me.rbTE3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTE3.Location = New System.Drawing.Point(194, 16)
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
        Me.rbTE2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTE2.Location = New System.Drawing.Point(102, 16)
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
        Me.rbTE1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTE1.Location = New System.Drawing.Point(15, 16)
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
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(803, 239)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox3.TabIndex = 442
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GRADIENT"
        '
        'rbGR3
        '
        Me.rbGR3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGR3.AutoSize = True
        Me.rbGR3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbGR3.Location = New System.Drawing.Point(189, 16)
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
        Me.rbGR2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbGR2.Location = New System.Drawing.Point(103, 16)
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
        Me.rbGR1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbGR1.Location = New System.Drawing.Point(15, 16)
        Me.rbGR1.Name = "rbGR1"
        Me.rbGR1.Size = New System.Drawing.Size(72, 28)
        Me.rbGR1.TabIndex = 0
        Me.rbGR1.TabStop = True
        Me.rbGR1.Text = "    Flat   "
        Me.rbGR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGR1.UseVisualStyleBackColor = True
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
        Me.Button4.Location = New System.Drawing.Point(664, 272)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(133, 26)
        Me.Button4.TabIndex = 381
        Me.Button4.Text = "Get from GPS"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'tVillageName
        '
        Me.tVillageName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tVillageName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tVillageName.Location = New System.Drawing.Point(193, 156)
        Me.tVillageName.Name = "tVillageName"
        Me.tVillageName.Size = New System.Drawing.Size(455, 26)
        Me.tVillageName.TabIndex = 380
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(4, 158)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(180, 19)
        Me.Label47.TabIndex = 379
        Me.Label47.Text = "Region/Suburb/Village"
        '
        'tRoadComments
        '
        Me.tRoadComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadComments.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadComments.Location = New System.Drawing.Point(193, 232)
        Me.tRoadComments.Name = "tRoadComments"
        Me.tRoadComments.Size = New System.Drawing.Size(455, 26)
        Me.tRoadComments.TabIndex = 377
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(47, 235)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(137, 19)
        Me.Label45.TabIndex = 376
        Me.Label45.Text = "Road Comments"
        '
        'tRoadName
        '
        Me.tRoadName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadName.Location = New System.Drawing.Point(439, 193)
        Me.tRoadName.Name = "tRoadName"
        Me.tRoadName.Size = New System.Drawing.Size(209, 26)
        Me.tRoadName.TabIndex = 375
        '
        'lRoadName
        '
        Me.lRoadName.AutoSize = True
        Me.lRoadName.BackColor = System.Drawing.Color.Transparent
        Me.lRoadName.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lRoadName.Location = New System.Drawing.Point(335, 195)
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
        Me.Label1.Location = New System.Drawing.Point(69, 197)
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
        'cpavesurfage
        '
        Me.cpavesurfage.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cpavesurfage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cpavesurfage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpavesurfage.FormattingEnabled = True
        Me.cpavesurfage.Items.AddRange(New Object() {"N - NEW ( <5 years)", "I - INTERMEDIATE (5 to 10 years)", "O - OLD ( 10 to 15 years)", "V - VERY OLD ( >15 years)"})
        Me.cpavesurfage.Location = New System.Drawing.Point(157, 36)
        Me.cpavesurfage.Name = "cpavesurfage"
        Me.cpavesurfage.Size = New System.Drawing.Size(258, 22)
        Me.cpavesurfage.TabIndex = 104
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(6, 35)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(145, 14)
        Me.Label54.TabIndex = 103
        Me.Label54.Text = "PAVEMENT SURFACING AGE"
        '
        'cpavestructage
        '
        Me.cpavestructage.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cpavestructage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
