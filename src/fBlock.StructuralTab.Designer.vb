Partial Class fBlock
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fBlock))
        Me.TabPage3.Controls.Add(Me.bf13d2)
        Me.TabPage3.Controls.Add(Me.bf13d3)
        Me.TabPage3.Controls.Add(Me.bf13d1)
        Me.TabPage3.Controls.Add(Me.bf12d0)
        Me.TabPage3.Controls.Add(Me.PictureBox11)
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.PictureBox13)
        Me.TabPage3.Controls.Add(Me.PictureBox14)
        Me.TabPage3.Controls.Add(Me.bcld0)
        Me.TabPage3.Controls.Add(Me.bf12d4)
        Me.TabPage3.Controls.Add(Me.bf12d5)
        Me.TabPage3.Controls.Add(Me.bf12d2)
        Me.TabPage3.Controls.Add(Me.bf12d3)
        Me.TabPage3.Controls.Add(Me.bf12d1)
        Me.TabPage3.Controls.Add(Me.bcbsd0)
        Me.TabPage3.Controls.Add(Me.bcld4)
        Me.TabPage3.Controls.Add(Me.bcld5)
        Me.TabPage3.Controls.Add(Me.bcld2)
        Me.TabPage3.Controls.Add(Me.bcld3)
        Me.TabPage3.Controls.Add(Me.Label64)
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
        Me.TabPage3.Text = "STRUCTURAL ASSMNT"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(20, 21)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(348, 29)
        Me.Label46.TabIndex = 461
        Me.Label46.Text = "STRUCTURAL ASSESSMENT"
        '
        'LF16de
        '
        Me.LF16de.AutoSize = True
        Me.LF16de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF16de.Location = New System.Drawing.Point(896, 270)
        Me.LF16de.Name = "LF16de"
        Me.LF16de.Size = New System.Drawing.Size(13, 14)
        Me.LF16de.TabIndex = 459
        Me.LF16de.Text = "0"
        '
        'LF15de
        '
        Me.LF15de.AutoSize = True
        Me.LF15de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF15de.Location = New System.Drawing.Point(896, 325)
        Me.LF15de.Name = "LF15de"
        Me.LF15de.Size = New System.Drawing.Size(13, 14)
        Me.LF15de.TabIndex = 458
        Me.LF15de.Text = "0"
        '
        'LF14de
        '
        Me.LF14de.AutoSize = True
        Me.LF14de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF14de.Location = New System.Drawing.Point(895, 219)
        Me.LF14de.Name = "LF14de"
        Me.LF14de.Size = New System.Drawing.Size(13, 14)
        Me.LF14de.TabIndex = 457
        Me.LF14de.Text = "0"
        '
        'LF13de
        '
        Me.LF13de.AutoSize = True
        Me.LF13de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF13de.Location = New System.Drawing.Point(895, 168)
        Me.LF13de.Name = "LF13de"
        Me.LF13de.Size = New System.Drawing.Size(13, 14)
        Me.LF13de.TabIndex = 456
        Me.LF13de.Text = "0"
        '
        'LF16d
        '
        Me.LF16d.AutoSize = True
        Me.LF16d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF16d.Location = New System.Drawing.Point(554, 270)
        Me.LF16d.Name = "LF16d"
        Me.LF16d.Size = New System.Drawing.Size(13, 14)
        Me.LF16d.TabIndex = 454
        Me.LF16d.Text = "0"
        '
        'LF14d
        '
        Me.LF14d.AutoSize = True
        Me.LF14d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF14d.Location = New System.Drawing.Point(553, 219)
        Me.LF14d.Name = "LF14d"
        Me.LF14d.Size = New System.Drawing.Size(13, 14)
        Me.LF14d.TabIndex = 453
        Me.LF14d.Text = "0"
        '
        'LF15d
        '
        Me.LF15d.AutoSize = True
        Me.LF15d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF15d.Location = New System.Drawing.Point(554, 325)
        Me.LF15d.Name = "LF15d"
        Me.LF15d.Size = New System.Drawing.Size(13, 14)
        Me.LF15d.TabIndex = 452
        Me.LF15d.Text = "0"
        '
        'LF13d
        '
        Me.LF13d.AutoSize = True
        Me.LF13d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF13d.Location = New System.Drawing.Point(553, 168)
        Me.LF13d.Name = "LF13d"
        Me.LF13d.Size = New System.Drawing.Size(13, 14)
        Me.LF13d.TabIndex = 451
        Me.LF13d.Text = "0"
        '
        'LF12de
        '
        Me.LF12de.AutoSize = True
        Me.LF12de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF12de.Location = New System.Drawing.Point(895, 117)
        Me.LF12de.Name = "LF12de"
        Me.LF12de.Size = New System.Drawing.Size(13, 14)
        Me.LF12de.TabIndex = 450
        Me.LF12de.Text = "0"
        '
        'LF8de
        '
        Me.LF8de.AutoSize = True
        Me.LF8de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF8de.Location = New System.Drawing.Point(896, 376)
        Me.LF8de.Name = "LF8de"
        Me.LF8de.Size = New System.Drawing.Size(13, 14)
        Me.LF8de.TabIndex = 446
        Me.LF8de.Text = "0"
        '
        'LF12d
        '
        Me.LF12d.AutoSize = True
        Me.LF12d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF12d.Location = New System.Drawing.Point(553, 117)
        Me.LF12d.Name = "LF12d"
        Me.LF12d.Size = New System.Drawing.Size(13, 14)
        Me.LF12d.TabIndex = 445
        Me.LF12d.Text = "0"
        '
        'LF9d
        '
        Me.LF9d.AutoSize = True
        Me.LF9d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF9d.Location = New System.Drawing.Point(554, 427)
        Me.LF9d.Name = "LF9d"
        Me.LF9d.Size = New System.Drawing.Size(13, 14)
        Me.LF9d.TabIndex = 442
        Me.LF9d.Text = "0"
        '
        'LF8d
        '
        Me.LF8d.AutoSize = True
        Me.LF8d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF8d.Location = New System.Drawing.Point(554, 376)
        Me.LF8d.Name = "LF8d"
        Me.LF8d.Size = New System.Drawing.Size(13, 14)
        Me.LF8d.TabIndex = 441
        Me.LF8d.Text = "0"
        '
        'labF16
        '
        Me.labF16.AutoSize = True
        Me.labF16.BackColor = System.Drawing.SystemColors.Control
        Me.labF16.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF16.Location = New System.Drawing.Point(182, 266)
        Me.labF16.Name = "labF16"
        Me.labF16.Size = New System.Drawing.Size(79, 19)
        Me.labF16.TabIndex = 409
        Me.labF16.Text = "PotHoles"
        '
        'labF15
        '
        Me.labF15.AutoSize = True
        Me.labF15.BackColor = System.Drawing.SystemColors.Control
        Me.labF15.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF15.Location = New System.Drawing.Point(122, 321)
        Me.labF15.Name = "labF15"
        Me.labF15.Size = New System.Drawing.Size(139, 19)
        Me.labF15.TabIndex = 405
        Me.labF15.Text = "Patches (foreign)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(591, 270)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(36, 18)
        Me.Label81.TabIndex = 314
        Me.Label81.Text = "F16"
        Me.Label81.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(592, 325)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(36, 18)
        Me.Label78.TabIndex = 311
        Me.Label78.Text = "F15"
        Me.Label78.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(737, 68)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(68, 16)
        Me.Label66.TabIndex = 306
        Me.Label66.Text = "EXTENT"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(372, 69)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(71, 16)
        Me.Label67.TabIndex = 305
        Me.Label67.Text = "DEGREE"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(592, 219)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(36, 18)
        Me.Label77.TabIndex = 304
        Me.Label77.Text = "F14"
        Me.Label77.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(591, 168)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(36, 18)
        Me.Label76.TabIndex = 303
        Me.Label76.Text = "F13"
        Me.Label76.Visible = False
        '
        'labF14
        '
        Me.labF14.AutoSize = True
        Me.labF14.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF14.Location = New System.Drawing.Point(123, 215)
        Me.labF14.Name = "labF14"
        Me.labF14.Size = New System.Drawing.Size(138, 19)
        Me.labF14.TabIndex = 302
        Me.labF14.Text = "Failures/Shoving"
        '
        'labF13
        '
        Me.labF13.AutoSize = True
        Me.labF13.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF13.Location = New System.Drawing.Point(196, 164)
        Me.labF13.Name = "labF13"
        Me.labF13.Size = New System.Drawing.Size(65, 19)
        Me.labF13.TabIndex = 246
        Me.labF13.Text = "Rutting"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(591, 117)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 18)
        Me.Label61.TabIndex = 223
        Me.Label61.Text = "F12"
        Me.Label61.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(600, 376)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(27, 18)
        Me.Label65.TabIndex = 219
        Me.Label65.Text = "F8"
        Me.Label65.Visible = False
        '
        'labF12
        '
        Me.labF12.AutoSize = True
        Me.labF12.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF12.Location = New System.Drawing.Point(183, 113)
        Me.labF12.Name = "labF12"
        Me.labF12.Size = New System.Drawing.Size(78, 19)
        Me.labF12.TabIndex = 216
        Me.labF12.Text = "Pumping"
        '
        'labF9
        '
        Me.labF9.AutoSize = True
        Me.labF9.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF9.Location = New System.Drawing.Point(41, 423)
        Me.labF9.Name = "labF9"
        Me.labF9.Size = New System.Drawing.Size(220, 19)
        Me.labF9.TabIndex = 215
        Me.labF9.Text = "Overall Structural Condition"
        '
        'labF8
        '
        Me.labF8.AutoSize = True
        Me.labF8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF8.Location = New System.Drawing.Point(65, 372)
        Me.labF8.Name = "labF8"
        Me.labF8.Size = New System.Drawing.Size(196, 19)
        Me.labF8.TabIndex = 212
        Me.labF8.Text = "Reinstatements (foreign)"
        '
        'bf16e4
        '
        Me.bf16e4.Image = CType(resources.GetObject("bf16e4.Image"), System.Drawing.Image)
        Me.bf16e4.Location = New System.Drawing.Point(789, 263)
        Me.bf16e4.Name = "bf16e4"
        Me.bf16e4.Size = New System.Drawing.Size(28, 28)
        Me.bf16e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e4.TabIndex = 383
        Me.bf16e4.TabStop = False
        '
        'bf16e5
        '
        Me.bf16e5.Image = CType(resources.GetObject("bf16e5.Image"), System.Drawing.Image)
        Me.bf16e5.Location = New System.Drawing.Point(840, 263)
        Me.bf16e5.Name = "bf16e5"
        Me.bf16e5.Size = New System.Drawing.Size(28, 28)
        Me.bf16e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e5.TabIndex = 382
        Me.bf16e5.TabStop = False
        '
        'bf16e2
        '
        Me.bf16e2.Image = CType(resources.GetObject("bf16e2.Image"), System.Drawing.Image)
        Me.bf16e2.Location = New System.Drawing.Point(695, 263)
        Me.bf16e2.Name = "bf16e2"
        Me.bf16e2.Size = New System.Drawing.Size(28, 28)
        Me.bf16e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e2.TabIndex = 381
        Me.bf16e2.TabStop = False
        '
        'bf16e3
        '
        Me.bf16e3.Image = CType(resources.GetObject("bf16e3.Image"), System.Drawing.Image)
        Me.bf16e3.Location = New System.Drawing.Point(742, 263)
        Me.bf16e3.Name = "bf16e3"
        Me.bf16e3.Size = New System.Drawing.Size(28, 28)
        Me.bf16e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e3.TabIndex = 380
        Me.bf16e3.TabStop = False
        '
        'bf16e1
        '
        Me.bf16e1.Image = CType(resources.GetObject("bf16e1.Image"), System.Drawing.Image)
        Me.bf16e1.Location = New System.Drawing.Point(649, 263)
        Me.bf16e1.Name = "bf16e1"
        Me.bf16e1.Size = New System.Drawing.Size(28, 28)
        Me.bf16e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16e1.TabIndex = 379
        Me.bf16e1.TabStop = False
        '
        'bf15e4
        '
        Me.bf15e4.Image = CType(resources.GetObject("bf15e4.Image"), System.Drawing.Image)
        Me.bf15e4.Location = New System.Drawing.Point(790, 318)
        Me.bf15e4.Name = "bf15e4"
        Me.bf15e4.Size = New System.Drawing.Size(28, 28)
        Me.bf15e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e4.TabIndex = 378
        Me.bf15e4.TabStop = False
        '
        'bf15e5
        '
        Me.bf15e5.Image = CType(resources.GetObject("bf15e5.Image"), System.Drawing.Image)
        Me.bf15e5.Location = New System.Drawing.Point(841, 318)
        Me.bf15e5.Name = "bf15e5"
        Me.bf15e5.Size = New System.Drawing.Size(28, 28)
        Me.bf15e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e5.TabIndex = 377
        Me.bf15e5.TabStop = False
        '
        'bf15e2
        '
        Me.bf15e2.Image = CType(resources.GetObject("bf15e2.Image"), System.Drawing.Image)
        Me.bf15e2.Location = New System.Drawing.Point(696, 318)
        Me.bf15e2.Name = "bf15e2"
        Me.bf15e2.Size = New System.Drawing.Size(28, 28)
        Me.bf15e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e2.TabIndex = 376
        Me.bf15e2.TabStop = False
        '
        'bf15e3
        '
        Me.bf15e3.Image = CType(resources.GetObject("bf15e3.Image"), System.Drawing.Image)
        Me.bf15e3.Location = New System.Drawing.Point(743, 318)
        Me.bf15e3.Name = "bf15e3"
        Me.bf15e3.Size = New System.Drawing.Size(28, 28)
        Me.bf15e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e3.TabIndex = 375
        Me.bf15e3.TabStop = False
        '
        'bf15e1
        '
        Me.bf15e1.Image = CType(resources.GetObject("bf15e1.Image"), System.Drawing.Image)
        Me.bf15e1.Location = New System.Drawing.Point(650, 318)
        Me.bf15e1.Name = "bf15e1"
        Me.bf15e1.Size = New System.Drawing.Size(28, 28)
        Me.bf15e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15e1.TabIndex = 374
        Me.bf15e1.TabStop = False
        '
        'bf14e4
        '
        Me.bf14e4.Image = CType(resources.GetObject("bf14e4.Image"), System.Drawing.Image)
        Me.bf14e4.Location = New System.Drawing.Point(789, 212)
        Me.bf14e4.Name = "bf14e4"
        Me.bf14e4.Size = New System.Drawing.Size(28, 28)
        Me.bf14e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e4.TabIndex = 373
        Me.bf14e4.TabStop = False
        '
        'bf14e5
        '
        Me.bf14e5.Image = CType(resources.GetObject("bf14e5.Image"), System.Drawing.Image)
        Me.bf14e5.Location = New System.Drawing.Point(840, 212)
        Me.bf14e5.Name = "bf14e5"
        Me.bf14e5.Size = New System.Drawing.Size(28, 28)
        Me.bf14e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e5.TabIndex = 372
        Me.bf14e5.TabStop = False
        '
        'bf14e2
        '
        Me.bf14e2.Image = CType(resources.GetObject("bf14e2.Image"), System.Drawing.Image)
        Me.bf14e2.Location = New System.Drawing.Point(695, 212)
        Me.bf14e2.Name = "bf14e2"
        Me.bf14e2.Size = New System.Drawing.Size(28, 28)
        Me.bf14e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e2.TabIndex = 371
        Me.bf14e2.TabStop = False
        '
        'bf14e3
        '
        Me.bf14e3.Image = CType(resources.GetObject("bf14e3.Image"), System.Drawing.Image)
        Me.bf14e3.Location = New System.Drawing.Point(742, 212)
        Me.bf14e3.Name = "bf14e3"
        Me.bf14e3.Size = New System.Drawing.Size(28, 28)
        Me.bf14e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e3.TabIndex = 370
        Me.bf14e3.TabStop = False
        '
        'bf14e1
        '
        Me.bf14e1.Image = CType(resources.GetObject("bf14e1.Image"), System.Drawing.Image)
        Me.bf14e1.Location = New System.Drawing.Point(649, 212)
        Me.bf14e1.Name = "bf14e1"
        Me.bf14e1.Size = New System.Drawing.Size(28, 28)
        Me.bf14e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14e1.TabIndex = 369
        Me.bf14e1.TabStop = False
        '
        'bf13e4
        '
        Me.bf13e4.Image = CType(resources.GetObject("bf13e4.Image"), System.Drawing.Image)
        Me.bf13e4.Location = New System.Drawing.Point(789, 161)
        Me.bf13e4.Name = "bf13e4"
        Me.bf13e4.Size = New System.Drawing.Size(28, 28)
        Me.bf13e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e4.TabIndex = 368
        Me.bf13e4.TabStop = False
        '
        'bf13e5
        '
        Me.bf13e5.Image = CType(resources.GetObject("bf13e5.Image"), System.Drawing.Image)
        Me.bf13e5.Location = New System.Drawing.Point(840, 161)
        Me.bf13e5.Name = "bf13e5"
        Me.bf13e5.Size = New System.Drawing.Size(28, 28)
        Me.bf13e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e5.TabIndex = 367
        Me.bf13e5.TabStop = False
        '
        'bf13e2
        '
        Me.bf13e2.Image = CType(resources.GetObject("bf13e2.Image"), System.Drawing.Image)
        Me.bf13e2.Location = New System.Drawing.Point(695, 161)
        Me.bf13e2.Name = "bf13e2"
        Me.bf13e2.Size = New System.Drawing.Size(28, 28)
        Me.bf13e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e2.TabIndex = 366
        Me.bf13e2.TabStop = False
        '
        'bf13e3
        '
        Me.bf13e3.Image = CType(resources.GetObject("bf13e3.Image"), System.Drawing.Image)
        Me.bf13e3.Location = New System.Drawing.Point(742, 161)
        Me.bf13e3.Name = "bf13e3"
        Me.bf13e3.Size = New System.Drawing.Size(28, 28)
        Me.bf13e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e3.TabIndex = 365
        Me.bf13e3.TabStop = False
        '
        'bf13e1
        '
        Me.bf13e1.Image = CType(resources.GetObject("bf13e1.Image"), System.Drawing.Image)
        Me.bf13e1.Location = New System.Drawing.Point(649, 161)
        Me.bf13e1.Name = "bf13e1"
        Me.bf13e1.Size = New System.Drawing.Size(28, 28)
        Me.bf13e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13e1.TabIndex = 364
        Me.bf13e1.TabStop = False
        '
        'bf12e4
        '
        Me.bf12e4.Image = CType(resources.GetObject("bf12e4.Image"), System.Drawing.Image)
        Me.bf12e4.Location = New System.Drawing.Point(789, 110)
        Me.bf12e4.Name = "bf12e4"
        Me.bf12e4.Size = New System.Drawing.Size(28, 28)
        Me.bf12e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e4.TabIndex = 348
        Me.bf12e4.TabStop = False
        '
        'bf12e5
        '
        Me.bf12e5.Image = CType(resources.GetObject("bf12e5.Image"), System.Drawing.Image)
        Me.bf12e5.Location = New System.Drawing.Point(840, 110)
        Me.bf12e5.Name = "bf12e5"
        Me.bf12e5.Size = New System.Drawing.Size(28, 28)
        Me.bf12e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e5.TabIndex = 347
        Me.bf12e5.TabStop = False
        '
        'bf12e2
        '
        Me.bf12e2.Image = CType(resources.GetObject("bf12e2.Image"), System.Drawing.Image)
        Me.bf12e2.Location = New System.Drawing.Point(695, 110)
        Me.bf12e2.Name = "bf12e2"
        Me.bf12e2.Size = New System.Drawing.Size(28, 28)
        Me.bf12e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e2.TabIndex = 346
        Me.bf12e2.TabStop = False
        '
        'bf12e3
        '
        Me.bf12e3.Image = CType(resources.GetObject("bf12e3.Image"), System.Drawing.Image)
        Me.bf12e3.Location = New System.Drawing.Point(742, 110)
        Me.bf12e3.Name = "bf12e3"
        Me.bf12e3.Size = New System.Drawing.Size(28, 28)
        Me.bf12e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e3.TabIndex = 345
        Me.bf12e3.TabStop = False
        '
        'bf12e1
        '
        Me.bf12e1.Image = CType(resources.GetObject("bf12e1.Image"), System.Drawing.Image)
        Me.bf12e1.Location = New System.Drawing.Point(649, 110)
        Me.bf12e1.Name = "bf12e1"
        Me.bf12e1.Size = New System.Drawing.Size(28, 28)
        Me.bf12e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12e1.TabIndex = 344
        Me.bf12e1.TabStop = False
        '
        'bcbse4
        '
        Me.bcbse4.Image = CType(resources.GetObject("bcbse4.Image"), System.Drawing.Image)
        Me.bcbse4.Location = New System.Drawing.Point(790, 369)
        Me.bcbse4.Name = "bcbse4"
        Me.bcbse4.Size = New System.Drawing.Size(28, 28)
        Me.bcbse4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse4.TabIndex = 333
        Me.bcbse4.TabStop = False
        '
        'bcbse5
        '
        Me.bcbse5.Image = CType(resources.GetObject("bcbse5.Image"), System.Drawing.Image)
        Me.bcbse5.Location = New System.Drawing.Point(841, 369)
        Me.bcbse5.Name = "bcbse5"
        Me.bcbse5.Size = New System.Drawing.Size(28, 28)
        Me.bcbse5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse5.TabIndex = 332
        Me.bcbse5.TabStop = False
        '
        'bcbse2
        '
        Me.bcbse2.Image = CType(resources.GetObject("bcbse2.Image"), System.Drawing.Image)
        Me.bcbse2.Location = New System.Drawing.Point(696, 369)
        Me.bcbse2.Name = "bcbse2"
        Me.bcbse2.Size = New System.Drawing.Size(28, 28)
        Me.bcbse2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse2.TabIndex = 331
        Me.bcbse2.TabStop = False
        '
        'bcbse3
        '
        Me.bcbse3.Image = CType(resources.GetObject("bcbse3.Image"), System.Drawing.Image)
        Me.bcbse3.Location = New System.Drawing.Point(743, 369)
        Me.bcbse3.Name = "bcbse3"
        Me.bcbse3.Size = New System.Drawing.Size(28, 28)
        Me.bcbse3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse3.TabIndex = 330
        Me.bcbse3.TabStop = False
        '
        'bcbse1
        '
        Me.bcbse1.Image = CType(resources.GetObject("bcbse1.Image"), System.Drawing.Image)
        Me.bcbse1.Location = New System.Drawing.Point(650, 369)
        Me.bcbse1.Name = "bcbse1"
        Me.bcbse1.Size = New System.Drawing.Size(28, 28)
        Me.bcbse1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse1.TabIndex = 329
        Me.bcbse1.TabStop = False
        '
        'bf16d0
        '
        Me.bf16d0.Image = CType(resources.GetObject("bf16d0.Image"), System.Drawing.Image)
        Me.bf16d0.Location = New System.Drawing.Point(292, 263)
        Me.bf16d0.Name = "bf16d0"
        Me.bf16d0.Size = New System.Drawing.Size(28, 28)
        Me.bf16d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d0.TabIndex = 316
        Me.bf16d0.TabStop = False
        '
        'bf14d0
        '
        Me.bf14d0.Image = CType(resources.GetObject("bf14d0.Image"), System.Drawing.Image)
        Me.bf14d0.Location = New System.Drawing.Point(292, 212)
        Me.bf14d0.Name = "bf14d0"
        Me.bf14d0.Size = New System.Drawing.Size(28, 28)
        Me.bf14d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d0.TabIndex = 291
        Me.bf14d0.TabStop = False
        '
        'bf16d4
        '
        Me.bf16d4.Image = CType(resources.GetObject("bf16d4.Image"), System.Drawing.Image)
        Me.bf16d4.Location = New System.Drawing.Point(476, 263)
        Me.bf16d4.Name = "bf16d4"
        Me.bf16d4.Size = New System.Drawing.Size(28, 28)
        Me.bf16d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d4.TabIndex = 285
        Me.bf16d4.TabStop = False
        '
        'bf16d5
        '
        Me.bf16d5.Image = CType(resources.GetObject("bf16d5.Image"), System.Drawing.Image)
        Me.bf16d5.Location = New System.Drawing.Point(519, 263)
        Me.bf16d5.Name = "bf16d5"
        Me.bf16d5.Size = New System.Drawing.Size(28, 28)
        Me.bf16d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d5.TabIndex = 284
        Me.bf16d5.TabStop = False
        '
        'bf16d2
        '
        Me.bf16d2.Image = CType(resources.GetObject("bf16d2.Image"), System.Drawing.Image)
        Me.bf16d2.Location = New System.Drawing.Point(390, 263)
        Me.bf16d2.Name = "bf16d2"
        Me.bf16d2.Size = New System.Drawing.Size(28, 28)
        Me.bf16d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d2.TabIndex = 283
        Me.bf16d2.TabStop = False
        '
        'bf16d3
        '
        Me.bf16d3.Image = CType(resources.GetObject("bf16d3.Image"), System.Drawing.Image)
        Me.bf16d3.Location = New System.Drawing.Point(433, 263)
        Me.bf16d3.Name = "bf16d3"
        Me.bf16d3.Size = New System.Drawing.Size(28, 28)
        Me.bf16d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d3.TabIndex = 282
        Me.bf16d3.TabStop = False
        '
        'bf16d1
        '
        Me.bf16d1.Image = CType(resources.GetObject("bf16d1.Image"), System.Drawing.Image)
        Me.bf16d1.Location = New System.Drawing.Point(347, 263)
        Me.bf16d1.Name = "bf16d1"
        Me.bf16d1.Size = New System.Drawing.Size(28, 28)
        Me.bf16d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d1.TabIndex = 281
        Me.bf16d1.TabStop = False
        '
        'bf15d0
        '
        Me.bf15d0.Image = CType(resources.GetObject("bf15d0.Image"), System.Drawing.Image)
        Me.bf15d0.Location = New System.Drawing.Point(293, 318)
        Me.bf15d0.Name = "bf15d0"
        Me.bf15d0.Size = New System.Drawing.Size(28, 28)
        Me.bf15d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d0.TabIndex = 280
        Me.bf15d0.TabStop = False
        '
        'bf15d4
        '
        Me.bf15d4.Image = CType(resources.GetObject("bf15d4.Image"), System.Drawing.Image)
        Me.bf15d4.Location = New System.Drawing.Point(477, 318)
        Me.bf15d4.Name = "bf15d4"
        Me.bf15d4.Size = New System.Drawing.Size(28, 28)
        Me.bf15d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d4.TabIndex = 274
        Me.bf15d4.TabStop = False
        '
        'bf15d5
        '
        Me.bf15d5.Image = CType(resources.GetObject("bf15d5.Image"), System.Drawing.Image)
        Me.bf15d5.Location = New System.Drawing.Point(520, 318)
        Me.bf15d5.Name = "bf15d5"
        Me.bf15d5.Size = New System.Drawing.Size(28, 28)
        Me.bf15d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d5.TabIndex = 273
        Me.bf15d5.TabStop = False
        '
        'bf15d2
        '
        Me.bf15d2.Image = CType(resources.GetObject("bf15d2.Image"), System.Drawing.Image)
        Me.bf15d2.Location = New System.Drawing.Point(391, 318)
        Me.bf15d2.Name = "bf15d2"
        Me.bf15d2.Size = New System.Drawing.Size(28, 28)
        Me.bf15d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d2.TabIndex = 272
        Me.bf15d2.TabStop = False
        '
        'bf15d3
        '
        Me.bf15d3.Image = CType(resources.GetObject("bf15d3.Image"), System.Drawing.Image)
        Me.bf15d3.Location = New System.Drawing.Point(434, 318)
        Me.bf15d3.Name = "bf15d3"
        Me.bf15d3.Size = New System.Drawing.Size(28, 28)
        Me.bf15d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d3.TabIndex = 271
        Me.bf15d3.TabStop = False
        '
        'bf15d1
        '
        Me.bf15d1.Image = CType(resources.GetObject("bf15d1.Image"), System.Drawing.Image)
        Me.bf15d1.Location = New System.Drawing.Point(348, 318)
        Me.bf15d1.Name = "bf15d1"
        Me.bf15d1.Size = New System.Drawing.Size(28, 28)
        Me.bf15d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf15d1.TabIndex = 270
        Me.bf15d1.TabStop = False
        '
        'bf13d0
        '
        Me.bf13d0.Image = CType(resources.GetObject("bf13d0.Image"), System.Drawing.Image)
        Me.bf13d0.Location = New System.Drawing.Point(292, 161)
        Me.bf13d0.Name = "bf13d0"
        Me.bf13d0.Size = New System.Drawing.Size(28, 28)
        Me.bf13d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d0.TabIndex = 269
        Me.bf13d0.TabStop = False
        '
        'bf14d4
        '
        Me.bf14d4.Image = CType(resources.GetObject("bf14d4.Image"), System.Drawing.Image)
        Me.bf14d4.Location = New System.Drawing.Point(476, 212)
        Me.bf14d4.Name = "bf14d4"
        Me.bf14d4.Size = New System.Drawing.Size(28, 28)
        Me.bf14d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d4.TabIndex = 263
        Me.bf14d4.TabStop = False
        '
        'bf14d5
        '
        Me.bf14d5.Image = CType(resources.GetObject("bf14d5.Image"), System.Drawing.Image)
        Me.bf14d5.Location = New System.Drawing.Point(519, 212)
        Me.bf14d5.Name = "bf14d5"
        Me.bf14d5.Size = New System.Drawing.Size(28, 28)
        Me.bf14d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d5.TabIndex = 262
        Me.bf14d5.TabStop = False
        '
        'bf14d2
        '
        Me.bf14d2.Image = CType(resources.GetObject("bf14d2.Image"), System.Drawing.Image)
        Me.bf14d2.Location = New System.Drawing.Point(390, 212)
        Me.bf14d2.Name = "bf14d2"
        Me.bf14d2.Size = New System.Drawing.Size(28, 28)
        Me.bf14d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d2.TabIndex = 261
        Me.bf14d2.TabStop = False
        '
        'bf14d3
        '
        Me.bf14d3.Image = CType(resources.GetObject("bf14d3.Image"), System.Drawing.Image)
        Me.bf14d3.Location = New System.Drawing.Point(433, 212)
        Me.bf14d3.Name = "bf14d3"
        Me.bf14d3.Size = New System.Drawing.Size(28, 28)
        Me.bf14d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d3.TabIndex = 260
        Me.bf14d3.TabStop = False
        '
        'bf14d1
        '
        Me.bf14d1.Image = CType(resources.GetObject("bf14d1.Image"), System.Drawing.Image)
        Me.bf14d1.Location = New System.Drawing.Point(347, 212)
        Me.bf14d1.Name = "bf14d1"
        Me.bf14d1.Size = New System.Drawing.Size(28, 28)
        Me.bf14d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf14d1.TabIndex = 259
        Me.bf14d1.TabStop = False
        '
        'bf13d4
        '
        Me.bf13d4.Image = CType(resources.GetObject("bf13d4.Image"), System.Drawing.Image)
        Me.bf13d4.Location = New System.Drawing.Point(476, 161)
        Me.bf13d4.Name = "bf13d4"
        Me.bf13d4.Size = New System.Drawing.Size(28, 28)
        Me.bf13d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d4.TabIndex = 252
        Me.bf13d4.TabStop = False
        '
        'bf13d5
        '
        Me.bf13d5.Image = CType(resources.GetObject("bf13d5.Image"), System.Drawing.Image)
        Me.bf13d5.Location = New System.Drawing.Point(519, 161)
        Me.bf13d5.Name = "bf13d5"
        Me.bf13d5.Size = New System.Drawing.Size(28, 28)
        Me.bf13d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d5.TabIndex = 251
        Me.bf13d5.TabStop = False
        '
        'bf13d2
        '
        Me.bf13d2.Image = CType(resources.GetObject("bf13d2.Image"), System.Drawing.Image)
        Me.bf13d2.Location = New System.Drawing.Point(390, 161)
        Me.bf13d2.Name = "bf13d2"
        Me.bf13d2.Size = New System.Drawing.Size(28, 28)
        Me.bf13d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d2.TabIndex = 250
        Me.bf13d2.TabStop = False
        '
        'bf13d3
        '
        Me.bf13d3.Image = CType(resources.GetObject("bf13d3.Image"), System.Drawing.Image)
        Me.bf13d3.Location = New System.Drawing.Point(433, 161)
        Me.bf13d3.Name = "bf13d3"
        Me.bf13d3.Size = New System.Drawing.Size(28, 28)
        Me.bf13d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d3.TabIndex = 249
        Me.bf13d3.TabStop = False
        '
        'bf13d1
        '
        Me.bf13d1.Image = CType(resources.GetObject("bf13d1.Image"), System.Drawing.Image)
        Me.bf13d1.Location = New System.Drawing.Point(347, 161)
        Me.bf13d1.Name = "bf13d1"
        Me.bf13d1.Size = New System.Drawing.Size(28, 28)
        Me.bf13d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf13d1.TabIndex = 248
        Me.bf13d1.TabStop = False
        '
        'bf12d0
        '
        Me.bf12d0.Image = CType(resources.GetObject("bf12d0.Image"), System.Drawing.Image)
        Me.bf12d0.Location = New System.Drawing.Point(292, 110)
        Me.bf12d0.Name = "bf12d0"
        Me.bf12d0.Size = New System.Drawing.Size(28, 28)
        Me.bf12d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d0.TabIndex = 247
        Me.bf12d0.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(813, 86)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(58, 7)
        Me.PictureBox11.TabIndex = 211
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(658, 87)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(48, 7)
        Me.PictureBox12.TabIndex = 210
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(489, 87)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(41, 7)
        Me.PictureBox13.TabIndex = 209
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(287, 87)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(40, 7)
        Me.PictureBox14.TabIndex = 208
        Me.PictureBox14.TabStop = False
        '
        'bcld0
        '
        Me.bcld0.Image = CType(resources.GetObject("bcld0.Image"), System.Drawing.Image)
        Me.bcld0.Location = New System.Drawing.Point(293, 420)
        Me.bcld0.Name = "bcld0"
        Me.bcld0.Size = New System.Drawing.Size(28, 28)
        Me.bcld0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld0.TabIndex = 197
        Me.bcld0.TabStop = False
        '
        'bf12d4
        '
        Me.bf12d4.Image = CType(resources.GetObject("bf12d4.Image"), System.Drawing.Image)
        Me.bf12d4.Location = New System.Drawing.Point(476, 110)
        Me.bf12d4.Name = "bf12d4"
        Me.bf12d4.Size = New System.Drawing.Size(28, 28)
        Me.bf12d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d4.TabIndex = 191
        Me.bf12d4.TabStop = False
        '
        'bf12d5
        '
        Me.bf12d5.Image = CType(resources.GetObject("bf12d5.Image"), System.Drawing.Image)
        Me.bf12d5.Location = New System.Drawing.Point(519, 110)
        Me.bf12d5.Name = "bf12d5"
        Me.bf12d5.Size = New System.Drawing.Size(28, 28)
        Me.bf12d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d5.TabIndex = 190
        Me.bf12d5.TabStop = False
        '
        'bf12d2
        '
        Me.bf12d2.Image = CType(resources.GetObject("bf12d2.Image"), System.Drawing.Image)
        Me.bf12d2.Location = New System.Drawing.Point(390, 110)
        Me.bf12d2.Name = "bf12d2"
        Me.bf12d2.Size = New System.Drawing.Size(28, 28)
        Me.bf12d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d2.TabIndex = 189
        Me.bf12d2.TabStop = False
        '
        'bf12d3
        '
        Me.bf12d3.Image = CType(resources.GetObject("bf12d3.Image"), System.Drawing.Image)
        Me.bf12d3.Location = New System.Drawing.Point(433, 110)
        Me.bf12d3.Name = "bf12d3"
        Me.bf12d3.Size = New System.Drawing.Size(28, 28)
        Me.bf12d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d3.TabIndex = 188
        Me.bf12d3.TabStop = False
        '
        'bf12d1
        '
        Me.bf12d1.Image = CType(resources.GetObject("bf12d1.Image"), System.Drawing.Image)
        Me.bf12d1.Location = New System.Drawing.Point(347, 110)
        Me.bf12d1.Name = "bf12d1"
        Me.bf12d1.Size = New System.Drawing.Size(28, 28)
        Me.bf12d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf12d1.TabIndex = 187
        Me.bf12d1.TabStop = False
        '
        'bcbsd0
        '
        Me.bcbsd0.Image = CType(resources.GetObject("bcbsd0.Image"), System.Drawing.Image)
        Me.bcbsd0.Location = New System.Drawing.Point(293, 369)
        Me.bcbsd0.Name = "bcbsd0"
        Me.bcbsd0.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd0.TabIndex = 175
        Me.bcbsd0.TabStop = False
        '
        'bcld4
        '
        Me.bcld4.Image = CType(resources.GetObject("bcld4.Image"), System.Drawing.Image)
        Me.bcld4.Location = New System.Drawing.Point(477, 420)
        Me.bcld4.Name = "bcld4"
        Me.bcld4.Size = New System.Drawing.Size(28, 28)
        Me.bcld4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld4.TabIndex = 169
        Me.bcld4.TabStop = False
        '
        'bcld5
        '
        Me.bcld5.Image = CType(resources.GetObject("bcld5.Image"), System.Drawing.Image)
        Me.bcld5.Location = New System.Drawing.Point(520, 420)
        Me.bcld5.Name = "bcld5"
        Me.bcld5.Size = New System.Drawing.Size(28, 28)
        Me.bcld5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld5.TabIndex = 168
        Me.bcld5.TabStop = False
        '
        'bcld2
        '
        Me.bcld2.Image = CType(resources.GetObject("bcld2.Image"), System.Drawing.Image)
        Me.bcld2.Location = New System.Drawing.Point(391, 420)
        Me.bcld2.Name = "bcld2"
        Me.bcld2.Size = New System.Drawing.Size(28, 28)
        Me.bcld2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld2.TabIndex = 167
        Me.bcld2.TabStop = False
        '
        'bcld3
        '
        Me.bcld3.Image = CType(resources.GetObject("bcld3.Image"), System.Drawing.Image)
        Me.bcld3.Location = New System.Drawing.Point(434, 420)
        Me.bcld3.Name = "bcld3"
        Me.bcld3.Size = New System.Drawing.Size(28, 28)
        Me.bcld3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld3.TabIndex = 166
        Me.bcld3.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(600, 423)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(27, 18)
        Me.Label64.TabIndex = 220
        Me.Label64.Text = "F9"
        Me.Label64.Visible = False
        '
        'bcld1
        '
        Me.bcld1.Image = CType(resources.GetObject("bcld1.Image"), System.Drawing.Image)
        Me.bcld1.Location = New System.Drawing.Point(348, 420)
        Me.bcld1.Name = "bcld1"
        Me.bcld1.Size = New System.Drawing.Size(28, 28)
        Me.bcld1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld1.TabIndex = 165
        Me.bcld1.TabStop = False
        '
        'bcbsd4
        '
        Me.bcbsd4.Image = CType(resources.GetObject("bcbsd4.Image"), System.Drawing.Image)
        Me.bcbsd4.Location = New System.Drawing.Point(477, 369)
        Me.bcbsd4.Name = "bcbsd4"
        Me.bcbsd4.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd4.TabIndex = 158
        Me.bcbsd4.TabStop = False
        '
        'bcbsd5
        '
        Me.bcbsd5.Image = CType(resources.GetObject("bcbsd5.Image"), System.Drawing.Image)
        Me.bcbsd5.Location = New System.Drawing.Point(520, 369)
        Me.bcbsd5.Name = "bcbsd5"
        Me.bcbsd5.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd5.TabIndex = 157
        Me.bcbsd5.TabStop = False
        '
        'bcbsd2
        '
        Me.bcbsd2.Image = CType(resources.GetObject("bcbsd2.Image"), System.Drawing.Image)
        Me.bcbsd2.Location = New System.Drawing.Point(391, 369)
        Me.bcbsd2.Name = "bcbsd2"
        Me.bcbsd2.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd2.TabIndex = 156
        Me.bcbsd2.TabStop = False
        '
        'bcbsd3
        '
        Me.bcbsd3.Image = CType(resources.GetObject("bcbsd3.Image"), System.Drawing.Image)
        Me.bcbsd3.Location = New System.Drawing.Point(434, 369)
        Me.bcbsd3.Name = "bcbsd3"
        Me.bcbsd3.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd3.TabIndex = 155
        Me.bcbsd3.TabStop = False
        '
        'bcbsd1
        '
        Me.bcbsd1.Image = CType(resources.GetObject("bcbsd1.Image"), System.Drawing.Image)
        Me.bcbsd1.Location = New System.Drawing.Point(348, 369)
        Me.bcbsd1.Name = "bcbsd1"
        Me.bcbsd1.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd1.TabIndex = 154
        Me.bcbsd1.TabStop = False
        '
        'LF17de
        '
        Me.LF17de.AutoSize = True
        Me.LF17de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF17de.Location = New System.Drawing.Point(2166, 273)
        Me.LF17de.Name = "LF17de"
        Me.LF17de.Size = New System.Drawing.Size(13, 14)
        Me.LF17de.TabIndex = 460
        Me.LF17de.Text = "0"
        '
        'LF17d
        '
        Me.LF17d.AutoSize = True
        Me.LF17d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF17d.Location = New System.Drawing.Point(593, 310)
        Me.LF17d.Name = "LF17d"
        Me.LF17d.Size = New System.Drawing.Size(13, 14)
        Me.LF17d.TabIndex = 455
        Me.LF17d.Text = "0"
        '
        'LF11de
        '
        Me.LF11de.AutoSize = True
        Me.LF11de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF11de.Location = New System.Drawing.Point(914, 218)
        Me.LF11de.Name = "LF11de"
        Me.LF11de.Size = New System.Drawing.Size(13, 14)
        Me.LF11de.TabIndex = 449
        Me.LF11de.Text = "0"
        '
        'LF10de
        '
        Me.LF10de.AutoSize = True
        Me.LF10de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF10de.Location = New System.Drawing.Point(915, 126)
        Me.LF10de.Name = "LF10de"
        Me.LF10de.Size = New System.Drawing.Size(13, 14)
        Me.LF10de.TabIndex = 448
        Me.LF10de.Text = "0"
        '
        'LF9de
        '
        Me.LF9de.AutoSize = True
        Me.LF9de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF9de.Location = New System.Drawing.Point(1794, 460)
        Me.LF9de.Name = "LF9de"
        Me.LF9de.Size = New System.Drawing.Size(13, 14)
        Me.LF9de.TabIndex = 447
        Me.LF9de.Text = "0"
        '
        'LF11d
        '
        Me.LF11d.AutoSize = True
        Me.LF11d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF11d.Location = New System.Drawing.Point(593, 218)
        Me.LF11d.Name = "LF11d"
        Me.LF11d.Size = New System.Drawing.Size(13, 14)
        Me.LF11d.TabIndex = 444
        Me.LF11d.Text = "0"
        '
        'LF10d
        '
        Me.LF10d.AutoSize = True
        Me.LF10d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF10d.Location = New System.Drawing.Point(593, 126)
        Me.LF10d.Name = "LF10d"
        Me.LF10d.Size = New System.Drawing.Size(13, 14)
        Me.LF10d.TabIndex = 443
        Me.LF10d.Text = "0"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(1684, 114)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 28)
        Me.Button29.TabIndex = 440
        Me.Button29.Text = "?"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(1802, 9)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 28)
        Me.Button30.TabIndex = 439
        Me.Button30.Text = "?"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(1457, 134)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 28)
        Me.Button28.TabIndex = 438
        Me.Button28.Text = "?"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(1616, 109)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 28)
        Me.Button27.TabIndex = 437
        Me.Button27.Text = "?"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(1548, 105)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(28, 28)
        Me.Button26.TabIndex = 436
        Me.Button26.Text = "?"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(1172, 365)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 28)
        Me.Button25.TabIndex = 435
        Me.Button25.Text = "?"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(1793, 41)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 28)
        Me.Button24.TabIndex = 434
        Me.Button24.Text = "?"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(1863, 39)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 28)
        Me.Button23.TabIndex = 433
        Me.Button23.Text = "?"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(1768, 12)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 28)
        Me.Button22.TabIndex = 432
        Me.Button22.Text = "?"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(1713, 42)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 28)
        Me.Button21.TabIndex = 431
        Me.Button21.Text = "?"
        Me.Button21.UseVisualStyleBackColor = False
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
        Me.chfailgeneral.Location = New System.Drawing.Point(1601, 365)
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
        Me.chfailcuttings.Location = New System.Drawing.Point(1495, 365)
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
        Me.chfailgradients.Location = New System.Drawing.Point(1382, 365)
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
        Me.chfailvalleys.Location = New System.Drawing.Point(1293, 365)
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
        Me.chfailstruct.Location = New System.Drawing.Point(1172, 365)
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
        Me.chpatchgeneral.Location = New System.Drawing.Point(1602, 331)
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
        Me.chpatchcuttings.Location = New System.Drawing.Point(1496, 331)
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
        Me.chpatchgradients.Location = New System.Drawing.Point(1383, 331)
        Me.chpatchgradients.Margin = New System.Windows.Forms.Padding(0)
        Me.chpatchgradients.Name = "chpatchgradients"
        Me.chpatchgradients.Size = New System.Drawing.Size(93, 27)
        Me.chpatchgradients.TabIndex = 415
        Me.chpatchgradients.Text = "GRADIENTS"
        Me.chpatchgradients.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chpatchgradients.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chpatchgradients.UseCompatibleTextRendering = True
        Me.chpatchgradients.UseVisualStyleBackColor = False
    End Sub

End Class
