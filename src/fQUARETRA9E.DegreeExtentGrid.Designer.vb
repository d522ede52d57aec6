Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9E))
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
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Azure
        Me.Label83.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(100, 360)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(154, 18)
        Me.Label83.TabIndex = 405
        Me.Label83.Text = "Erosion: Longitudinal"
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
        Me.Label75.Location = New System.Drawing.Point(108, 321)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(146, 18)
        Me.Label75.TabIndex = 302
        Me.Label75.Text = "Erosion: Transverse"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(130, 281)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(124, 18)
        Me.Label74.TabIndex = 246
        Me.Label74.Text = "Stininess: Loose"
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
        Me.Label68.Location = New System.Drawing.Point(130, 241)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(124, 18)
        Me.Label68.TabIndex = 216
        Me.Label68.Text = "Stoniness: Fixed"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(142, 201)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(112, 18)
        Me.Label69.TabIndex = 215
        Me.Label69.Text = "Loose Material"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(198, 161)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(56, 18)
        Me.Label70.TabIndex = 214
        Me.Label70.Text = "Rutting"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(164, 121)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(90, 18)
        Me.Label71.TabIndex = 213
        Me.Label71.Text = "Corrugation"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(185, 81)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(69, 18)
        Me.Label72.TabIndex = 212
        Me.Label72.Text = "Potholes"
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
        'bf10e4
        '
        Me.bf10e4.Image = CType(resources.GetObject("bf10e4.Image"), System.Drawing.Image)
        Me.bf10e4.Location = New System.Drawing.Point(823, 156)
        Me.bf10e4.Name = "bf10e4"
        Me.bf10e4.Size = New System.Drawing.Size(28, 28)
        Me.bf10e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e4.TabIndex = 343
        Me.bf10e4.TabStop = False
        '
        'bf10e5
        '
        Me.bf10e5.Image = CType(resources.GetObject("bf10e5.Image"), System.Drawing.Image)
        Me.bf10e5.Location = New System.Drawing.Point(873, 156)
        Me.bf10e5.Name = "bf10e5"
        Me.bf10e5.Size = New System.Drawing.Size(28, 28)
        Me.bf10e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e5.TabIndex = 342
        Me.bf10e5.TabStop = False
        '
        'bf10e2
        '
        Me.bf10e2.Image = CType(resources.GetObject("bf10e2.Image"), System.Drawing.Image)
        Me.bf10e2.Location = New System.Drawing.Point(730, 156)
        Me.bf10e2.Name = "bf10e2"
        Me.bf10e2.Size = New System.Drawing.Size(28, 28)
        Me.bf10e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e2.TabIndex = 341
        Me.bf10e2.TabStop = False
        '
        'bf10e3
        '
        Me.bf10e3.Image = CType(resources.GetObject("bf10e3.Image"), System.Drawing.Image)
        Me.bf10e3.Location = New System.Drawing.Point(776, 156)
        Me.bf10e3.Name = "bf10e3"
        Me.bf10e3.Size = New System.Drawing.Size(28, 28)
        Me.bf10e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e3.TabIndex = 340
        Me.bf10e3.TabStop = False
        '
        'bf10e1
        '
        Me.bf10e1.Image = CType(resources.GetObject("bf10e1.Image"), System.Drawing.Image)
        Me.bf10e1.Location = New System.Drawing.Point(685, 156)
        Me.bf10e1.Name = "bf10e1"
        Me.bf10e1.Size = New System.Drawing.Size(28, 28)
        Me.bf10e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e1.TabIndex = 339
        Me.bf10e1.TabStop = False
        '
        'butF9E4
        '
        Me.butF9E4.Image = CType(resources.GetObject("butF9E4.Image"), System.Drawing.Image)
        Me.butF9E4.Location = New System.Drawing.Point(823, 116)
        Me.butF9E4.Name = "butF9E4"
        Me.butF9E4.Size = New System.Drawing.Size(28, 28)
        Me.butF9E4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9E4.TabIndex = 338
        Me.butF9E4.TabStop = False
        '
        'butF9E5
        '
        Me.butF9E5.Image = CType(resources.GetObject("butF9E5.Image"), System.Drawing.Image)
        Me.butF9E5.Location = New System.Drawing.Point(873, 116)
        Me.butF9E5.Name = "butF9E5"
        Me.butF9E5.Size = New System.Drawing.Size(28, 28)
        Me.butF9E5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9E5.TabIndex = 337
        Me.butF9E5.TabStop = False
        '
        'butF9E2
        '
        Me.butF9E2.Image = CType(resources.GetObject("butF9E2.Image"), System.Drawing.Image)
        Me.butF9E2.Location = New System.Drawing.Point(730, 116)
        Me.butF9E2.Name = "butF9E2"
        Me.butF9E2.Size = New System.Drawing.Size(28, 28)
        Me.butF9E2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9E2.TabIndex = 336
        Me.butF9E2.TabStop = False
        '
        'butF9E3
        '
        Me.butF9E3.Image = CType(resources.GetObject("butF9E3.Image"), System.Drawing.Image)
        Me.butF9E3.Location = New System.Drawing.Point(776, 116)
        Me.butF9E3.Name = "butF9E3"
        Me.butF9E3.Size = New System.Drawing.Size(28, 28)
        Me.butF9E3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9E3.TabIndex = 335
        Me.butF9E3.TabStop = False
        '
        'butF9E1
        '
        Me.butF9E1.Image = CType(resources.GetObject("butF9E1.Image"), System.Drawing.Image)
        Me.butF9E1.Location = New System.Drawing.Point(685, 116)
        Me.butF9E1.Name = "butF9E1"
        Me.butF9E1.Size = New System.Drawing.Size(28, 28)
        Me.butF9E1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9E1.TabIndex = 334
        Me.butF9E1.TabStop = False
        '
        'butF8E4
        '
        Me.butF8E4.Image = CType(resources.GetObject("butF8E4.Image"), System.Drawing.Image)
        Me.butF8E4.Location = New System.Drawing.Point(823, 76)
        Me.butF8E4.Name = "butF8E4"
        Me.butF8E4.Size = New System.Drawing.Size(28, 28)
        Me.butF8E4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8E4.TabIndex = 333
        Me.butF8E4.TabStop = False
        '
        'butF8E5
        '
        Me.butF8E5.Image = CType(resources.GetObject("butF8E5.Image"), System.Drawing.Image)
        Me.butF8E5.Location = New System.Drawing.Point(873, 76)
        Me.butF8E5.Name = "butF8E5"
        Me.butF8E5.Size = New System.Drawing.Size(28, 28)
        Me.butF8E5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8E5.TabIndex = 332
        Me.butF8E5.TabStop = False
        '
        'butF8E2
        '
        Me.butF8E2.Image = CType(resources.GetObject("butF8E2.Image"), System.Drawing.Image)
        Me.butF8E2.Location = New System.Drawing.Point(730, 76)
        Me.butF8E2.Name = "butF8E2"
        Me.butF8E2.Size = New System.Drawing.Size(28, 28)
        Me.butF8E2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8E2.TabIndex = 331
        Me.butF8E2.TabStop = False
        '
        'butF8E3
        '
        Me.butF8E3.Image = CType(resources.GetObject("butF8E3.Image"), System.Drawing.Image)
        Me.butF8E3.Location = New System.Drawing.Point(776, 76)
        Me.butF8E3.Name = "butF8E3"
        Me.butF8E3.Size = New System.Drawing.Size(28, 28)
        Me.butF8E3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8E3.TabIndex = 330
        Me.butF8E3.TabStop = False
        '
        'butF8E1
        '
        Me.butF8E1.Image = CType(resources.GetObject("butF8E1.Image"), System.Drawing.Image)
        Me.butF8E1.Location = New System.Drawing.Point(685, 76)
        Me.butF8E1.Name = "butF8E1"
        Me.butF8E1.Size = New System.Drawing.Size(28, 28)
        Me.butF8E1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8E1.TabIndex = 329
        Me.butF8E1.TabStop = False
        '
        'bf14d0
        '
        Me.bf14d0.Image = CType(resources.GetObject("bf14d0.Image"), System.Drawing.Image)
        Me.bf14d0.Location = New System.Drawing.Point(275, 316)
        Me.bf14d0.Name = "bf14d0"
        Me.bf14d0.Size = New System.Drawing.Size(28, 28)
        Me.bf14d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d0.TabIndex = 291
        Me.bf14d0.TabStop = False
        '
        'bf15d0
        '
        Me.bf15d0.Image = CType(resources.GetObject("bf15d0.Image"), System.Drawing.Image)
        Me.bf15d0.Location = New System.Drawing.Point(275, 356)
        Me.bf15d0.Name = "bf15d0"
        Me.bf15d0.Size = New System.Drawing.Size(28, 28)
        Me.bf15d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d0.TabIndex = 280
        Me.bf15d0.TabStop = False
        '
        'bf15d4
        '
        Me.bf15d4.Image = CType(resources.GetObject("bf15d4.Image"), System.Drawing.Image)
        Me.bf15d4.Location = New System.Drawing.Point(477, 356)
        Me.bf15d4.Name = "bf15d4"
        Me.bf15d4.Size = New System.Drawing.Size(28, 28)
        Me.bf15d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d4.TabIndex = 274
        Me.bf15d4.TabStop = False
        '
        'bf15d5
        '
        Me.bf15d5.Image = CType(resources.GetObject("bf15d5.Image"), System.Drawing.Image)
        Me.bf15d5.Location = New System.Drawing.Point(526, 356)
        Me.bf15d5.Name = "bf15d5"
        Me.bf15d5.Size = New System.Drawing.Size(28, 28)
        Me.bf15d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d5.TabIndex = 273
        Me.bf15d5.TabStop = False
        '
        'bf15d2
        '
        Me.bf15d2.Image = CType(resources.GetObject("bf15d2.Image"), System.Drawing.Image)
        Me.bf15d2.Location = New System.Drawing.Point(389, 356)
        Me.bf15d2.Name = "bf15d2"
        Me.bf15d2.Size = New System.Drawing.Size(28, 28)
        Me.bf15d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d2.TabIndex = 272
        Me.bf15d2.TabStop = False
        '
        'bf15d3
        '
        Me.bf15d3.Image = CType(resources.GetObject("bf15d3.Image"), System.Drawing.Image)
        Me.bf15d3.Location = New System.Drawing.Point(435, 356)
        Me.bf15d3.Name = "bf15d3"
        Me.bf15d3.Size = New System.Drawing.Size(28, 28)
        Me.bf15d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d3.TabIndex = 271
        Me.bf15d3.TabStop = False
        '
        'bf15d1
        '
        Me.bf15d1.Image = CType(resources.GetObject("bf15d1.Image"), System.Drawing.Image)
        Me.bf15d1.Location = New System.Drawing.Point(344, 356)
        Me.bf15d1.Name = "bf15d1"
        Me.bf15d1.Size = New System.Drawing.Size(28, 28)
        Me.bf15d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d1.TabIndex = 270
        Me.bf15d1.TabStop = False
        '
        'bf13d0
        '
        Me.bf13d0.Image = CType(resources.GetObject("bf13d0.Image"), System.Drawing.Image)
        Me.bf13d0.Location = New System.Drawing.Point(275, 276)
        Me.bf13d0.Name = "bf13d0"
        Me.bf13d0.Size = New System.Drawing.Size(28, 28)
        Me.bf13d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d0.TabIndex = 269
        Me.bf13d0.TabStop = False
        '
        'bf14d4
        '
        Me.bf14d4.Image = CType(resources.GetObject("bf14d4.Image"), System.Drawing.Image)
        Me.bf14d4.Location = New System.Drawing.Point(477, 316)
        Me.bf14d4.Name = "bf14d4"
        Me.bf14d4.Size = New System.Drawing.Size(28, 28)
        Me.bf14d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d4.TabIndex = 263
        Me.bf14d4.TabStop = False
        '
        'bf14d5
        '
        Me.bf14d5.Image = CType(resources.GetObject("bf14d5.Image"), System.Drawing.Image)
        Me.bf14d5.Location = New System.Drawing.Point(526, 316)
        Me.bf14d5.Name = "bf14d5"
        Me.bf14d5.Size = New System.Drawing.Size(28, 28)
        Me.bf14d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d5.TabIndex = 262
        Me.bf14d5.TabStop = False
        '
        'bf14d2
        '
        Me.bf14d2.Image = CType(resources.GetObject("bf14d2.Image"), System.Drawing.Image)
        Me.bf14d2.Location = New System.Drawing.Point(389, 316)
        Me.bf14d2.Name = "bf14d2"
        Me.bf14d2.Size = New System.Drawing.Size(28, 28)
        Me.bf14d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d2.TabIndex = 261
        Me.bf14d2.TabStop = False
        '
        'bf14d3
        '
        Me.bf14d3.Image = CType(resources.GetObject("bf14d3.Image"), System.Drawing.Image)
        Me.bf14d3.Location = New System.Drawing.Point(435, 316)
        Me.bf14d3.Name = "bf14d3"
        Me.bf14d3.Size = New System.Drawing.Size(28, 28)
        Me.bf14d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d3.TabIndex = 260
        Me.bf14d3.TabStop = False
        '
        'bf14d1
        '
        Me.bf14d1.Image = CType(resources.GetObject("bf14d1.Image"), System.Drawing.Image)
        Me.bf14d1.Location = New System.Drawing.Point(344, 316)
        Me.bf14d1.Name = "bf14d1"
        Me.bf14d1.Size = New System.Drawing.Size(28, 28)
        Me.bf14d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d1.TabIndex = 259
        Me.bf14d1.TabStop = False
        '
        'bf13d4
        '
        Me.bf13d4.Image = CType(resources.GetObject("bf13d4.Image"), System.Drawing.Image)
        Me.bf13d4.Location = New System.Drawing.Point(477, 276)
        Me.bf13d4.Name = "bf13d4"
        Me.bf13d4.Size = New System.Drawing.Size(28, 28)
        Me.bf13d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d4.TabIndex = 252
        Me.bf13d4.TabStop = False
        '
        'bf13d5
        '
        Me.bf13d5.Image = CType(resources.GetObject("bf13d5.Image"), System.Drawing.Image)
        Me.bf13d5.Location = New System.Drawing.Point(526, 276)
        Me.bf13d5.Name = "bf13d5"
        Me.bf13d5.Size = New System.Drawing.Size(28, 28)
        Me.bf13d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d5.TabIndex = 251
        Me.bf13d5.TabStop = False
        '
        'bf13d2
        '
        Me.bf13d2.Image = CType(resources.GetObject("bf13d2.Image"), System.Drawing.Image)
        Me.bf13d2.Location = New System.Drawing.Point(389, 276)
        Me.bf13d2.Name = "bf13d2"
        Me.bf13d2.Size = New System.Drawing.Size(28, 28)
        Me.bf13d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d2.TabIndex = 250
        Me.bf13d2.TabStop = False
        '
        'bf13d3
        '
        Me.bf13d3.Image = CType(resources.GetObject("bf13d3.Image"), System.Drawing.Image)
        Me.bf13d3.Location = New System.Drawing.Point(435, 276)
        Me.bf13d3.Name = "bf13d3"
        Me.bf13d3.Size = New System.Drawing.Size(28, 28)
        Me.bf13d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d3.TabIndex = 249
        Me.bf13d3.TabStop = False
        '
        'bf13d1
        '
        Me.bf13d1.Image = CType(resources.GetObject("bf13d1.Image"), System.Drawing.Image)
        Me.bf13d1.Location = New System.Drawing.Point(344, 276)
        Me.bf13d1.Name = "bf13d1"
        Me.bf13d1.Size = New System.Drawing.Size(28, 28)
        Me.bf13d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d1.TabIndex = 248
        Me.bf13d1.TabStop = False
        '
        'bf12d0
        '
        Me.bf12d0.Image = CType(resources.GetObject("bf12d0.Image"), System.Drawing.Image)
        Me.bf12d0.Location = New System.Drawing.Point(275, 236)
        Me.bf12d0.Name = "bf12d0"
        Me.bf12d0.Size = New System.Drawing.Size(28, 28)
        Me.bf12d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d0.TabIndex = 247
        Me.bf12d0.TabStop = False
        '
        'bf11d4
        '
        Me.bf11d4.Image = CType(resources.GetObject("bf11d4.Image"), System.Drawing.Image)
        Me.bf11d4.Location = New System.Drawing.Point(477, 196)
        Me.bf11d4.Name = "bf11d4"
        Me.bf11d4.Size = New System.Drawing.Size(28, 28)
        Me.bf11d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d4.TabIndex = 202
        Me.bf11d4.TabStop = False
        '
        'bf11d5
        '
        Me.bf11d5.Image = CType(resources.GetObject("bf11d5.Image"), System.Drawing.Image)
        Me.bf11d5.Location = New System.Drawing.Point(526, 196)
        Me.bf11d5.Name = "bf11d5"
        Me.bf11d5.Size = New System.Drawing.Size(28, 28)
        Me.bf11d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d5.TabIndex = 201
        Me.bf11d5.TabStop = False
        '
        'bf11d2
        '
        Me.bf11d2.Image = CType(resources.GetObject("bf11d2.Image"), System.Drawing.Image)
        Me.bf11d2.Location = New System.Drawing.Point(389, 196)
        Me.bf11d2.Name = "bf11d2"
        Me.bf11d2.Size = New System.Drawing.Size(28, 28)
        Me.bf11d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d2.TabIndex = 200
        Me.bf11d2.TabStop = False
        '
        'bf11d3
        '
        Me.bf11d3.Image = CType(resources.GetObject("bf11d3.Image"), System.Drawing.Image)
        Me.bf11d3.Location = New System.Drawing.Point(435, 196)
        Me.bf11d3.Name = "bf11d3"
        Me.bf11d3.Size = New System.Drawing.Size(28, 28)
        Me.bf11d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d3.TabIndex = 199
        Me.bf11d3.TabStop = False
        '
        'bf11d1
        '
        Me.bf11d1.Image = CType(resources.GetObject("bf11d1.Image"), System.Drawing.Image)
        Me.bf11d1.Location = New System.Drawing.Point(344, 196)
        Me.bf11d1.Name = "bf11d1"
        Me.bf11d1.Size = New System.Drawing.Size(28, 28)
        Me.bf11d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d1.TabIndex = 198
        Me.bf11d1.TabStop = False
        '
        'butF9D0
        '
        Me.butF9D0.Image = CType(resources.GetObject("butF9D0.Image"), System.Drawing.Image)
        Me.butF9D0.Location = New System.Drawing.Point(275, 116)
        Me.butF9D0.Name = "butF9D0"
        Me.butF9D0.Size = New System.Drawing.Size(28, 28)
        Me.butF9D0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9D0.TabIndex = 197
        Me.butF9D0.TabStop = False
        '
        'bf12d4
        '
        Me.bf12d4.Image = CType(resources.GetObject("bf12d4.Image"), System.Drawing.Image)
        Me.bf12d4.Location = New System.Drawing.Point(477, 236)
        Me.bf12d4.Name = "bf12d4"
        Me.bf12d4.Size = New System.Drawing.Size(28, 28)
        Me.bf12d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d4.TabIndex = 191
        Me.bf12d4.TabStop = False
        '
        'bf12d5
        '
        Me.bf12d5.Image = CType(resources.GetObject("bf12d5.Image"), System.Drawing.Image)
        Me.bf12d5.Location = New System.Drawing.Point(526, 236)
        Me.bf12d5.Name = "bf12d5"
        Me.bf12d5.Size = New System.Drawing.Size(28, 28)
        Me.bf12d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d5.TabIndex = 190
        Me.bf12d5.TabStop = False
        '
        'bf12d2
        '
        Me.bf12d2.Image = CType(resources.GetObject("bf12d2.Image"), System.Drawing.Image)
        Me.bf12d2.Location = New System.Drawing.Point(389, 236)
        Me.bf12d2.Name = "bf12d2"
        Me.bf12d2.Size = New System.Drawing.Size(28, 28)
        Me.bf12d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d2.TabIndex = 189
        Me.bf12d2.TabStop = False
        '
        'bf12d3
        '
        Me.bf12d3.Image = CType(resources.GetObject("bf12d3.Image"), System.Drawing.Image)
        Me.bf12d3.Location = New System.Drawing.Point(435, 236)
        Me.bf12d3.Name = "bf12d3"
        Me.bf12d3.Size = New System.Drawing.Size(28, 28)
        Me.bf12d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d3.TabIndex = 188
        Me.bf12d3.TabStop = False
        '
        'bf12d1
        '
        Me.bf12d1.Image = CType(resources.GetObject("bf12d1.Image"), System.Drawing.Image)
        Me.bf12d1.Location = New System.Drawing.Point(344, 236)
        Me.bf12d1.Name = "bf12d1"
        Me.bf12d1.Size = New System.Drawing.Size(28, 28)
        Me.bf12d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d1.TabIndex = 187
        Me.bf12d1.TabStop = False
        '
        'bf10d0
        '
        Me.bf10d0.Image = CType(resources.GetObject("bf10d0.Image"), System.Drawing.Image)
        Me.bf10d0.Location = New System.Drawing.Point(275, 156)
        Me.bf10d0.Name = "bf10d0"
        Me.bf10d0.Size = New System.Drawing.Size(28, 28)
        Me.bf10d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d0.TabIndex = 186
        Me.bf10d0.TabStop = False
        '
        'bf10d4
        '
        Me.bf10d4.Image = CType(resources.GetObject("bf10d4.Image"), System.Drawing.Image)
        Me.bf10d4.Location = New System.Drawing.Point(477, 156)
        Me.bf10d4.Name = "bf10d4"
        Me.bf10d4.Size = New System.Drawing.Size(28, 28)
        Me.bf10d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d4.TabIndex = 180
        Me.bf10d4.TabStop = False
        '
        'bf10d5
        '
        Me.bf10d5.Image = CType(resources.GetObject("bf10d5.Image"), System.Drawing.Image)
        Me.bf10d5.Location = New System.Drawing.Point(526, 156)
        Me.bf10d5.Name = "bf10d5"
        Me.bf10d5.Size = New System.Drawing.Size(28, 28)
        Me.bf10d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d5.TabIndex = 179
        Me.bf10d5.TabStop = False
        '
        'bf10d2
        '
        Me.bf10d2.Image = CType(resources.GetObject("bf10d2.Image"), System.Drawing.Image)
        Me.bf10d2.Location = New System.Drawing.Point(389, 156)
        Me.bf10d2.Name = "bf10d2"
        Me.bf10d2.Size = New System.Drawing.Size(28, 28)
        Me.bf10d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d2.TabIndex = 178
        Me.bf10d2.TabStop = False
        '
        'bf10d3
        '
        Me.bf10d3.Image = CType(resources.GetObject("bf10d3.Image"), System.Drawing.Image)
        Me.bf10d3.Location = New System.Drawing.Point(435, 156)
        Me.bf10d3.Name = "bf10d3"
        Me.bf10d3.Size = New System.Drawing.Size(28, 28)
        Me.bf10d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d3.TabIndex = 177
        Me.bf10d3.TabStop = False
        '
        'bf10d1
        '
        Me.bf10d1.Image = CType(resources.GetObject("bf10d1.Image"), System.Drawing.Image)
        Me.bf10d1.Location = New System.Drawing.Point(344, 156)
        Me.bf10d1.Name = "bf10d1"
        Me.bf10d1.Size = New System.Drawing.Size(28, 28)
        Me.bf10d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d1.TabIndex = 176
        Me.bf10d1.TabStop = False
        '
        'butF8D0
        '
        Me.butF8D0.Image = CType(resources.GetObject("butF8D0.Image"), System.Drawing.Image)
        Me.butF8D0.Location = New System.Drawing.Point(275, 76)
        Me.butF8D0.Name = "butF8D0"
        Me.butF8D0.Size = New System.Drawing.Size(28, 28)
        Me.butF8D0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8D0.TabIndex = 175
        Me.butF8D0.TabStop = False
        '
        'butF9D4
        '
        Me.butF9D4.Image = CType(resources.GetObject("butF9D4.Image"), System.Drawing.Image)
        Me.butF9D4.Location = New System.Drawing.Point(477, 116)
        Me.butF9D4.Name = "butF9D4"
        Me.butF9D4.Size = New System.Drawing.Size(28, 28)
        Me.butF9D4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9D4.TabIndex = 169
        Me.butF9D4.TabStop = False
        '
        'butF9D5
        '
        Me.butF9D5.Image = CType(resources.GetObject("butF9D5.Image"), System.Drawing.Image)
        Me.butF9D5.Location = New System.Drawing.Point(526, 116)
        Me.butF9D5.Name = "butF9D5"
        Me.butF9D5.Size = New System.Drawing.Size(28, 28)
        Me.butF9D5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9D5.TabIndex = 168
        Me.butF9D5.TabStop = False
        '
        'butF9D2
        '
        Me.butF9D2.Image = CType(resources.GetObject("butF9D2.Image"), System.Drawing.Image)
        Me.butF9D2.Location = New System.Drawing.Point(389, 116)
        Me.butF9D2.Name = "butF9D2"
        Me.butF9D2.Size = New System.Drawing.Size(28, 28)
        Me.butF9D2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9D2.TabIndex = 167
        Me.butF9D2.TabStop = False
        '
        'butF9D3
        '
        Me.butF9D3.Image = CType(resources.GetObject("butF9D3.Image"), System.Drawing.Image)
        Me.butF9D3.Location = New System.Drawing.Point(435, 116)
        Me.butF9D3.Name = "butF9D3"
        Me.butF9D3.Size = New System.Drawing.Size(28, 28)
        Me.butF9D3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9D3.TabIndex = 166
        Me.butF9D3.TabStop = False
        '
        'butF9D1
        '
        Me.butF9D1.Image = CType(resources.GetObject("butF9D1.Image"), System.Drawing.Image)
        Me.butF9D1.Location = New System.Drawing.Point(344, 116)
        Me.butF9D1.Name = "butF9D1"
        Me.butF9D1.Size = New System.Drawing.Size(28, 28)
        Me.butF9D1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF9D1.TabIndex = 165
        Me.butF9D1.TabStop = False
        '
        'butF8D4
        '
        Me.butF8D4.Image = CType(resources.GetObject("butF8D4.Image"), System.Drawing.Image)
        Me.butF8D4.Location = New System.Drawing.Point(477, 76)
        Me.butF8D4.Name = "butF8D4"
        Me.butF8D4.Size = New System.Drawing.Size(28, 28)
        Me.butF8D4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8D4.TabIndex = 158
        Me.butF8D4.TabStop = False
        '
        'butF8D5
        '
        Me.butF8D5.Image = CType(resources.GetObject("butF8D5.Image"), System.Drawing.Image)
        Me.butF8D5.Location = New System.Drawing.Point(526, 76)
        Me.butF8D5.Name = "butF8D5"
        Me.butF8D5.Size = New System.Drawing.Size(28, 28)
        Me.butF8D5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8D5.TabIndex = 157
        Me.butF8D5.TabStop = False
        '
        'butF8D2
        '
        Me.butF8D2.Image = CType(resources.GetObject("butF8D2.Image"), System.Drawing.Image)
        Me.butF8D2.Location = New System.Drawing.Point(389, 76)
        Me.butF8D2.Name = "butF8D2"
        Me.butF8D2.Size = New System.Drawing.Size(28, 28)
        Me.butF8D2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8D2.TabIndex = 156
        Me.butF8D2.TabStop = False
        '
        'butF8D3
        '
        Me.butF8D3.Image = CType(resources.GetObject("butF8D3.Image"), System.Drawing.Image)
        Me.butF8D3.Location = New System.Drawing.Point(435, 76)
        Me.butF8D3.Name = "butF8D3"
        Me.butF8D3.Size = New System.Drawing.Size(28, 28)
        Me.butF8D3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8D3.TabIndex = 155
        Me.butF8D3.TabStop = False
        '
        'butF8D1
        '
        Me.butF8D1.Image = CType(resources.GetObject("butF8D1.Image"), System.Drawing.Image)
        Me.butF8D1.Location = New System.Drawing.Point(344, 76)
        Me.butF8D1.Name = "butF8D1"
        Me.butF8D1.Size = New System.Drawing.Size(28, 28)
        Me.butF8D1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butF8D1.TabIndex = 154
        Me.butF8D1.TabStop = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.cbRQ7)
        Me.GroupBox13.Controls.Add(Me.cbRQ6)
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
        Me.GroupBox13.Location = New System.Drawing.Point(258, 3)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(634, 83)
        Me.GroupBox13.TabIndex = 521
        Me.GroupBox13.TabStop = False
        '
        'cbRQ7
        '
        Me.cbRQ7.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ7.AutoSize = True
        Me.cbRQ7.BackColor = System.Drawing.Color.Silver
        Me.cbRQ7.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ7.Location = New System.Drawing.Point(539, 50)
        Me.cbRQ7.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ7.Name = "cbRQ7"
        Me.cbRQ7.Size = New System.Drawing.Size(85, 27)
        Me.cbRQ7.TabIndex = 505
        Me.cbRQ7.Text = "Rut/Erosion"
        Me.cbRQ7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ7.UseCompatibleTextRendering = True
        Me.cbRQ7.UseVisualStyleBackColor = False
        '
        'cbRQ6
        '
        Me.cbRQ6.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRQ6.AutoSize = True
        Me.cbRQ6.BackColor = System.Drawing.Color.Silver
        Me.cbRQ6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.cbRQ6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRQ6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRQ6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbRQ6.Location = New System.Drawing.Point(457, 50)
        Me.cbRQ6.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ6.Name = "cbRQ6"
        Me.cbRQ6.Size = New System.Drawing.Size(72, 27)
        Me.cbRQ6.TabIndex = 504
        Me.cbRQ6.Text = "  Rutting  "
        Me.cbRQ6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ6.UseCompatibleTextRendering = True
        Me.cbRQ6.UseVisualStyleBackColor = False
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
        Me.cbRQ1.Size = New System.Drawing.Size(88, 27)
        Me.cbRQ1.TabIndex = 427
        Me.cbRQ1.Text = "Deformation"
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
        Me.cbRQ2.Location = New System.Drawing.Point(107, 50)
        Me.cbRQ2.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ2.Name = "cbRQ2"
        Me.cbRQ2.Size = New System.Drawing.Size(67, 27)
        Me.cbRQ2.TabIndex = 428
        Me.cbRQ2.Text = "Potholes"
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
        Me.cbRQ3.Location = New System.Drawing.Point(179, 50)
        Me.cbRQ3.Margin = New System.Windows.Forms.Padding(0)
        Me.cbRQ3.Name = "cbRQ3"
        Me.cbRQ3.Size = New System.Drawing.Size(74, 27)
        Me.cbRQ3.TabIndex = 429
        Me.cbRQ3.Text = "Stoniness"
        Me.cbRQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbRQ3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cbRQ3.UseCompatibleTextRendering = True
        Me.cbRQ3.UseVisualStyleBackColor = False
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
        Me.cbRQ5.Location = New System.Drawing.Point(363, 50)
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
    End Sub

#End Region

End Class
