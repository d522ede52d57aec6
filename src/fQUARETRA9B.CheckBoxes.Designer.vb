Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(607, 396)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 28)
        Me.Button30.TabIndex = 439
        Me.Button30.Text = "?"
        Me.Button30.UseVisualStyleBackColor = False
        Me.Button30.Visible = False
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
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(607, 316)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 28)
        Me.Button27.TabIndex = 437
        Me.Button27.Text = "?"
        Me.Button27.UseVisualStyleBackColor = False
        Me.Button27.Visible = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(607, 276)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(28, 28)
        Me.Button26.TabIndex = 436
        Me.Button26.Text = "?"
        Me.Button26.UseVisualStyleBackColor = False
        Me.Button26.Visible = False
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
        Me.cbSD3.Size = New System.Drawing.Size(74, 27)
        Me.cbSD3.TabIndex = 433
        Me.cbSD3.Text = "Alignment"
        Me.cbSD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD3.UseCompatibleTextRendering = True
        Me.cbSD3.UseVisualStyleBackColor = False
        '
        'cbSkid2
        '
        Me.cbSkid2.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSkid2.AutoSize = True
        Me.cbSkid2.BackColor = System.Drawing.Color.Silver
        Me.cbSkid2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSkid2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSkid2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSkid2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSkid2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSkid2.Location = New System.Drawing.Point(86, 50)
        Me.cbSkid2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSkid2.Name = "cbSkid2"
        Me.cbSkid2.Size = New System.Drawing.Size(66, 27)
        Me.cbSkid2.TabIndex = 432
        Me.cbSkid2.Text = "Polished"
        Me.cbSkid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSkid2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSkid2.UseCompatibleTextRendering = True
        Me.cbSkid2.UseVisualStyleBackColor = False
        '
        'cbSkid1
        '
        Me.cbSkid1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSkid1.AutoSize = True
        Me.cbSkid1.BackColor = System.Drawing.Color.Silver
        Me.cbSkid1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSkid1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSkid1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSkid1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSkid1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSkid1.Location = New System.Drawing.Point(12, 50)
        Me.cbSkid1.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSkid1.Name = "cbSkid1"
        Me.cbSkid1.Size = New System.Drawing.Size(67, 27)
        Me.cbSkid1.TabIndex = 431
        Me.cbSkid1.Text = "Bleeding"
        Me.cbSkid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSkid1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSkid1.UseCompatibleTextRendering = True
        Me.cbSkid1.UseVisualStyleBackColor = False
        '
        'cbRQ5
        '
        Me.cbRQ5.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ5.AutoSize = True
        Me.cbRQ5.BackColor = System.Drawing.Color.Silver
        Me.cbRQ5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ5.Location = New System.Drawing.Point(338, 50)
        Me.cbRQ5.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ5.Name = "cbRQ5"
        Me.cbRQ5.Size = New System.Drawing.Size(85, 27)
        Me.cbRQ5.TabIndex = 430
        Me.cbRQ5.Text = "Corrugation"
        Me.cbRQ5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ5.UseCompatibleTextRendering = True
        Me.cbRQ5.UseVisualStyleBackColor = False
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
        Me.Label104.Location = New System.Drawing.Point(227, 320)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 18)
        Me.Label104.TabIndex = 425
        Me.Label104.Text = "Problem"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(227, 233)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(67, 18)
        Me.Label103.TabIndex = 424
        Me.Label103.Text = "Problem"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(227, 145)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(67, 18)
        Me.Label88.TabIndex = 423
        Me.Label88.Text = "Problem"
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
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(803, 297)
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
        Me.Button33.Location = New System.Drawing.Point(805, 205)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(28, 28)
        Me.Button33.TabIndex = 486
        Me.Button33.Text = "?"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(805, 115)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(28, 28)
        Me.Button32.TabIndex = 485
        Me.Button32.Text = "?"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(805, 31)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(28, 28)
        Me.Button31.TabIndex = 484
        Me.Button31.Text = "?"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button31.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(607, 236)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 28)
        Me.Button25.TabIndex = 435
        Me.Button25.Text = "?"
        Me.Button25.UseVisualStyleBackColor = False
        Me.Button25.Visible = False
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
        Me.cbSD4.Size = New System.Drawing.Size(84, 27)
        Me.cbSD4.TabIndex = 483
        Me.cbSD4.Text = "Side Drains"
        Me.cbSD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSD4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbSD4.UseCompatibleTextRendering = True
        Me.cbSD4.UseVisualStyleBackColor = False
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
        'cbSH5
        '
        Me.cbSH5.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbSH5.AutoSize = True
        Me.cbSH5.BackColor = System.Drawing.Color.Silver
        Me.cbSH5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbSH5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbSH5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(607, 196)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 28)
        Me.Button24.TabIndex = 434
        Me.Button24.Text = "?"
        Me.Button24.UseVisualStyleBackColor = False
        Me.Button24.Visible = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(607, 156)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 28)
        Me.Button23.TabIndex = 433
        Me.Button23.Text = "?"
        Me.Button23.UseVisualStyleBackColor = False
        Me.Button23.Visible = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(607, 116)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 28)
        Me.Button22.TabIndex = 432
        Me.Button22.Text = "?"
        Me.Button22.UseVisualStyleBackColor = False
        Me.Button22.Visible = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(607, 76)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 28)
        Me.Button21.TabIndex = 431
        Me.Button21.Text = "?"
        Me.Button21.UseVisualStyleBackColor = False
        Me.Button21.Visible = False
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
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(208, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 18)
        Me.Label92.TabIndex = 418
        Me.Label92.Text = "Roughness"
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
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Azure
        Me.Label84.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(121, 401)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(129, 18)
        Me.Label84.TabIndex = 409
        Me.Label84.Text = "Failures/Potholes"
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
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Azure
        Me.Label83.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(181, 361)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(69, 18)
        Me.Label83.TabIndex = 405
        Me.Label83.Text = "Patching"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Azure
        Me.Label81.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(645, 404)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 314
        Me.Label81.Text = "F16"
        Me.Label81.Visible = False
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
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Azure
        Me.Label78.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(645, 364)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(25, 13)
        Me.Label78.TabIndex = 311
        Me.Label78.Text = "F15"
        Me.Label78.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(763, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(62, 16)
        Me.Label66.TabIndex = 306
        Me.Label66.Text = "EXTENT"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(421, 23)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 16)
        Me.Label67.TabIndex = 305
        Me.Label67.Text = "DEGREE"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(645, 324)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(25, 13)
        Me.Label77.TabIndex = 304
        Me.Label77.Text = "F14"
        Me.Label77.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(645, 284)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(25, 13)
        Me.Label76.TabIndex = 303
        Me.Label76.Text = "F13"
        Me.Label76.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(91, 321)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(159, 18)
        Me.Label75.TabIndex = 302
        Me.Label75.Text = "Undulation/Settlement"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(194, 281)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(56, 18)
        Me.Label74.TabIndex = 246
        Me.Label74.Text = "Rutting"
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
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(645, 244)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 13)
        Me.Label61.TabIndex = 223
        Me.Label61.Text = "F12"
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(645, 204)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 13)
        Me.Label62.TabIndex = 222
        Me.Label62.Text = "F11"
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(645, 164)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(25, 13)
        Me.Label63.TabIndex = 221
        Me.Label63.Text = "F10"
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(648, 124)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(19, 13)
        Me.Label64.TabIndex = 220
        Me.Label64.Text = "F9"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(648, 84)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 13)
        Me.Label65.TabIndex = 219
        Me.Label65.Text = "F8"
        Me.Label65.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(180, 241)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(70, 18)
        Me.Label68.TabIndex = 216
        Me.Label68.Text = "Pumping"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(120, 201)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 18)
        Me.Label69.TabIndex = 215
        Me.Label69.Text = "Crocodile Cracks"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(112, 161)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(138, 18)
        Me.Label70.TabIndex = 214
        Me.Label70.Text = "Transverse Cracks"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(104, 121)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(146, 18)
        Me.Label71.TabIndex = 213
        Me.Label71.Text = "Longitudinal Cracks"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(149, 81)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(101, 18)
        Me.Label72.TabIndex = 212
        Me.Label72.Text = "Block Cracks"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(839, 307)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(25, 13)
        Me.Label93.TabIndex = 417
        Me.Label93.Text = "F21"
        Me.Label93.Visible = False
        '
        'pichelpbut
        '
        Me.pichelpbut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pichelpbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.pichelpbut.Location = New System.Drawing.Point(832, 585)
        Me.pichelpbut.Name = "pichelpbut"
        Me.pichelpbut.Size = New System.Drawing.Size(52, 48)
        Me.pichelpbut.TabIndex = 503
        Me.pichelpbut.Text = "x"
        Me.pichelpbut.UseVisualStyleBackColor = False
        Me.pichelpbut.Visible = False
        '
        'butExit
        '
        Me.butExit.BackColor = System.Drawing.Color.Red
        Me.butExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butExit.Location = New System.Drawing.Point(1007, 587)
        Me.butExit.Name = "butExit"
        Me.butExit.Size = New System.Drawing.Size(108, 48)
        Me.butExit.TabIndex = 469
        Me.butExit.Text = "EXIT"
        Me.butExit.UseVisualStyleBackColor = False
        '
        'butAbout
        '
        Me.butAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butAbout.Location = New System.Drawing.Point(1007, 538)
        Me.butAbout.Name = "butAbout"
        Me.butAbout.Size = New System.Drawing.Size(108, 46)
        Me.butAbout.TabIndex = 468
        Me.butAbout.Text = "ABOUT"
        Me.butAbout.UseVisualStyleBackColor = False
        Me.butAbout.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(475, 774)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 466
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'toutfilename
        '
        Me.toutfilename.AutoSize = True
        Me.toutfilename.Location = New System.Drawing.Point(19, 550)
        Me.toutfilename.Name = "toutfilename"
        Me.toutfilename.Size = New System.Drawing.Size(0, 13)
        Me.toutfilename.TabIndex = 465
        '
        'butSave
        '
        Me.butSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butSave.Location = New System.Drawing.Point(403, 544)
        Me.butSave.Name = "butSave"
        Me.butSave.Size = New System.Drawing.Size(147, 70)
        Me.butSave.TabIndex = 464
        Me.butSave.Text = "SAVE"
        Me.butSave.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(978, 540)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 28)
        Me.Button3.TabIndex = 509
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'LVCI
        '
        Me.LVCI.BackColor = System.Drawing.Color.Transparent
        Me.LVCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LVCI.Location = New System.Drawing.Point(6, 20)
        Me.LVCI.Name = "LVCI"
        Me.LVCI.Size = New System.Drawing.Size(62, 33)
        Me.LVCI.TabIndex = 0
        Me.LVCI.Text = "0"
        Me.LVCI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wVCI
        '
        Me.wVCI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wVCI.Controls.Add(Me.LVCI)
        Me.wVCI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wVCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.wVCI.Location = New System.Drawing.Point(895, 560)
        Me.wVCI.Name = "wVCI"
        Me.wVCI.Size = New System.Drawing.Size(77, 67)
        Me.wVCI.TabIndex = 507
        Me.wVCI.TabStop = False
        Me.wVCI.Text = "VCI"
        '
        'tStatus
        '
        Me.tStatus.Location = New System.Drawing.Point(10, 641)
        Me.tStatus.Name = "tStatus"
        Me.tStatus.Size = New System.Drawing.Size(1105, 20)
        Me.tStatus.TabIndex = 506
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
        'Label43
        '
        Me.Label43.AutoSize = True
    End Sub

End Class
