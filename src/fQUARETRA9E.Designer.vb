Partial Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9E))
        Me.cbSQ2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSQ2.Location = New System.Drawing.Point(88, 50)
        Me.cbSQ2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSQ2.Name = "cbSQ2"
        Me.cbSQ2.Size = New System.Drawing.Size(71, 27)
        Me.cbSQ2.TabIndex = 428
        Me.cbSQ2.Text = "Clay/Mud"
        Me.cbSQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSQ2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSQ2.UseCompatibleTextRendering = True
        Me.cbSQ2.UseVisualStyleBackColor = False
        '
        'cbSQ3
        '
        Me.cbSQ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSQ3.AutoSize = True
        Me.cbSQ3.BackColor = System.Drawing.Color.Silver
        Me.cbSQ3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSQ3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSQ3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSQ3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSQ3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSQ3.Location = New System.Drawing.Point(172, 50)
        Me.cbSQ3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSQ3.Name = "cbSQ3"
        Me.cbSQ3.Size = New System.Drawing.Size(61, 27)
        Me.cbSQ3.TabIndex = 429
        Me.cbSQ3.Text = "  Sand  "
        Me.cbSQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSQ3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSQ3.UseCompatibleTextRendering = True
        Me.cbSQ3.UseVisualStyleBackColor = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.rbLT5)
        Me.GroupBox24.Controls.Add(Me.rbLT4)
        Me.GroupBox24.Controls.Add(Me.rbLT3)
        Me.GroupBox24.Controls.Add(Me.rbLT2)
        Me.GroupBox24.Controls.Add(Me.rbLT1)
        Me.GroupBox24.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox24.Location = New System.Drawing.Point(354, 272)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(491, 52)
        Me.GroupBox24.TabIndex = 530
        Me.GroupBox24.TabStop = False
        '
        'rbLT5
        '
        Me.rbLT5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLT5.AutoSize = True
        Me.rbLT5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLT5.Location = New System.Drawing.Point(354, 16)
        Me.rbLT5.Name = "rbLT5"
        Me.rbLT5.Size = New System.Drawing.Size(62, 26)
        Me.rbLT5.TabIndex = 6
        Me.rbLT5.Text = "<25mm"
        Me.rbLT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLT5.UseVisualStyleBackColor = True
        '
        'rbLT4
        '
        Me.rbLT4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLT4.AutoSize = True
        Me.rbLT4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLT4.Location = New System.Drawing.Point(272, 16)
        Me.rbLT4.Name = "rbLT4"
        Me.rbLT4.Size = New System.Drawing.Size(72, 26)
        Me.rbLT4.TabIndex = 4
        Me.rbLT4.Text = "25-50mm"
        Me.rbLT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLT4.UseVisualStyleBackColor = True
        '
        'rbLT3
        '
        Me.rbLT3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLT3.AutoSize = True
        Me.rbLT3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLT3.Location = New System.Drawing.Point(184, 17)
        Me.rbLT3.Name = "rbLT3"
        Me.rbLT3.Size = New System.Drawing.Size(79, 26)
        Me.rbLT3.TabIndex = 2
        Me.rbLT3.Text = "50-100mm"
        Me.rbLT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLT3.UseVisualStyleBackColor = True
        '
        'rbLT2
        '
        Me.rbLT2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLT2.AutoSize = True
        Me.rbLT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLT2.Location = New System.Drawing.Point(88, 16)
        Me.rbLT2.Name = "rbLT2"
        Me.rbLT2.Size = New System.Drawing.Size(86, 26)
        Me.rbLT2.TabIndex = 1
        Me.rbLT2.Text = "100-125mm"
        Me.rbLT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLT2.UseVisualStyleBackColor = True
        '
        'rbLT1
        '
        Me.rbLT1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLT1.AutoSize = True
        Me.rbLT1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLT1.Checked = True
        Me.rbLT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLT1.Location = New System.Drawing.Point(11, 16)
        Me.rbLT1.Name = "rbLT1"
        Me.rbLT1.Size = New System.Drawing.Size(69, 26)
        Me.rbLT1.TabIndex = 0
        Me.rbLT1.TabStop = True
        Me.rbLT1.Text = ">125mm"
        Me.rbLT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbLT1.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.rbEP3)
        Me.GroupBox23.Controls.Add(Me.rbEP2)
        Me.GroupBox23.Controls.Add(Me.rbEP1)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox23.Location = New System.Drawing.Point(354, 218)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(491, 52)
        Me.GroupBox23.TabIndex = 529
        Me.GroupBox23.TabStop = False
        '
        'rbEP3
        '
        Me.rbEP3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbEP3.AutoSize = True
        Me.rbEP3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEP3.Location = New System.Drawing.Point(168, 17)
        Me.rbEP3.Name = "rbEP3"
        Me.rbEP3.Size = New System.Drawing.Size(68, 26)
        Me.rbEP3.TabIndex = 2
        Me.rbEP3.Text = "   High   "
        Me.rbEP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbEP3.UseVisualStyleBackColor = True
        '
        'rbEP2
        '
        Me.rbEP2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbEP2.AutoSize = True
        Me.rbEP2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEP2.Location = New System.Drawing.Point(88, 16)
        Me.rbEP2.Name = "rbEP2"
        Me.rbEP2.Size = New System.Drawing.Size(72, 26)
        Me.rbEP2.TabIndex = 1
        Me.rbEP2.Text = " Medium "
        Me.rbEP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbEP2.UseVisualStyleBackColor = True
        '
        'rbEP1
        '
        Me.rbEP1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbEP1.AutoSize = True
        Me.rbEP1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbEP1.Checked = True
        Me.rbEP1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEP1.Location = New System.Drawing.Point(11, 16)
        Me.rbEP1.Name = "rbEP1"
        Me.rbEP1.Size = New System.Drawing.Size(65, 26)
        Me.rbEP1.TabIndex = 0
        Me.rbEP1.TabStop = True
        Me.rbEP1.Text = "   Low   "
        Me.rbEP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbEP1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rbGD3)
        Me.GroupBox10.Controls.Add(Me.rbGD2)
        Me.GroupBox10.Controls.Add(Me.rbGD1)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox10.Location = New System.Drawing.Point(354, 166)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(491, 52)
        Me.GroupBox10.TabIndex = 528
        Me.GroupBox10.TabStop = False
        '
        'rbGD3
        '
        Me.rbGD3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGD3.AutoSize = True
        Me.rbGD3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbGD3.Location = New System.Drawing.Point(168, 16)
        Me.rbGD3.Name = "rbGD3"
        Me.rbGD3.Size = New System.Drawing.Size(67, 26)
        Me.rbGD3.TabIndex = 2
        Me.rbGD3.Text = "   Fine   "
        Me.rbGD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGD3.UseVisualStyleBackColor = True
        '
        'rbGD2
        '
        Me.rbGD2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGD2.AutoSize = True
        Me.rbGD2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbGD2.Location = New System.Drawing.Point(88, 16)
        Me.rbGD2.Name = "rbGD2"
        Me.rbGD2.Size = New System.Drawing.Size(72, 26)
        Me.rbGD2.TabIndex = 1
        Me.rbGD2.Text = " Medium "
        Me.rbGD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGD2.UseVisualStyleBackColor = True
        '
        'rbGD1
        '
        Me.rbGD1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbGD1.AutoSize = True
        Me.rbGD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGD1.Checked = True
        Me.rbGD1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbGD1.Location = New System.Drawing.Point(11, 16)
        Me.rbGD1.Name = "rbGD1"
        Me.rbGD1.Size = New System.Drawing.Size(67, 26)
        Me.rbGD1.TabIndex = 0
        Me.rbGD1.TabStop = True
        Me.rbGD1.Text = " Coarse "
        Me.rbGD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGD1.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rbMS4)
        Me.GroupBox8.Controls.Add(Me.rbMS3)
        Me.GroupBox8.Controls.Add(Me.rbMS2)
        Me.GroupBox8.Controls.Add(Me.rbMS1)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox8.Location = New System.Drawing.Point(354, 112)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(491, 52)
        Me.GroupBox8.TabIndex = 527
        Me.GroupBox8.TabStop = False
        '
        'rbMS4
        '
        Me.rbMS4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMS4.AutoSize = True
        Me.rbMS4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMS4.Location = New System.Drawing.Point(247, 16)
        Me.rbMS4.Name = "rbMS4"
        Me.rbMS4.Size = New System.Drawing.Size(78, 26)
        Me.rbMS4.TabIndex = 4
        Me.rbMS4.Text = "  >50mm  "
        Me.rbMS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMS4.UseVisualStyleBackColor = True
        '
        'rbMS3
        '
        Me.rbMS3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMS3.AutoSize = True
        Me.rbMS3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMS3.Location = New System.Drawing.Point(168, 16)
        Me.rbMS3.Name = "rbMS3"
        Me.rbMS3.Size = New System.Drawing.Size(72, 26)
        Me.rbMS3.TabIndex = 2
        Me.rbMS3.Text = "25-50mm"
        Me.rbMS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMS3.UseVisualStyleBackColor = True
        '
        'rbMS2
        '
        Me.rbMS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMS2.AutoSize = True
        Me.rbMS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMS2.Location = New System.Drawing.Point(88, 16)
        Me.rbMS2.Name = "rbMS2"
        Me.rbMS2.Size = New System.Drawing.Size(72, 26)
        Me.rbMS2.TabIndex = 1
        Me.rbMS2.Text = "13-25mm"
        Me.rbMS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMS2.UseVisualStyleBackColor = True
        '
        'rbMS1
        '
        Me.rbMS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMS1.AutoSize = True
        Me.rbMS1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMS1.Checked = True
        Me.rbMS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMS1.Location = New System.Drawing.Point(11, 16)
        Me.rbMS1.Name = "rbMS1"
        Me.rbMS1.Size = New System.Drawing.Size(70, 26)
        Me.rbMS1.TabIndex = 0
        Me.rbMS1.TabStop = True
        Me.rbMS1.Text = " <13mm "
        Me.rbMS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMS1.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(230, 132)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(110, 18)
        Me.Label31.TabIndex = 526
        Me.Label31.Text = "Maximum Size"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rbMQ5)
        Me.GroupBox7.Controls.Add(Me.rbMQ4)
        Me.GroupBox7.Controls.Add(Me.rbMQ3)
        Me.GroupBox7.Controls.Add(Me.rbMQ2)
        Me.GroupBox7.Controls.Add(Me.rbMQ1)
        Me.GroupBox7.Controls.Add(Me.cbMQ4)
        Me.GroupBox7.Controls.Add(Me.cbMQ1)
        Me.GroupBox7.Controls.Add(Me.cbMQ2)
        Me.GroupBox7.Controls.Add(Me.cbMQ3)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox7.Location = New System.Drawing.Point(354, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox7.TabIndex = 524
        Me.GroupBox7.TabStop = False
        '
        'rbMQ5
        '
        Me.rbMQ5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMQ5.AutoSize = True
        Me.rbMQ5.Location = New System.Drawing.Point(363, 16)
        Me.rbMQ5.Name = "rbMQ5"
        Me.rbMQ5.Size = New System.Drawing.Size(86, 27)
        Me.rbMQ5.TabIndex = 5
        Me.rbMQ5.Text = "        5       "
        Me.rbMQ5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMQ5.UseVisualStyleBackColor = True
        '
        'rbMQ4
        '
        Me.rbMQ4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMQ4.AutoSize = True
        Me.rbMQ4.Location = New System.Drawing.Point(264, 16)
        Me.rbMQ4.Name = "rbMQ4"
        Me.rbMQ4.Size = New System.Drawing.Size(90, 27)
        Me.rbMQ4.TabIndex = 4
        Me.rbMQ4.Text = "        4        "
        Me.rbMQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMQ4.UseVisualStyleBackColor = True
        '
        'rbMQ3
        '
        Me.rbMQ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMQ3.AutoSize = True
        Me.rbMQ3.Location = New System.Drawing.Point(161, 16)
        Me.rbMQ3.Name = "rbMQ3"
        Me.rbMQ3.Size = New System.Drawing.Size(94, 27)
        Me.rbMQ3.TabIndex = 2
        Me.rbMQ3.Text = "        3         "
        Me.rbMQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMQ3.UseVisualStyleBackColor = True
        '
        'rbMQ2
        '
        Me.rbMQ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMQ2.AutoSize = True
        Me.rbMQ2.Location = New System.Drawing.Point(86, 16)
        Me.rbMQ2.Name = "rbMQ2"
        Me.rbMQ2.Size = New System.Drawing.Size(66, 27)
        Me.rbMQ2.TabIndex = 1
        Me.rbMQ2.Text = "     2     "
        Me.rbMQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMQ2.UseVisualStyleBackColor = True
        '
        'rbMQ1
        '
        Me.rbMQ1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMQ1.AutoSize = True
        Me.rbMQ1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMQ1.Checked = True
        Me.rbMQ1.Location = New System.Drawing.Point(11, 16)
        Me.rbMQ1.Name = "rbMQ1"
        Me.rbMQ1.Size = New System.Drawing.Size(66, 27)
        Me.rbMQ1.TabIndex = 0
        Me.rbMQ1.TabStop = True
        Me.rbMQ1.Text = "     1     "
        Me.rbMQ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMQ1.UseVisualStyleBackColor = True
        '
        'cbMQ4
        '
        Me.cbMQ4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbMQ4.AutoSize = True
        Me.cbMQ4.BackColor = System.Drawing.Color.Silver
        Me.cbMQ4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbMQ4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMQ4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMQ4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ4.Location = New System.Drawing.Point(264, 50)
        Me.cbMQ4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbMQ4.Name = "cbMQ4"
        Me.cbMQ4.Size = New System.Drawing.Size(86, 27)
        Me.cbMQ4.TabIndex = 503
        Me.cbMQ4.Text = "Loose Sand"
        Me.cbMQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbMQ4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbMQ4.UseCompatibleTextRendering = True
        Me.cbMQ4.UseVisualStyleBackColor = False
        '
        'cbMQ1
        '
        Me.cbMQ1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbMQ1.AutoSize = True
        Me.cbMQ1.BackColor = System.Drawing.Color.Silver
        Me.cbMQ1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbMQ1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMQ1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMQ1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ1.Location = New System.Drawing.Point(11, 50)
        Me.cbMQ1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbMQ1.Name = "cbMQ1"
        Me.cbMQ1.Size = New System.Drawing.Size(68, 27)
        Me.cbMQ1.TabIndex = 427
        Me.cbMQ1.Text = "Oversize"
        Me.cbMQ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbMQ1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbMQ1.UseCompatibleTextRendering = True
        Me.cbMQ1.UseVisualStyleBackColor = False
        '
        'cbMQ2
        '
        Me.cbMQ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbMQ2.AutoSize = True
        Me.cbMQ2.BackColor = System.Drawing.Color.Silver
        Me.cbMQ2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbMQ2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMQ2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMQ2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ2.Location = New System.Drawing.Point(86, 50)
        Me.cbMQ2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbMQ2.Name = "cbMQ2"
        Me.cbMQ2.Size = New System.Drawing.Size(64, 27)
        Me.cbMQ2.TabIndex = 428
        Me.cbMQ2.Text = "Clay/Silt"
        Me.cbMQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbMQ2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbMQ2.UseCompatibleTextRendering = True
        Me.cbMQ2.UseVisualStyleBackColor = False
        '
        'cbMQ3
        '
        Me.cbMQ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbMQ3.AutoSize = True
        Me.cbMQ3.BackColor = System.Drawing.Color.Silver
        Me.cbMQ3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbMQ3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMQ3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMQ3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbMQ3.Location = New System.Drawing.Point(161, 50)
        Me.cbMQ3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbMQ3.Name = "cbMQ3"
        Me.cbMQ3.Size = New System.Drawing.Size(94, 27)
        Me.cbMQ3.TabIndex = 429
        Me.cbMQ3.Text = "Loose Gravel"
        Me.cbMQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbMQ3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbMQ3.UseCompatibleTextRendering = True
        Me.cbMQ3.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(225, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 18)
        Me.Label29.TabIndex = 523
        Me.Label29.Text = "Material Quality"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(273, 59)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 18)
        Me.Label30.TabIndex = 522
        Me.Label30.Text = "Problem"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(223, 292)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(121, 18)
        Me.Label109.TabIndex = 462
        Me.Label109.Text = "Layer Thickness"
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
        Me.GroupBox9.Controls.Add(Me.Button18)
        Me.GroupBox9.Controls.Add(Me.Button19)
        Me.GroupBox9.Controls.Add(Me.Button20)
        Me.GroupBox9.Location = New System.Drawing.Point(1005, 174)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(371, 190)
        Me.GroupBox9.TabIndex = 447
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        Me.GroupBox9.Visible = False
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
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(19, 34)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(28, 28)
        Me.Button18.TabIndex = 283
        Me.Button18.Text = "?"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(53, 33)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 28)
        Me.Button19.TabIndex = 284
        Me.Button19.Text = "?"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(19, 68)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 28)
        Me.Button20.TabIndex = 285
        Me.Button20.Text = "?"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(220, 400)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 18)
        Me.Label27.TabIndex = 132
        Me.Label27.Text = "Subgrade Quality"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(281, 433)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 18)
        Me.Label26.TabIndex = 131
        Me.Label26.Text = "Problem"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(201, 344)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(143, 18)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "Exposed Subgrade"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(276, 186)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 18)
        Me.Label23.TabIndex = 129
        Me.Label23.Text = "Grading"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(231, 238)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(109, 18)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Estimated ""PI"""
        '
        'rbRQ4
        '
        Me.rbRQ4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ4.AutoSize = True
        Me.rbRQ4.Location = New System.Drawing.Point(259, 16)
        Me.rbRQ4.Name = "rbRQ4"
        Me.rbRQ4.Size = New System.Drawing.Size(98, 27)
        Me.rbRQ4.TabIndex = 4
        Me.rbRQ4.Text = "         4         "
        Me.rbRQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ4.UseVisualStyleBackColor = True
        '
        'rbRQ2
        '
        Me.rbRQ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ2.AutoSize = True
        Me.rbRQ2.Location = New System.Drawing.Point(107, 16)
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
        Me.rbRQ1.Size = New System.Drawing.Size(90, 27)
        Me.rbRQ1.TabIndex = 0
        Me.rbRQ1.TabStop = True
        Me.rbRQ1.Text = "        1        "
        Me.rbRQ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ1.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.cbTY5)
        Me.GroupBox14.Controls.Add(Me.cbTY6)
        Me.GroupBox14.Controls.Add(Me.cbTY3)
        Me.GroupBox14.Controls.Add(Me.cbTY4)
        Me.GroupBox14.Controls.Add(Me.rbTY5)
        Me.GroupBox14.Controls.Add(Me.rbTY4)
        Me.GroupBox14.Controls.Add(Me.rbTY3)
        Me.GroupBox14.Controls.Add(Me.rbTY2)
        Me.GroupBox14.Controls.Add(Me.rbTY1)
        Me.GroupBox14.Controls.Add(Me.cbTY1)
        Me.GroupBox14.Controls.Add(Me.cbTY2)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox14.Location = New System.Drawing.Point(258, 92)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(634, 83)
        Me.GroupBox14.TabIndex = 522
        Me.GroupBox14.TabStop = False
        '
        'cbTY5
        '
        Me.cbTY5.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbTY5.AutoSize = True
        Me.cbTY5.BackColor = System.Drawing.Color.Silver
        Me.cbTY5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbTY5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTY5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTY5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY5.Location = New System.Drawing.Point(391, 50)
        Me.cbTY5.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTY5.Name = "cbTY5"
        Me.cbTY5.Size = New System.Drawing.Size(83, 27)
        Me.cbTY5.TabIndex = 435
        Me.cbTY5.Text = "    Steep     "
        Me.cbTY5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbTY5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbTY5.UseCompatibleTextRendering = True
        Me.cbTY5.UseVisualStyleBackColor = False
        '
        'cbTY6
        '
        Me.cbTY6.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbTY6.AutoSize = True
        Me.cbTY6.BackColor = System.Drawing.Color.Silver
        Me.cbTY6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbTY6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTY6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTY6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY6.Location = New System.Drawing.Point(489, 50)
        Me.cbTY6.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTY6.Name = "cbTY6"
        Me.cbTY6.Size = New System.Drawing.Size(69, 27)
        Me.cbTY6.TabIndex = 436
        Me.cbTY6.Text = "Drainage"
        Me.cbTY6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbTY6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbTY6.UseCompatibleTextRendering = True
        Me.cbTY6.UseVisualStyleBackColor = False
        '
        'cbTY3
        '
        Me.cbTY3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbTY3.AutoSize = True
        Me.cbTY3.BackColor = System.Drawing.Color.Silver
        Me.cbTY3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbTY3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTY3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTY3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY3.Location = New System.Drawing.Point(202, 50)
        Me.cbTY3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTY3.Name = "cbTY3"
        Me.cbTY3.Size = New System.Drawing.Size(82, 27)
        Me.cbTY3.TabIndex = 433
        Me.cbTY3.Text = "    Rocky    "
        Me.cbTY3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbTY3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbTY3.UseCompatibleTextRendering = True
        Me.cbTY3.UseVisualStyleBackColor = False
        '
        'cbTY4
        '
        Me.cbTY4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbTY4.AutoSize = True
        Me.cbTY4.BackColor = System.Drawing.Color.Silver
        Me.cbTY4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbTY4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTY4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTY4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY4.Location = New System.Drawing.Point(294, 50)
        Me.cbTY4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTY4.Name = "cbTY4"
        Me.cbTY4.Size = New System.Drawing.Size(86, 27)
        Me.cbTY4.TabIndex = 434
        Me.cbTY4.Text = " Vegetation "
        Me.cbTY4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbTY4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbTY4.UseCompatibleTextRendering = True
        Me.cbTY4.UseVisualStyleBackColor = False
        '
        'rbTY5
        '
        Me.rbTY5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTY5.AutoSize = True
        Me.rbTY5.Location = New System.Drawing.Point(391, 16)
        Me.rbTY5.Name = "rbTY5"
        Me.rbTY5.Size = New System.Drawing.Size(86, 27)
        Me.rbTY5.TabIndex = 5
        Me.rbTY5.Text = "        5       "
        Me.rbTY5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTY5.UseVisualStyleBackColor = True
        '
        'rbTY4
        '
        Me.rbTY4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTY4.AutoSize = True
        Me.rbTY4.Location = New System.Drawing.Point(294, 16)
        Me.rbTY4.Name = "rbTY4"
        Me.rbTY4.Size = New System.Drawing.Size(90, 27)
        Me.rbTY4.TabIndex = 4
        Me.rbTY4.Text = "        4        "
        Me.rbTY4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTY4.UseVisualStyleBackColor = True
        '
        'rbTY3
        '
        Me.rbTY3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTY3.AutoSize = True
        Me.rbTY3.Location = New System.Drawing.Point(201, 16)
        Me.rbTY3.Name = "rbTY3"
        Me.rbTY3.Size = New System.Drawing.Size(86, 27)
        Me.rbTY3.TabIndex = 2
        Me.rbTY3.Text = "       3        "
        Me.rbTY3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTY3.UseVisualStyleBackColor = True
        '
        'rbTY2
        '
        Me.rbTY2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTY2.AutoSize = True
        Me.rbTY2.Location = New System.Drawing.Point(120, 16)
        Me.rbTY2.Name = "rbTY2"
        Me.rbTY2.Size = New System.Drawing.Size(74, 27)
        Me.rbTY2.TabIndex = 1
        Me.rbTY2.Text = "      2      "
        Me.rbTY2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTY2.UseVisualStyleBackColor = True
        '
        'rbTY1
        '
        Me.rbTY1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTY1.AutoSize = True
        Me.rbTY1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTY1.Checked = True
        Me.rbTY1.Location = New System.Drawing.Point(11, 16)
        Me.rbTY1.Name = "rbTY1"
        Me.rbTY1.Size = New System.Drawing.Size(102, 27)
        Me.rbTY1.TabIndex = 0
        Me.rbTY1.TabStop = True
        Me.rbTY1.Text = "         1          "
        Me.rbTY1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTY1.UseVisualStyleBackColor = True
        '
        'cbTY1
        '
        Me.cbTY1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbTY1.AutoSize = True
        Me.cbTY1.BackColor = System.Drawing.Color.Silver
        Me.cbTY1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbTY1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTY1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTY1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY1.Location = New System.Drawing.Point(12, 50)
        Me.cbTY1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTY1.Name = "cbTY1"
        Me.cbTY1.Size = New System.Drawing.Size(103, 27)
        Me.cbTY1.TabIndex = 431
        Me.cbTY1.Text = "Loose Material"
        Me.cbTY1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbTY1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbTY1.UseCompatibleTextRendering = True
        Me.cbTY1.UseVisualStyleBackColor = False
        '
        'cbTY2
        '
        Me.cbTY2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbTY2.AutoSize = True
        Me.cbTY2.BackColor = System.Drawing.Color.Silver
        Me.cbTY2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbTY2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTY2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTY2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbTY2.Location = New System.Drawing.Point(120, 50)
        Me.cbTY2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbTY2.Name = "cbTY2"
        Me.cbTY2.Size = New System.Drawing.Size(71, 27)
        Me.cbTY2.TabIndex = 432
        Me.cbTY2.Text = "    Clay    "
        Me.cbTY2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbTY2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbTY2.UseCompatibleTextRendering = True
        Me.cbTY2.UseVisualStyleBackColor = False
        '
        'rbRQ3
        '
        Me.rbRQ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ3.AutoSize = True
        Me.rbRQ3.Location = New System.Drawing.Point(179, 16)
        Me.rbRQ3.Name = "rbRQ3"
        Me.rbRQ3.Size = New System.Drawing.Size(74, 27)
        Me.rbRQ3.TabIndex = 2
        Me.rbRQ3.Text = "     3       "
        Me.rbRQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ3.UseVisualStyleBackColor = True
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
        Me.cbRQ4.Location = New System.Drawing.Point(259, 50)
        Me.cbRQ4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ4.Name = "cbRQ4"
        Me.cbRQ4.Size = New System.Drawing.Size(97, 27)
        Me.cbRQ4.TabIndex = 503
        Me.cbRQ4.Text = "Rock Outcrop"
        Me.cbRQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ4.UseCompatibleTextRendering = True
        Me.cbRQ4.UseVisualStyleBackColor = False
        '
        'rbRQ5
        '
        Me.rbRQ5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRQ5.AutoSize = True
        Me.rbRQ5.Location = New System.Drawing.Point(363, 16)
        Me.rbRQ5.Name = "rbRQ5"
        Me.rbRQ5.Size = New System.Drawing.Size(86, 27)
        Me.rbRQ5.TabIndex = 5
        Me.rbRQ5.Text = "        5       "
        Me.rbRQ5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRQ5.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label113)
        Me.GroupBox17.Controls.Add(Me.Label114)
        Me.GroupBox17.Controls.Add(Me.Label115)
        Me.GroupBox17.Controls.Add(Me.Label116)
        Me.GroupBox17.Controls.Add(Me.cbED1)
        Me.GroupBox17.Controls.Add(Me.cbED3)
        Me.GroupBox17.Controls.Add(Me.cbED2)
        Me.GroupBox17.Controls.Add(Me.LF17de)
        Me.GroupBox17.Controls.Add(Me.LF17d)
        Me.GroupBox17.Controls.Add(Me.bf17d1)
        Me.GroupBox17.Controls.Add(Me.bf17d3)
        Me.GroupBox17.Controls.Add(Me.bf17d2)
        Me.GroupBox17.Controls.Add(Me.bf17d5)
        Me.GroupBox17.Controls.Add(Me.bf17d4)
        Me.GroupBox17.Controls.Add(Me.bf17d0)
        Me.GroupBox17.Controls.Add(Me.bf17e1)
        Me.GroupBox17.Controls.Add(Me.bf17e3)
        Me.GroupBox17.Controls.Add(Me.bf17e2)
        Me.GroupBox17.Controls.Add(Me.bf17e5)
        Me.GroupBox17.Controls.Add(Me.bf17e4)
        Me.GroupBox17.Location = New System.Drawing.Point(34, 22)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(640, 134)
        Me.GroupBox17.TabIndex = 529
        Me.GroupBox17.TabStop = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(341, 31)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(227, 13)
        Me.Label113.TabIndex = 532
        Me.Label113.Text = "Minor                    Warning                    Severe"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(68, 32)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(209, 13)
        Me.Label114.TabIndex = 531
        Me.Label114.Text = "Minor                  Warning                Severe"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(418, 13)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(62, 16)
        Me.Label115.TabIndex = 530
        Me.Label115.Text = "EXTENT"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(140, 13)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(65, 16)
        Me.Label116.TabIndex = 529
        Me.Label116.Text = "DEGREE"
        '
        'cbED1
        '
        Me.cbED1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbED1.AutoSize = True
        Me.cbED1.BackColor = System.Drawing.Color.Silver
        Me.cbED1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbED1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbED1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbED1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbED1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbED1.Location = New System.Drawing.Point(22, 96)
        Me.cbED1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbED1.Name = "cbED1"
        Me.cbED1.Size = New System.Drawing.Size(85, 27)
        Me.cbED1.TabIndex = 526
        Me.cbED1.Text = "Edge Break"
        Me.cbED1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbED1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbED1.UseCompatibleTextRendering = True
        Me.cbED1.UseVisualStyleBackColor = False
        '
        'cbED3
        '
        Me.cbED3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbED3.AutoSize = True
        Me.cbED3.BackColor = System.Drawing.Color.Silver
        Me.cbED3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbED3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbED3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbED3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbED3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbED3.Location = New System.Drawing.Point(184, 96)
        Me.cbED3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbED3.Name = "cbED3"
        Me.cbED3.Size = New System.Drawing.Size(91, 27)
        Me.cbED3.TabIndex = 527
        Me.cbED3.Text = "Edge Cracks"
        Me.cbED3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbED3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbED3.UseCompatibleTextRendering = True
        Me.cbED3.UseVisualStyleBackColor = False
        '
        'cbED2
        '
        Me.cbED2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbED2.AutoSize = True
        Me.cbED2.BackColor = System.Drawing.Color.Silver
        Me.cbED2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbED2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbED2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbED2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbED2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbED2.Location = New System.Drawing.Point(114, 96)
        Me.cbED2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbED2.Name = "cbED2"
        Me.cbED2.Size = New System.Drawing.Size(65, 27)
        Me.cbED2.TabIndex = 528
        Me.cbED2.Text = "Drop Off"
        Me.cbED2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbED2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbED2.UseCompatibleTextRendering = True
        Me.cbED2.UseVisualStyleBackColor = False
        '
        'LF17de
        '
        Me.LF17de.AutoSize = True
        Me.LF17de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF17de.Location = New System.Drawing.Point(591, 61)
        Me.LF17de.Name = "LF17de"
        Me.LF17de.Size = New System.Drawing.Size(13, 14)
        Me.LF17de.TabIndex = 519
        Me.LF17de.Text = "0"
        '
        'LF17d
        '
        Me.LF17d.AutoSize = True
        Me.LF17d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF17d.Location = New System.Drawing.Point(278, 61)
        Me.LF17d.Name = "LF17d"
        Me.LF17d.Size = New System.Drawing.Size(13, 14)
        Me.LF17d.TabIndex = 518
        Me.LF17d.Text = "0"
        '
        'bf17d1
        '
        Me.bf17d1.Image = CType(resources.GetObject("bf17d1.Image"), System.Drawing.Image)
        Me.bf17d1.Location = New System.Drawing.Point(71, 53)
        Me.bf17d1.Name = "bf17d1"
        Me.bf17d1.Size = New System.Drawing.Size(28, 28)
        Me.bf17d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d1.TabIndex = 505
        Me.bf17d1.TabStop = False
        '
        'bf17d3
        '
        Me.bf17d3.Image = CType(resources.GetObject("bf17d3.Image"), System.Drawing.Image)
        Me.bf17d3.Location = New System.Drawing.Point(157, 53)
        Me.bf17d3.Name = "bf17d3"
        Me.bf17d3.Size = New System.Drawing.Size(28, 28)
        Me.bf17d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d3.TabIndex = 506
        Me.bf17d3.TabStop = False
        '
        'bf17d2
        '
        Me.bf17d2.Image = CType(resources.GetObject("bf17d2.Image"), System.Drawing.Image)
        Me.bf17d2.Location = New System.Drawing.Point(114, 53)
        Me.bf17d2.Name = "bf17d2"
        Me.bf17d2.Size = New System.Drawing.Size(28, 28)
        Me.bf17d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d2.TabIndex = 507
        Me.bf17d2.TabStop = False
        '
        'bf17d5
        '
        Me.bf17d5.Image = CType(resources.GetObject("bf17d5.Image"), System.Drawing.Image)
        Me.bf17d5.Location = New System.Drawing.Point(243, 53)
        Me.bf17d5.Name = "bf17d5"
        Me.bf17d5.Size = New System.Drawing.Size(28, 28)
        Me.bf17d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d5.TabIndex = 508
        Me.bf17d5.TabStop = False
        '
        'bf17d4
        '
        Me.bf17d4.Image = CType(resources.GetObject("bf17d4.Image"), System.Drawing.Image)
        Me.bf17d4.Location = New System.Drawing.Point(201, 53)
        Me.bf17d4.Name = "bf17d4"
        Me.bf17d4.Size = New System.Drawing.Size(28, 28)
        Me.bf17d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d4.TabIndex = 509
        Me.bf17d4.TabStop = False
        '
        'bf17d0
        '
        Me.bf17d0.Image = CType(resources.GetObject("bf17d0.Image"), System.Drawing.Image)
        Me.bf17d0.Location = New System.Drawing.Point(16, 53)
        Me.bf17d0.Name = "bf17d0"
        Me.bf17d0.Size = New System.Drawing.Size(28, 28)
        Me.bf17d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d0.TabIndex = 510
        Me.bf17d0.TabStop = False
        '
        'bf17e1
        '
        Me.bf17e1.Image = CType(resources.GetObject("bf17e1.Image"), System.Drawing.Image)
        Me.bf17e1.Location = New System.Drawing.Point(344, 53)
        Me.bf17e1.Name = "bf17e1"
        Me.bf17e1.Size = New System.Drawing.Size(28, 28)
        Me.bf17e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e1.TabIndex = 511
        Me.bf17e1.TabStop = False
        '
        'bf17e3
        '
        Me.bf17e3.Image = CType(resources.GetObject("bf17e3.Image"), System.Drawing.Image)
        Me.bf17e3.Location = New System.Drawing.Point(437, 53)
        Me.bf17e3.Name = "bf17e3"
        Me.bf17e3.Size = New System.Drawing.Size(28, 28)
        Me.bf17e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e3.TabIndex = 512
        Me.bf17e3.TabStop = False
        '
        'bf17e2
        '
        Me.bf17e2.Image = CType(resources.GetObject("bf17e2.Image"), System.Drawing.Image)
        Me.bf17e2.Location = New System.Drawing.Point(390, 53)
        Me.bf17e2.Name = "bf17e2"
        Me.bf17e2.Size = New System.Drawing.Size(28, 28)
        Me.bf17e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e2.TabIndex = 513
        Me.bf17e2.TabStop = False
        '
        'bf17e5
        '
        Me.bf17e5.Image = CType(resources.GetObject("bf17e5.Image"), System.Drawing.Image)
        Me.bf17e5.Location = New System.Drawing.Point(535, 52)
        Me.bf17e5.Name = "bf17e5"
        Me.bf17e5.Size = New System.Drawing.Size(28, 28)
        Me.bf17e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e5.TabIndex = 514
        Me.bf17e5.TabStop = False
        '
        'bf17e4
        '
        Me.bf17e4.Image = CType(resources.GetObject("bf17e4.Image"), System.Drawing.Image)
        Me.bf17e4.Location = New System.Drawing.Point(484, 52)
        Me.bf17e4.Name = "bf17e4"
        Me.bf17e4.Size = New System.Drawing.Size(28, 28)
        Me.bf17e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e4.TabIndex = 515
        Me.bf17e4.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.rbSA5)
        Me.GroupBox15.Controls.Add(Me.rbSA4)
        Me.GroupBox15.Controls.Add(Me.rbSA3)
        Me.GroupBox15.Controls.Add(Me.rbSA2)
        Me.GroupBox15.Controls.Add(Me.rbSA1)
        Me.GroupBox15.Controls.Add(Me.cbSA4)
        Me.GroupBox15.Controls.Add(Me.cbSA3)
        Me.GroupBox15.Controls.Add(Me.cbSA1)
        Me.GroupBox15.Controls.Add(Me.cbSA2)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox15.Location = New System.Drawing.Point(258, 181)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox15.TabIndex = 523
        Me.GroupBox15.TabStop = False
        '
        'rbSA5
        '
        Me.rbSA5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSA5.AutoSize = True
        Me.rbSA5.Location = New System.Drawing.Point(391, 16)
        Me.rbSA5.Name = "rbSA5"
        Me.rbSA5.Size = New System.Drawing.Size(86, 27)
        Me.rbSA5.TabIndex = 5
        Me.rbSA5.Text = "        5       "
        Me.rbSA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSA5.UseVisualStyleBackColor = True
        '
        'rbSA4
        '
        Me.rbSA4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSA4.AutoSize = True
        Me.rbSA4.Location = New System.Drawing.Point(297, 16)
        Me.rbSA4.Name = "rbSA4"
        Me.rbSA4.Size = New System.Drawing.Size(86, 27)
        Me.rbSA4.TabIndex = 4
        Me.rbSA4.Text = "        4       "
        Me.rbSA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSA4.UseVisualStyleBackColor = True
        '
        'rbSA3
        '
        Me.rbSA3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSA3.AutoSize = True
        Me.rbSA3.Location = New System.Drawing.Point(199, 16)
        Me.rbSA3.Name = "rbSA3"
        Me.rbSA3.Size = New System.Drawing.Size(90, 27)
        Me.rbSA3.TabIndex = 2
        Me.rbSA3.Text = "        3        "
        Me.rbSA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSA3.UseVisualStyleBackColor = True
        '
        'rbSA2
        '
        Me.rbSA2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSA2.AutoSize = True
    End Sub
End Class
