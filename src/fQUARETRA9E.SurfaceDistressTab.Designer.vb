Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9E))
        Me.rbSA2.Location = New System.Drawing.Point(105, 16)
        Me.rbSA2.Name = "rbSA2"
        Me.rbSA2.Size = New System.Drawing.Size(86, 27)
        Me.rbSA2.TabIndex = 1
        Me.rbSA2.Text = "        2       "
        Me.rbSA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSA2.UseVisualStyleBackColor = True
        '
        'rbSA1
        '
        Me.rbSA1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSA1.AutoSize = True
        Me.rbSA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSA1.Checked = True
        Me.rbSA1.Location = New System.Drawing.Point(11, 16)
        Me.rbSA1.Name = "rbSA1"
        Me.rbSA1.Size = New System.Drawing.Size(86, 27)
        Me.rbSA1.TabIndex = 0
        Me.rbSA1.TabStop = True
        Me.rbSA1.Text = "        1       "
        Me.rbSA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSA1.UseVisualStyleBackColor = True
        '
        'cbSA4
        '
        Me.cbSA4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSA4.AutoSize = True
        Me.cbSA4.BackColor = System.Drawing.Color.Silver
        Me.cbSA4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSA4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSA4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA4.Location = New System.Drawing.Point(298, 49)
        Me.cbSA4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSA4.Name = "cbSA4"
        Me.cbSA4.Size = New System.Drawing.Size(84, 27)
        Me.cbSA4.TabIndex = 483
        Me.cbSA4.Text = "  Drainage  "
        Me.cbSA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSA4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSA4.UseCompatibleTextRendering = True
        Me.cbSA4.UseVisualStyleBackColor = False
        '
        'cbSA3
        '
        Me.cbSA3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSA3.AutoSize = True
        Me.cbSA3.BackColor = System.Drawing.Color.Silver
        Me.cbSA3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSA3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSA3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSA3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA3.Location = New System.Drawing.Point(199, 49)
        Me.cbSA3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSA3.Name = "cbSA3"
        Me.cbSA3.Size = New System.Drawing.Size(86, 27)
        Me.cbSA3.TabIndex = 433
        Me.cbSA3.Text = "   Slippery   "
        Me.cbSA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSA3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSA3.UseCompatibleTextRendering = True
        Me.cbSA3.UseVisualStyleBackColor = False
        '
        'cbSA1
        '
        Me.cbSA1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSA1.AutoSize = True
        Me.cbSA1.BackColor = System.Drawing.Color.Silver
        Me.cbSA1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSA1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSA1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA1.Location = New System.Drawing.Point(12, 49)
        Me.cbSA1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSA1.Name = "cbSA1"
        Me.cbSA1.Size = New System.Drawing.Size(83, 27)
        Me.cbSA1.TabIndex = 434
        Me.cbSA1.Text = "      Dust     "
        Me.cbSA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSA1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSA1.UseCompatibleTextRendering = True
        Me.cbSA1.UseVisualStyleBackColor = False
        '
        'cbSA2
        '
        Me.cbSA2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSA2.AutoSize = True
        Me.cbSA2.BackColor = System.Drawing.Color.Silver
        Me.cbSA2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSA2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSA2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSA2.Location = New System.Drawing.Point(105, 49)
        Me.cbSA2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSA2.Name = "cbSA2"
        Me.cbSA2.Size = New System.Drawing.Size(86, 27)
        Me.cbSA2.TabIndex = 435
        Me.cbSA2.Text = "      Skid      "
        Me.cbSA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSA2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSA2.UseCompatibleTextRendering = True
        Me.cbSA2.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.rbDO5)
        Me.GroupBox16.Controls.Add(Me.rbDO4)
        Me.GroupBox16.Controls.Add(Me.rbDO3)
        Me.GroupBox16.Controls.Add(Me.rbDO2)
        Me.GroupBox16.Controls.Add(Me.rbDO1)
        Me.GroupBox16.Controls.Add(Me.cbDO1)
        Me.GroupBox16.Controls.Add(Me.cbDO4)
        Me.GroupBox16.Controls.Add(Me.cbDO3)
        Me.GroupBox16.Controls.Add(Me.cbDO2)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox16.Location = New System.Drawing.Point(258, 268)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox16.TabIndex = 524
        Me.GroupBox16.TabStop = False
        '
        'rbDO5
        '
        Me.rbDO5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDO5.AutoSize = True
        Me.rbDO5.Location = New System.Drawing.Point(391, 16)
        Me.rbDO5.Name = "rbDO5"
        Me.rbDO5.Size = New System.Drawing.Size(86, 27)
        Me.rbDO5.TabIndex = 5
        Me.rbDO5.Text = "        5       "
        Me.rbDO5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDO5.UseVisualStyleBackColor = True
        '
        'rbDO4
        '
        Me.rbDO4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDO4.AutoSize = True
        Me.rbDO4.Location = New System.Drawing.Point(298, 16)
        Me.rbDO4.Name = "rbDO4"
        Me.rbDO4.Size = New System.Drawing.Size(86, 27)
        Me.rbDO4.TabIndex = 4
        Me.rbDO4.Text = "        4       "
        Me.rbDO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDO4.UseVisualStyleBackColor = True
        '
        'rbDO3
        '
        Me.rbDO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDO3.AutoSize = True
        Me.rbDO3.Location = New System.Drawing.Point(201, 16)
        Me.rbDO3.Name = "rbDO3"
        Me.rbDO3.Size = New System.Drawing.Size(90, 27)
        Me.rbDO3.TabIndex = 2
        Me.rbDO3.Text = "        3        "
        Me.rbDO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDO3.UseVisualStyleBackColor = True
        '
        'rbDO2
        '
        Me.rbDO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDO2.AutoSize = True
        Me.rbDO2.Location = New System.Drawing.Point(108, 16)
        Me.rbDO2.Name = "rbDO2"
        Me.rbDO2.Size = New System.Drawing.Size(86, 27)
        Me.rbDO2.TabIndex = 1
        Me.rbDO2.Text = "        2       "
        Me.rbDO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDO2.UseVisualStyleBackColor = True
        '
        'rbDO1
        '
        Me.rbDO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDO1.AutoSize = True
        Me.rbDO1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDO1.Checked = True
        Me.rbDO1.Location = New System.Drawing.Point(11, 16)
        Me.rbDO1.Name = "rbDO1"
        Me.rbDO1.Size = New System.Drawing.Size(90, 27)
        Me.rbDO1.TabIndex = 0
        Me.rbDO1.TabStop = True
        Me.rbDO1.Text = "        1        "
        Me.rbDO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDO1.UseVisualStyleBackColor = True
        '
        'cbDO1
        '
        Me.cbDO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDO1.AutoSize = True
        Me.cbDO1.BackColor = System.Drawing.Color.Silver
        Me.cbDO1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDO1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDO1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDO1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO1.Location = New System.Drawing.Point(12, 49)
        Me.cbDO1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDO1.Name = "cbDO1"
        Me.cbDO1.Size = New System.Drawing.Size(88, 27)
        Me.cbDO1.TabIndex = 436
        Me.cbDO1.Text = "  Windrows  "
        Me.cbDO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDO1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDO1.UseCompatibleTextRendering = True
        Me.cbDO1.UseVisualStyleBackColor = False
        '
        'cbDO4
        '
        Me.cbDO4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDO4.AutoSize = True
        Me.cbDO4.BackColor = System.Drawing.Color.Silver
        Me.cbDO4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDO4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDO4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDO4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO4.Location = New System.Drawing.Point(298, 49)
        Me.cbDO4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDO4.Name = "cbDO4"
        Me.cbDO4.Size = New System.Drawing.Size(83, 27)
        Me.cbDO4.TabIndex = 438
        Me.cbDO4.Text = "Road Level"
        Me.cbDO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDO4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDO4.UseCompatibleTextRendering = True
        Me.cbDO4.UseVisualStyleBackColor = False
        '
        'cbDO3
        '
        Me.cbDO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDO3.AutoSize = True
        Me.cbDO3.BackColor = System.Drawing.Color.Silver
        Me.cbDO3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDO3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDO3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDO3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO3.Location = New System.Drawing.Point(201, 49)
        Me.cbDO3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDO3.Name = "cbDO3"
        Me.cbDO3.Size = New System.Drawing.Size(89, 27)
        Me.cbDO3.TabIndex = 440
        Me.cbDO3.Text = "Road Shape"
        Me.cbDO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDO3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDO3.UseCompatibleTextRendering = True
        Me.cbDO3.UseVisualStyleBackColor = False
        '
        'cbDO2
        '
        Me.cbDO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbDO2.AutoSize = True
        Me.cbDO2.BackColor = System.Drawing.Color.Silver
        Me.cbDO2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbDO2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDO2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDO2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbDO2.Location = New System.Drawing.Point(108, 49)
        Me.cbDO2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDO2.Name = "cbDO2"
        Me.cbDO2.Size = New System.Drawing.Size(83, 27)
        Me.cbDO2.TabIndex = 441
        Me.cbDO2.Text = "    Rutting   "
        Me.cbDO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDO2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbDO2.UseCompatibleTextRendering = True
        Me.cbDO2.UseVisualStyleBackColor = False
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
        Me.GroupBox11.Controls.Add(Me.LF16de)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Controls.Add(Me.PictureBox14)
        Me.GroupBox11.Controls.Add(Me.PictureBox13)
        Me.GroupBox11.Controls.Add(Me.PictureBox12)
        Me.GroupBox11.Controls.Add(Me.LF16d)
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
        Me.GroupBox11.Controls.Add(Me.Button30)
        Me.GroupBox11.Controls.Add(Me.Label84)
        Me.GroupBox11.Controls.Add(Me.bf16d1)
        Me.GroupBox11.Controls.Add(Me.bf16d3)
        Me.GroupBox11.Controls.Add(Me.bf16d2)
        Me.GroupBox11.Controls.Add(Me.bf16d5)
        Me.GroupBox11.Controls.Add(Me.bf16d4)
        Me.GroupBox11.Controls.Add(Me.bf16d0)
        Me.GroupBox11.Controls.Add(Me.bf16e1)
        Me.GroupBox11.Controls.Add(Me.bf16e3)
        Me.GroupBox11.Controls.Add(Me.bf16e2)
        Me.GroupBox11.Controls.Add(Me.bf16e5)
        Me.GroupBox11.Controls.Add(Me.Label81)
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
        Me.LF16de.Location = New System.Drawing.Point(824, 201)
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
        Me.LF16d.Location = New System.Drawing.Point(467, 201)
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
        Me.Button30.Location = New System.Drawing.Point(499, 194)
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
        Me.Label84.Location = New System.Drawing.Point(13, 199)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(129, 18)
        Me.Label84.TabIndex = 409
        Me.Label84.Text = "Failures/Potholes"
        '
        'bf16d1
        '
        Me.bf16d1.Image = CType(resources.GetObject("bf16d1.Image"), System.Drawing.Image)
        Me.bf16d1.Location = New System.Drawing.Point(236, 194)
        Me.bf16d1.Name = "bf16d1"
        Me.bf16d1.Size = New System.Drawing.Size(28, 28)
        Me.bf16d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d1.TabIndex = 281
        Me.bf16d1.TabStop = False
        '
        'bf16d3
        '
        Me.bf16d3.Image = CType(resources.GetObject("bf16d3.Image"), System.Drawing.Image)
        Me.bf16d3.Location = New System.Drawing.Point(327, 194)
        Me.bf16d3.Name = "bf16d3"
        Me.bf16d3.Size = New System.Drawing.Size(28, 28)
        Me.bf16d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d3.TabIndex = 282
        Me.bf16d3.TabStop = False
        '
        'bf16d2
        '
        Me.bf16d2.Image = CType(resources.GetObject("bf16d2.Image"), System.Drawing.Image)
        Me.bf16d2.Location = New System.Drawing.Point(281, 194)
        Me.bf16d2.Name = "bf16d2"
        Me.bf16d2.Size = New System.Drawing.Size(28, 28)
        Me.bf16d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d2.TabIndex = 283
        Me.bf16d2.TabStop = False
        '
        'bf16d5
        '
        Me.bf16d5.Image = CType(resources.GetObject("bf16d5.Image"), System.Drawing.Image)
        Me.bf16d5.Location = New System.Drawing.Point(418, 194)
        Me.bf16d5.Name = "bf16d5"
        Me.bf16d5.Size = New System.Drawing.Size(28, 28)
        Me.bf16d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d5.TabIndex = 284
        Me.bf16d5.TabStop = False
        '
        'bf16d4
        '
        Me.bf16d4.Image = CType(resources.GetObject("bf16d4.Image"), System.Drawing.Image)
        Me.bf16d4.Location = New System.Drawing.Point(369, 194)
        Me.bf16d4.Name = "bf16d4"
        Me.bf16d4.Size = New System.Drawing.Size(28, 28)
        Me.bf16d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d4.TabIndex = 285
        Me.bf16d4.TabStop = False
        '
        'bf16d0
        '
        Me.bf16d0.Image = CType(resources.GetObject("bf16d0.Image"), System.Drawing.Image)
        Me.bf16d0.Location = New System.Drawing.Point(167, 194)
        Me.bf16d0.Name = "bf16d0"
        Me.bf16d0.Size = New System.Drawing.Size(28, 28)
        Me.bf16d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d0.TabIndex = 316
        Me.bf16d0.TabStop = False
        '
        'bf16e1
        '
        Me.bf16e1.Image = CType(resources.GetObject("bf16e1.Image"), System.Drawing.Image)
        Me.bf16e1.Location = New System.Drawing.Point(577, 194)
        Me.bf16e1.Name = "bf16e1"
        Me.bf16e1.Size = New System.Drawing.Size(28, 28)
        Me.bf16e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e1.TabIndex = 379
        Me.bf16e1.TabStop = False
        '
        'bf16e3
        '
        Me.bf16e3.Image = CType(resources.GetObject("bf16e3.Image"), System.Drawing.Image)
        Me.bf16e3.Location = New System.Drawing.Point(668, 194)
        Me.bf16e3.Name = "bf16e3"
        Me.bf16e3.Size = New System.Drawing.Size(28, 28)
        Me.bf16e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e3.TabIndex = 380
        Me.bf16e3.TabStop = False
        '
        'bf16e2
        '
        Me.bf16e2.Image = CType(resources.GetObject("bf16e2.Image"), System.Drawing.Image)
        Me.bf16e2.Location = New System.Drawing.Point(622, 194)
        Me.bf16e2.Name = "bf16e2"
        Me.bf16e2.Size = New System.Drawing.Size(28, 28)
        Me.bf16e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e2.TabIndex = 381
        Me.bf16e2.TabStop = False
        '
        'bf16e5
        '
        Me.bf16e5.Image = CType(resources.GetObject("bf16e5.Image"), System.Drawing.Image)
        Me.bf16e5.Location = New System.Drawing.Point(765, 194)
        Me.bf16e5.Name = "bf16e5"
        Me.bf16e5.Size = New System.Drawing.Size(28, 28)
        Me.bf16e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e5.TabIndex = 382
        Me.bf16e5.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Azure
        Me.Label81.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(537, 202)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 314
        Me.Label81.Text = "F16"
        Me.Label81.Visible = False
        '
        'bf16e4
        '
        Me.bf16e4.Image = CType(resources.GetObject("bf16e4.Image"), System.Drawing.Image)
        Me.bf16e4.Location = New System.Drawing.Point(715, 194)
        Me.bf16e4.Name = "bf16e4"
        Me.bf16e4.Size = New System.Drawing.Size(28, 28)
        Me.bf16e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e4.TabIndex = 383
        Me.bf16e4.TabStop = False
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(1201, 385)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(182, 109)
        Me.ListBox4.TabIndex = 568
        Me.ListBox4.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(970, 591)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(25, 41)
        Me.WebBrowser1.TabIndex = 567
        Me.WebBrowser1.Visible = False
        '
        'ButPhoto
        '
        Me.ButPhoto.AutoEllipsis = True
        Me.ButPhoto.BackColor = System.Drawing.Color.Silver
        Me.ButPhoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPhoto.Location = New System.Drawing.Point(101, 541)
        Me.ButPhoto.Name = "ButPhoto"
        Me.ButPhoto.Size = New System.Drawing.Size(124, 69)
        Me.ButPhoto.TabIndex = 566
        Me.ButPhoto.Text = "PHOTO"
        Me.ButPhoto.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1267, 31)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(115, 139)
        Me.ListBox3.TabIndex = 565
        '
        'ListLinks
        '
        Me.ListLinks.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListLinks.FormattingEnabled = True
        Me.ListLinks.ItemHeight = 15
        Me.ListLinks.Location = New System.Drawing.Point(1201, 31)
        Me.ListLinks.Name = "ListLinks"
        Me.ListLinks.Size = New System.Drawing.Size(112, 139)
        Me.ListLinks.TabIndex = 564
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(1201, 503)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(182, 109)
        Me.ListBox1.TabIndex = 569
        Me.ListBox1.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Azure
        Me.TabPage3.Controls.Add(Me.Label111)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.LF15de)
        Me.TabPage3.Controls.Add(Me.LF14de)
        Me.TabPage3.Controls.Add(Me.LF13de)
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
        Me.TabPage3.Controls.Add(Me.Button28)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.Button25)
        Me.TabPage3.Controls.Add(Me.Button24)
        Me.TabPage3.Controls.Add(Me.Button23)
        Me.TabPage3.Controls.Add(Me.Button22)
        Me.TabPage3.Controls.Add(Me.Button21)
        Me.TabPage3.Controls.Add(Me.Label83)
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
        Me.TabPage3.Controls.Add(Me.butF9E4)
        Me.TabPage3.Controls.Add(Me.butF9E5)
        Me.TabPage3.Controls.Add(Me.butF9E2)
        Me.TabPage3.Controls.Add(Me.butF9E3)
        Me.TabPage3.Controls.Add(Me.butF9E1)
        Me.TabPage3.Controls.Add(Me.butF8E4)
        Me.TabPage3.Controls.Add(Me.butF8E5)
        Me.TabPage3.Controls.Add(Me.butF8E2)
        Me.TabPage3.Controls.Add(Me.butF8E3)
        Me.TabPage3.Controls.Add(Me.butF8E1)
        Me.TabPage3.Controls.Add(Me.bf14d0)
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
        Me.TabPage3.Controls.Add(Me.butF9D0)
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
        Me.TabPage3.Controls.Add(Me.butF8D0)
        Me.TabPage3.Controls.Add(Me.butF9D4)
        Me.TabPage3.Controls.Add(Me.butF9D5)
        Me.TabPage3.Controls.Add(Me.butF9D2)
        Me.TabPage3.Controls.Add(Me.butF9D3)
        Me.TabPage3.Controls.Add(Me.butF9D1)
        Me.TabPage3.Controls.Add(Me.butF8D4)
        Me.TabPage3.Controls.Add(Me.butF8D5)
        Me.TabPage3.Controls.Add(Me.butF8D2)
        Me.TabPage3.Controls.Add(Me.butF8D3)
        Me.TabPage3.Controls.Add(Me.butF8D1)
        Me.TabPage3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "  SURFACE DISTRESS/ENGINEERING"
        '
        'LF15de
        '
        Me.LF15de.AutoSize = True
        Me.LF15de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF15de.Location = New System.Drawing.Point(932, 363)
        Me.LF15de.Name = "LF15de"
        Me.LF15de.Size = New System.Drawing.Size(13, 14)
        Me.LF15de.TabIndex = 458
        Me.LF15de.Text = "0"
        '
        'LF14de
        '
        Me.LF14de.AutoSize = True
        Me.LF14de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF14de.Location = New System.Drawing.Point(932, 323)
        Me.LF14de.Name = "LF14de"
        Me.LF14de.Size = New System.Drawing.Size(13, 14)
        Me.LF14de.TabIndex = 457
        Me.LF14de.Text = "0"
        '
        'LF13de
        '
        Me.LF13de.AutoSize = True
        Me.LF13de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF13de.Location = New System.Drawing.Point(932, 283)
        Me.LF13de.Name = "LF13de"
        Me.LF13de.Size = New System.Drawing.Size(13, 14)
        Me.LF13de.TabIndex = 456
        Me.LF13de.Text = "0"
        '
        'LF14d
        '
        Me.LF14d.AutoSize = True
        Me.LF14d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF14d.Location = New System.Drawing.Point(575, 323)
        Me.LF14d.Name = "LF14d"
        Me.LF14d.Size = New System.Drawing.Size(13, 14)
        Me.LF14d.TabIndex = 453
        Me.LF14d.Text = "0"
        '
        'LF15d
        '
        Me.LF15d.AutoSize = True
        Me.LF15d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF15d.Location = New System.Drawing.Point(575, 363)
        Me.LF15d.Name = "LF15d"
        Me.LF15d.Size = New System.Drawing.Size(13, 14)
        Me.LF15d.TabIndex = 452
        Me.LF15d.Text = "0"
        '
        'LF13d
        '
        Me.LF13d.AutoSize = True
        Me.LF13d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF13d.Location = New System.Drawing.Point(575, 283)
        Me.LF13d.Name = "LF13d"
        Me.LF13d.Size = New System.Drawing.Size(13, 14)
        Me.LF13d.TabIndex = 451
        Me.LF13d.Text = "0"
        '
        'LF12de
        '
        Me.LF12de.AutoSize = True
        Me.LF12de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF12de.Location = New System.Drawing.Point(932, 243)
        Me.LF12de.Name = "LF12de"
        Me.LF12de.Size = New System.Drawing.Size(13, 14)
        Me.LF12de.TabIndex = 450
        Me.LF12de.Text = "0"
        '
        'LF11de
        '
        Me.LF11de.AutoSize = True
        Me.LF11de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF11de.Location = New System.Drawing.Point(932, 203)
        Me.LF11de.Name = "LF11de"
        Me.LF11de.Size = New System.Drawing.Size(13, 14)
        Me.LF11de.TabIndex = 449
        Me.LF11de.Text = "0"
        '
        'LF10de
        '
        Me.LF10de.AutoSize = True
        Me.LF10de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF10de.Location = New System.Drawing.Point(932, 163)
        Me.LF10de.Name = "LF10de"
        Me.LF10de.Size = New System.Drawing.Size(13, 14)
        Me.LF10de.TabIndex = 448
        Me.LF10de.Text = "0"
        '
        'LF9de
        '
        Me.LF9de.AutoSize = True
        Me.LF9de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF9de.Location = New System.Drawing.Point(932, 123)
        Me.LF9de.Name = "LF9de"
        Me.LF9de.Size = New System.Drawing.Size(13, 14)
        Me.LF9de.TabIndex = 447
        Me.LF9de.Text = "0"
        '
        'LF8de
        '
        Me.LF8de.AutoSize = True
        Me.LF8de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF8de.Location = New System.Drawing.Point(932, 83)
        Me.LF8de.Name = "LF8de"
        Me.LF8de.Size = New System.Drawing.Size(13, 14)
        Me.LF8de.TabIndex = 446
        Me.LF8de.Text = "0"
        '
        'LF12d
        '
        Me.LF12d.AutoSize = True
        Me.LF12d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF12d.Location = New System.Drawing.Point(575, 243)
        Me.LF12d.Name = "LF12d"
        Me.LF12d.Size = New System.Drawing.Size(13, 14)
        Me.LF12d.TabIndex = 445
        Me.LF12d.Text = "0"
        '
        'LF11d
        '
        Me.LF11d.AutoSize = True
        Me.LF11d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF11d.Location = New System.Drawing.Point(575, 203)
        Me.LF11d.Name = "LF11d"
        Me.LF11d.Size = New System.Drawing.Size(13, 14)
        Me.LF11d.TabIndex = 444
        Me.LF11d.Text = "0"
        '
        'LF10d
        '
        Me.LF10d.AutoSize = True
        Me.LF10d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF10d.Location = New System.Drawing.Point(575, 163)
        Me.LF10d.Name = "LF10d"
        Me.LF10d.Size = New System.Drawing.Size(13, 14)
        Me.LF10d.TabIndex = 443
        Me.LF10d.Text = "0"
        '
        'LF9d
        '
        Me.LF9d.AutoSize = True
        Me.LF9d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF9d.Location = New System.Drawing.Point(575, 123)
        Me.LF9d.Name = "LF9d"
        Me.LF9d.Size = New System.Drawing.Size(13, 14)
        Me.LF9d.TabIndex = 442
        Me.LF9d.Text = "0"
        '
        'LF8d
        '
        Me.LF8d.AutoSize = True
        Me.LF8d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF8d.Location = New System.Drawing.Point(575, 83)
        Me.LF8d.Name = "LF8d"
        Me.LF8d.Size = New System.Drawing.Size(13, 14)
        Me.LF8d.TabIndex = 441
        Me.LF8d.Text = "0"
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(607, 356)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 28)
        Me.Button28.TabIndex = 438
        Me.Button28.Text = "?"
        Me.Button28.UseVisualStyleBackColor = False
        Me.Button28.Visible = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    End Sub


End Class
