Partial Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.cbSH5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSH5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH5.Location = New System.Drawing.Point(320, 49)
        Me.cbSH5.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSH5.Name = "cbSH5"
        Me.cbSH5.Size = New System.Drawing.Size(85, 27)
        Me.cbSH5.TabIndex = 439
        Me.cbSH5.Text = "Too Narrow"
        Me.cbSH5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSH5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSH5.UseCompatibleTextRendering = True
        Me.cbSH5.UseVisualStyleBackColor = False
        '
        'cbSH1
        '
        Me.cbSH1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSH1.AutoSize = True
        Me.cbSH1.BackColor = System.Drawing.Color.Silver
        Me.cbSH1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSH1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSH1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSH1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH1.Location = New System.Drawing.Point(12, 49)
        Me.cbSH1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSH1.Name = "cbSH1"
        Me.cbSH1.Size = New System.Drawing.Size(58, 27)
        Me.cbSH1.TabIndex = 436
        Me.cbSH1.Text = "Eroded"
        Me.cbSH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSH1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSH1.UseCompatibleTextRendering = True
        Me.cbSH1.UseVisualStyleBackColor = False
        '
        'cbSH4
        '
        Me.cbSH4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSH4.AutoSize = True
        Me.cbSH4.BackColor = System.Drawing.Color.Silver
        Me.cbSH4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSH4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSH4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSH4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH4.Location = New System.Drawing.Point(241, 49)
        Me.cbSH4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSH4.Name = "cbSH4"
        Me.cbSH4.Size = New System.Drawing.Size(69, 27)
        Me.cbSH4.TabIndex = 438
        Me.cbSH4.Text = "Too High"
        Me.cbSH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSH4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSH4.UseCompatibleTextRendering = True
        Me.cbSH4.UseVisualStyleBackColor = False
        '
        'cbSH3
        '
        Me.cbSH3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSH3.AutoSize = True
        Me.cbSH3.BackColor = System.Drawing.Color.Silver
        Me.cbSH3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSH3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSH3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSH3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH3.Location = New System.Drawing.Point(170, 49)
        Me.cbSH3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSH3.Name = "cbSH3"
        Me.cbSH3.Size = New System.Drawing.Size(61, 27)
        Me.cbSH3.TabIndex = 440
        Me.cbSH3.Text = "Inclined"
        Me.cbSH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSH3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSH3.UseCompatibleTextRendering = True
        Me.cbSH3.UseVisualStyleBackColor = False
        '
        'cbSH2
        '
        Me.cbSH2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSH2.AutoSize = True
        Me.cbSH2.BackColor = System.Drawing.Color.Silver
        Me.cbSH2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSH2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSH2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH2.Location = New System.Drawing.Point(80, 49)
        Me.cbSH2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSH2.Name = "cbSH2"
        Me.cbSH2.Size = New System.Drawing.Size(80, 27)
        Me.cbSH2.TabIndex = 441
        Me.cbSH2.Text = "Overgrown"
        Me.cbSH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSH2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSH2.UseCompatibleTextRendering = True
        Me.cbSH2.UseVisualStyleBackColor = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.cbSD5)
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
        Me.GroupBox15.Location = New System.Drawing.Point(306, 223)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox15.TabIndex = 523
        Me.GroupBox15.TabStop = False
        '
        'cbSD5
        '
        Me.cbSD5.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSD5.AutoSize = True
        Me.cbSD5.BackColor = System.Drawing.Color.Silver
        Me.cbSD5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSD5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSD5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSD5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD5.Location = New System.Drawing.Point(338, 49)
        Me.cbSD5.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSD5.Name = "cbSD5"
        Me.cbSD5.Size = New System.Drawing.Size(84, 27)
        Me.cbSD5.TabIndex = 484
        Me.cbSD5.Text = "Side Drains"
        Me.cbSD5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD5.UseCompatibleTextRendering = True
        Me.cbSD5.UseVisualStyleBackColor = False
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
        'cbSD4
        '
        Me.cbSD4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSD4.AutoSize = True
        Me.cbSD4.BackColor = System.Drawing.Color.Silver
        Me.cbSD4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSD4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSD4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSD4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD4.Location = New System.Drawing.Point(248, 49)
        Me.cbSD4.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSD4.Name = "cbSD4"
        Me.cbSD4.Size = New System.Drawing.Size(85, 27)
        Me.cbSD4.TabIndex = 483
        Me.cbSD4.Text = "   Failures   "
        Me.cbSD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD4.UseCompatibleTextRendering = True
        Me.cbSD4.UseVisualStyleBackColor = False
        '
        'cbSD3
        '
        Me.cbSD3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSD3.AutoSize = True
        Me.cbSD3.BackColor = System.Drawing.Color.Silver
        Me.cbSD3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSD3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSD3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSD3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD3.Location = New System.Drawing.Point(169, 49)
        Me.cbSD3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSD3.Name = "cbSD3"
        Me.cbSD3.Size = New System.Drawing.Size(71, 27)
        Me.cbSD3.TabIndex = 433
        Me.cbSD3.Text = "   Profile  "
        Me.cbSD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD3.UseCompatibleTextRendering = True
        Me.cbSD3.UseVisualStyleBackColor = False
        '
        'cbSD1
        '
        Me.cbSD1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSD1.AutoSize = True
        Me.cbSD1.BackColor = System.Drawing.Color.Silver
        Me.cbSD1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSD1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSD1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSD1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD1.Location = New System.Drawing.Point(12, 49)
        Me.cbSD1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSD1.Name = "cbSD1"
        Me.cbSD1.Size = New System.Drawing.Size(61, 27)
        Me.cbSD1.TabIndex = 434
        Me.cbSD1.Text = " Rutting"
        Me.cbSD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD1.UseCompatibleTextRendering = True
        Me.cbSD1.UseVisualStyleBackColor = False
        '
        'cbSD2
        '
        Me.cbSD2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSD2.AutoSize = True
        Me.cbSD2.BackColor = System.Drawing.Color.Silver
        Me.cbSD2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSD2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSD2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSD2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSD2.Location = New System.Drawing.Point(84, 49)
        Me.cbSD2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSD2.Name = "cbSD2"
        Me.cbSD2.Size = New System.Drawing.Size(75, 27)
        Me.cbSD2.TabIndex = 435
        Me.cbSD2.Text = "Shoulders"
        Me.cbSD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD2.UseCompatibleTextRendering = True
        Me.cbSD2.UseVisualStyleBackColor = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.rbSkid5)
        Me.GroupBox14.Controls.Add(Me.rbSkid4)
        Me.GroupBox14.Controls.Add(Me.rbSkid3)
        Me.GroupBox14.Controls.Add(Me.rbSkid2)
        Me.GroupBox14.Controls.Add(Me.rbSkid1)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox14.Location = New System.Drawing.Point(306, 119)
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
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox13.Location = New System.Drawing.Point(306, 16)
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
        'cbRQ1
        '
        Me.cbRQ1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ1.AutoSize = True
        Me.cbRQ1.BackColor = System.Drawing.Color.Silver
        Me.cbRQ1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ1.Location = New System.Drawing.Point(11, 50)
        Me.cbRQ1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ1.Name = "cbRQ1"
        Me.cbRQ1.Size = New System.Drawing.Size(67, 27)
        Me.cbRQ1.TabIndex = 427
        Me.cbRQ1.Text = "Potholes"
        Me.cbRQ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ1.UseCompatibleTextRendering = True
        Me.cbRQ1.UseVisualStyleBackColor = False
        '
        'cbRQ2
        '
        Me.cbRQ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ2.AutoSize = True
        Me.cbRQ2.BackColor = System.Drawing.Color.Silver
        Me.cbRQ2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ2.Location = New System.Drawing.Point(84, 50)
        Me.cbRQ2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ2.Name = "cbRQ2"
        Me.cbRQ2.Size = New System.Drawing.Size(67, 27)
        Me.cbRQ2.TabIndex = 428
        Me.cbRQ2.Text = "Patching"
        Me.cbRQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ2.UseCompatibleTextRendering = True
        Me.cbRQ2.UseVisualStyleBackColor = False
        '
        'cbRQ3
        '
        Me.cbRQ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ3.AutoSize = True
        Me.cbRQ3.BackColor = System.Drawing.Color.Silver
        Me.cbRQ3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ3.Location = New System.Drawing.Point(157, 50)
        Me.cbRQ3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ3.Name = "cbRQ3"
        Me.cbRQ3.Size = New System.Drawing.Size(79, 27)
        Me.cbRQ3.TabIndex = 429
        Me.cbRQ3.Text = "Undulation"
        Me.cbRQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ3.UseCompatibleTextRendering = True
        Me.cbRQ3.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(803, 44)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(28, 28)
        Me.Button31.TabIndex = 484
        Me.Button31.Text = "?"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button31.Visible = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(801, 354)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(28, 28)
        Me.Button34.TabIndex = 487
        Me.Button34.Text = "?"
        Me.Button34.UseVisualStyleBackColor = False
        Me.Button34.Visible = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(803, 247)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(28, 28)
        Me.Button33.TabIndex = 486
        Me.Button33.Text = "?"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(803, 142)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(28, 28)
        Me.Button32.TabIndex = 485
        Me.Button32.Text = "?"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(225, 377)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 18)
        Me.Label104.TabIndex = 425
        Me.Label104.Text = "Problem"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(225, 275)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(67, 18)
        Me.Label103.TabIndex = 424
        Me.Label103.Text = "Problem"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(206, 36)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 18)
        Me.Label92.TabIndex = 418
        Me.Label92.Text = "Roughness"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(837, 364)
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
        Me.Label94.Location = New System.Drawing.Point(837, 257)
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
        Me.Label95.Location = New System.Drawing.Point(837, 152)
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
        Me.Label96.Location = New System.Drawing.Point(225, 69)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(67, 18)
        Me.Label96.TabIndex = 414
        Me.Label96.Text = "Problem"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(837, 54)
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
        Me.Label100.Location = New System.Drawing.Point(138, 345)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(154, 18)
        Me.Label100.TabIndex = 410
        Me.Label100.Text = "Shoulders (Unpaved)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(161, 240)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(131, 18)
        Me.Label101.TabIndex = 409
        Me.Label101.Text = "Surface Drainage"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(170, 139)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(122, 18)
        Me.Label102.TabIndex = 408
        Me.Label102.Text = "Skid Resistance"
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
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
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
        Me.Label57.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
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
        Me.tAttentionOther.BackColor = System.Drawing.Color.FromArgb(184, 216, 222)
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
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(0, 192, 192)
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
    End Sub

End Class
