Partial Class fBlock
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fBlock))
        Me.chpatchvalleys.Appearance = System.Windows.Forms.Appearance.Button
        Me.chpatchvalleys.AutoSize = True
        Me.chpatchvalleys.BackColor = System.Drawing.Color.Silver
        Me.chpatchvalleys.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchvalleys.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chpatchvalleys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chpatchvalleys.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chpatchvalleys.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chpatchvalleys.Location = New System.Drawing.Point(1294, 332)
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
        Me.chpatchstruct.Location = New System.Drawing.Point(1172, 332)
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
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(129, 45)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(113, 18)
        Me.Label85.TabIndex = 410
        Me.Label85.Text = "Edge Breaking"
        '
        'cpatch
        '
        Me.cpatch.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cpatch.FormattingEnabled = True
        Me.cpatch.Items.AddRange(New Object() {"Small <2m²", "Medium =5m²", "Large >10m²"})
        Me.cpatch.Location = New System.Drawing.Point(1192, 403)
        Me.cpatch.Name = "cpatch"
        Me.cpatch.Size = New System.Drawing.Size(121, 24)
        Me.cpatch.TabIndex = 408
        '
        'clongslip
        '
        Me.clongslip.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.clongslip.FormattingEnabled = True
        Me.clongslip.Items.AddRange(New Object() {"N - Narrow", "M - Medium", "L - Large"})
        Me.clongslip.Location = New System.Drawing.Point(1475, 423)
        Me.clongslip.Name = "clongslip"
        Me.clongslip.Size = New System.Drawing.Size(121, 24)
        Me.clongslip.TabIndex = 407
        '
        'cblockstab
        '
        Me.cblockstab.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cblockstab.FormattingEnabled = True
        Me.cblockstab.Items.AddRange(New Object() {"N - Narrow", "M - Medium", "L - Large"})
        Me.cblockstab.Location = New System.Drawing.Point(1158, 439)
        Me.cblockstab.Name = "cblockstab"
        Me.cblockstab.Size = New System.Drawing.Size(121, 24)
        Me.cblockstab.TabIndex = 406
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(625, 308)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(36, 18)
        Me.Label82.TabIndex = 319
        Me.Label82.Text = "F17"
        Me.Label82.Visible = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(124, 21)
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
        Me.Label79.Location = New System.Drawing.Point(115, -2)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(83, 18)
        Me.Label79.TabIndex = 312
        Me.Label79.Text = "Occurance"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(1179, 56)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(58, 18)
        Me.Label60.TabIndex = 234
        Me.Label60.Text = "Cracks"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(625, 216)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(35, 18)
        Me.Label62.TabIndex = 222
        Me.Label62.Text = "F11"
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(625, 124)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(36, 18)
        Me.Label63.TabIndex = 221
        Me.Label63.Text = "F10"
        Me.Label63.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(1143, 134)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 18)
        Me.Label70.TabIndex = 214
        Me.Label70.Text = "Transverse"
        '
        'bf11d0
        '
        Me.bf11d0.Image = CType(resources.GetObject("bf11d0.Image"), System.Drawing.Image)
        Me.bf11d0.Location = New System.Drawing.Point(311, 211)
        Me.bf11d0.Name = "bf11d0"
        Me.bf11d0.Size = New System.Drawing.Size(28, 28)
        Me.bf11d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d0.TabIndex = 411
        Me.bf11d0.TabStop = False
        '
        'bf17e4
        '
        Me.bf17e4.Image = CType(resources.GetObject("bf17e4.Image"), System.Drawing.Image)
        Me.bf17e4.Location = New System.Drawing.Point(821, 303)
        Me.bf17e4.Name = "bf17e4"
        Me.bf17e4.Size = New System.Drawing.Size(28, 28)
        Me.bf17e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e4.TabIndex = 404
        Me.bf17e4.TabStop = False
        '
        'bf17e5
        '
        Me.bf17e5.Image = CType(resources.GetObject("bf17e5.Image"), System.Drawing.Image)
        Me.bf17e5.Location = New System.Drawing.Point(868, 303)
        Me.bf17e5.Name = "bf17e5"
        Me.bf17e5.Size = New System.Drawing.Size(28, 28)
        Me.bf17e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e5.TabIndex = 403
        Me.bf17e5.TabStop = False
        '
        'bf17e2
        '
        Me.bf17e2.Image = CType(resources.GetObject("bf17e2.Image"), System.Drawing.Image)
        Me.bf17e2.Location = New System.Drawing.Point(727, 303)
        Me.bf17e2.Name = "bf17e2"
        Me.bf17e2.Size = New System.Drawing.Size(28, 28)
        Me.bf17e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e2.TabIndex = 402
        Me.bf17e2.TabStop = False
        '
        'bf17e3
        '
        Me.bf17e3.Image = CType(resources.GetObject("bf17e3.Image"), System.Drawing.Image)
        Me.bf17e3.Location = New System.Drawing.Point(774, 303)
        Me.bf17e3.Name = "bf17e3"
        Me.bf17e3.Size = New System.Drawing.Size(28, 28)
        Me.bf17e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e3.TabIndex = 401
        Me.bf17e3.TabStop = False
        '
        'bf17e1
        '
        Me.bf17e1.Image = CType(resources.GetObject("bf17e1.Image"), System.Drawing.Image)
        Me.bf17e1.Location = New System.Drawing.Point(680, 303)
        Me.bf17e1.Name = "bf17e1"
        Me.bf17e1.Size = New System.Drawing.Size(28, 28)
        Me.bf17e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17e1.TabIndex = 400
        Me.bf17e1.TabStop = False
        '
        'bf17d0
        '
        Me.bf17d0.Image = CType(resources.GetObject("bf17d0.Image"), System.Drawing.Image)
        Me.bf17d0.Location = New System.Drawing.Point(311, 303)
        Me.bf17d0.Name = "bf17d0"
        Me.bf17d0.Size = New System.Drawing.Size(28, 28)
        Me.bf17d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d0.TabIndex = 399
        Me.bf17d0.TabStop = False
        '
        'bf17d4
        '
        Me.bf17d4.Image = CType(resources.GetObject("bf17d4.Image"), System.Drawing.Image)
        Me.bf17d4.Location = New System.Drawing.Point(499, 303)
        Me.bf17d4.Name = "bf17d4"
        Me.bf17d4.Size = New System.Drawing.Size(28, 28)
        Me.bf17d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d4.TabIndex = 398
        Me.bf17d4.TabStop = False
        '
        'bf17d5
        '
        Me.bf17d5.Image = CType(resources.GetObject("bf17d5.Image"), System.Drawing.Image)
        Me.bf17d5.Location = New System.Drawing.Point(546, 303)
        Me.bf17d5.Name = "bf17d5"
        Me.bf17d5.Size = New System.Drawing.Size(28, 28)
        Me.bf17d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d5.TabIndex = 397
        Me.bf17d5.TabStop = False
        '
        'bf17d2
        '
        Me.bf17d2.Image = CType(resources.GetObject("bf17d2.Image"), System.Drawing.Image)
        Me.bf17d2.Location = New System.Drawing.Point(405, 303)
        Me.bf17d2.Name = "bf17d2"
        Me.bf17d2.Size = New System.Drawing.Size(28, 28)
        Me.bf17d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d2.TabIndex = 396
        Me.bf17d2.TabStop = False
        '
        'bf17d3
        '
        Me.bf17d3.Image = CType(resources.GetObject("bf17d3.Image"), System.Drawing.Image)
        Me.bf17d3.Location = New System.Drawing.Point(452, 303)
        Me.bf17d3.Name = "bf17d3"
        Me.bf17d3.Size = New System.Drawing.Size(28, 28)
        Me.bf17d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d3.TabIndex = 395
        Me.bf17d3.TabStop = False
        '
        'bf17d1
        '
        Me.bf17d1.Image = CType(resources.GetObject("bf17d1.Image"), System.Drawing.Image)
        Me.bf17d1.Location = New System.Drawing.Point(358, 303)
        Me.bf17d1.Name = "bf17d1"
        Me.bf17d1.Size = New System.Drawing.Size(28, 28)
        Me.bf17d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf17d1.TabIndex = 394
        Me.bf17d1.TabStop = False
        '
        'bf11e4
        '
        Me.bf11e4.Image = CType(resources.GetObject("bf11e4.Image"), System.Drawing.Image)
        Me.bf11e4.Location = New System.Drawing.Point(820, 211)
        Me.bf11e4.Name = "bf11e4"
        Me.bf11e4.Size = New System.Drawing.Size(28, 28)
        Me.bf11e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e4.TabIndex = 353
        Me.bf11e4.TabStop = False
        '
        'bf11e5
        '
        Me.bf11e5.Image = CType(resources.GetObject("bf11e5.Image"), System.Drawing.Image)
        Me.bf11e5.Location = New System.Drawing.Point(867, 211)
        Me.bf11e5.Name = "bf11e5"
        Me.bf11e5.Size = New System.Drawing.Size(28, 28)
        Me.bf11e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e5.TabIndex = 352
        Me.bf11e5.TabStop = False
        '
        'bf11e2
        '
        Me.bf11e2.Image = CType(resources.GetObject("bf11e2.Image"), System.Drawing.Image)
        Me.bf11e2.Location = New System.Drawing.Point(726, 211)
        Me.bf11e2.Name = "bf11e2"
        Me.bf11e2.Size = New System.Drawing.Size(28, 28)
        Me.bf11e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e2.TabIndex = 351
        Me.bf11e2.TabStop = False
        '
        'bf11e3
        '
        Me.bf11e3.Image = CType(resources.GetObject("bf11e3.Image"), System.Drawing.Image)
        Me.bf11e3.Location = New System.Drawing.Point(773, 211)
        Me.bf11e3.Name = "bf11e3"
        Me.bf11e3.Size = New System.Drawing.Size(28, 28)
        Me.bf11e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e3.TabIndex = 350
        Me.bf11e3.TabStop = False
        '
        'bf11e1
        '
        Me.bf11e1.Image = CType(resources.GetObject("bf11e1.Image"), System.Drawing.Image)
        Me.bf11e1.Location = New System.Drawing.Point(679, 211)
        Me.bf11e1.Name = "bf11e1"
        Me.bf11e1.Size = New System.Drawing.Size(28, 28)
        Me.bf11e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11e1.TabIndex = 349
        Me.bf11e1.TabStop = False
        '
        'bf10e4
        '
        Me.bf10e4.Image = CType(resources.GetObject("bf10e4.Image"), System.Drawing.Image)
        Me.bf10e4.Location = New System.Drawing.Point(821, 119)
        Me.bf10e4.Name = "bf10e4"
        Me.bf10e4.Size = New System.Drawing.Size(28, 28)
        Me.bf10e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e4.TabIndex = 343
        Me.bf10e4.TabStop = False
        '
        'bf10e5
        '
        Me.bf10e5.Image = CType(resources.GetObject("bf10e5.Image"), System.Drawing.Image)
        Me.bf10e5.Location = New System.Drawing.Point(868, 119)
        Me.bf10e5.Name = "bf10e5"
        Me.bf10e5.Size = New System.Drawing.Size(28, 28)
        Me.bf10e5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e5.TabIndex = 342
        Me.bf10e5.TabStop = False
        '
        'bf10e2
        '
        Me.bf10e2.Image = CType(resources.GetObject("bf10e2.Image"), System.Drawing.Image)
        Me.bf10e2.Location = New System.Drawing.Point(727, 119)
        Me.bf10e2.Name = "bf10e2"
        Me.bf10e2.Size = New System.Drawing.Size(28, 28)
        Me.bf10e2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e2.TabIndex = 341
        Me.bf10e2.TabStop = False
        '
        'bf10e3
        '
        Me.bf10e3.Image = CType(resources.GetObject("bf10e3.Image"), System.Drawing.Image)
        Me.bf10e3.Location = New System.Drawing.Point(774, 119)
        Me.bf10e3.Name = "bf10e3"
        Me.bf10e3.Size = New System.Drawing.Size(28, 28)
        Me.bf10e3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e3.TabIndex = 340
        Me.bf10e3.TabStop = False
        '
        'bf10e1
        '
        Me.bf10e1.Image = CType(resources.GetObject("bf10e1.Image"), System.Drawing.Image)
        Me.bf10e1.Location = New System.Drawing.Point(680, 119)
        Me.bf10e1.Name = "bf10e1"
        Me.bf10e1.Size = New System.Drawing.Size(28, 28)
        Me.bf10e1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10e1.TabIndex = 339
        Me.bf10e1.TabStop = False
        '
        'bcle4
        '
        Me.bcle4.Image = CType(resources.GetObject("bcle4.Image"), System.Drawing.Image)
        Me.bcle4.Location = New System.Drawing.Point(1364, 393)
        Me.bcle4.Name = "bcle4"
        Me.bcle4.Size = New System.Drawing.Size(28, 28)
        Me.bcle4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle4.TabIndex = 338
        Me.bcle4.TabStop = False
        '
        'bcle5
        '
        Me.bcle5.Image = CType(resources.GetObject("bcle5.Image"), System.Drawing.Image)
        Me.bcle5.Location = New System.Drawing.Point(1415, 393)
        Me.bcle5.Name = "bcle5"
        Me.bcle5.Size = New System.Drawing.Size(28, 28)
        Me.bcle5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle5.TabIndex = 337
        Me.bcle5.TabStop = False
        '
        'bcle2
        '
        Me.bcle2.Image = CType(resources.GetObject("bcle2.Image"), System.Drawing.Image)
        Me.bcle2.Location = New System.Drawing.Point(1270, 393)
        Me.bcle2.Name = "bcle2"
        Me.bcle2.Size = New System.Drawing.Size(28, 28)
        Me.bcle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle2.TabIndex = 336
        Me.bcle2.TabStop = False
        '
        'bcle3
        '
        Me.bcle3.Image = CType(resources.GetObject("bcle3.Image"), System.Drawing.Image)
        Me.bcle3.Location = New System.Drawing.Point(1317, 393)
        Me.bcle3.Name = "bcle3"
        Me.bcle3.Size = New System.Drawing.Size(28, 28)
        Me.bcle3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle3.TabIndex = 335
        Me.bcle3.TabStop = False
        '
        'bcle1
        '
        Me.bcle1.Image = CType(resources.GetObject("bcle1.Image"), System.Drawing.Image)
        Me.bcle1.Location = New System.Drawing.Point(1224, 393)
        Me.bcle1.Name = "bcle1"
        Me.bcle1.Size = New System.Drawing.Size(28, 28)
        Me.bcle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle1.TabIndex = 334
        Me.bcle1.TabStop = False
        '
        'bf11d4
        '
        Me.bf11d4.Image = CType(resources.GetObject("bf11d4.Image"), System.Drawing.Image)
        Me.bf11d4.Location = New System.Drawing.Point(499, 211)
        Me.bf11d4.Name = "bf11d4"
        Me.bf11d4.Size = New System.Drawing.Size(28, 28)
        Me.bf11d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d4.TabIndex = 202
        Me.bf11d4.TabStop = False
        '
        'bf11d5
        '
        Me.bf11d5.Image = CType(resources.GetObject("bf11d5.Image"), System.Drawing.Image)
        Me.bf11d5.Location = New System.Drawing.Point(546, 211)
        Me.bf11d5.Name = "bf11d5"
        Me.bf11d5.Size = New System.Drawing.Size(28, 28)
        Me.bf11d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d5.TabIndex = 201
        Me.bf11d5.TabStop = False
        '
        'bf11d2
        '
        Me.bf11d2.Image = CType(resources.GetObject("bf11d2.Image"), System.Drawing.Image)
        Me.bf11d2.Location = New System.Drawing.Point(405, 211)
        Me.bf11d2.Name = "bf11d2"
        Me.bf11d2.Size = New System.Drawing.Size(28, 28)
        Me.bf11d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d2.TabIndex = 200
        Me.bf11d2.TabStop = False
        '
        'bf11d3
        '
        Me.bf11d3.Image = CType(resources.GetObject("bf11d3.Image"), System.Drawing.Image)
        Me.bf11d3.Location = New System.Drawing.Point(452, 211)
        Me.bf11d3.Name = "bf11d3"
        Me.bf11d3.Size = New System.Drawing.Size(28, 28)
        Me.bf11d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d3.TabIndex = 199
        Me.bf11d3.TabStop = False
        '
        'bf11d1
        '
        Me.bf11d1.Image = CType(resources.GetObject("bf11d1.Image"), System.Drawing.Image)
        Me.bf11d1.Location = New System.Drawing.Point(358, 211)
        Me.bf11d1.Name = "bf11d1"
        Me.bf11d1.Size = New System.Drawing.Size(28, 28)
        Me.bf11d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf11d1.TabIndex = 198
        Me.bf11d1.TabStop = False
        '
        'bf10d0
        '
        Me.bf10d0.Image = CType(resources.GetObject("bf10d0.Image"), System.Drawing.Image)
        Me.bf10d0.Location = New System.Drawing.Point(311, 119)
        Me.bf10d0.Name = "bf10d0"
        Me.bf10d0.Size = New System.Drawing.Size(28, 28)
        Me.bf10d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d0.TabIndex = 186
        Me.bf10d0.TabStop = False
        '
        'bf10d4
        '
        Me.bf10d4.Image = CType(resources.GetObject("bf10d4.Image"), System.Drawing.Image)
        Me.bf10d4.Location = New System.Drawing.Point(499, 119)
        Me.bf10d4.Name = "bf10d4"
        Me.bf10d4.Size = New System.Drawing.Size(28, 28)
        Me.bf10d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d4.TabIndex = 180
        Me.bf10d4.TabStop = False
        '
        'bf10d5
        '
        Me.bf10d5.Image = CType(resources.GetObject("bf10d5.Image"), System.Drawing.Image)
        Me.bf10d5.Location = New System.Drawing.Point(546, 119)
        Me.bf10d5.Name = "bf10d5"
        Me.bf10d5.Size = New System.Drawing.Size(28, 28)
        Me.bf10d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d5.TabIndex = 179
        Me.bf10d5.TabStop = False
        '
        'bf10d2
        '
        Me.bf10d2.Image = CType(resources.GetObject("bf10d2.Image"), System.Drawing.Image)
        Me.bf10d2.Location = New System.Drawing.Point(405, 119)
        Me.bf10d2.Name = "bf10d2"
        Me.bf10d2.Size = New System.Drawing.Size(28, 28)
        Me.bf10d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d2.TabIndex = 178
        Me.bf10d2.TabStop = False
        '
        'bf10d3
        '
        Me.bf10d3.Image = CType(resources.GetObject("bf10d3.Image"), System.Drawing.Image)
        Me.bf10d3.Location = New System.Drawing.Point(452, 119)
        Me.bf10d3.Name = "bf10d3"
        Me.bf10d3.Size = New System.Drawing.Size(28, 28)
        Me.bf10d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d3.TabIndex = 177
        Me.bf10d3.TabStop = False
        '
        'bf10d1
        '
        Me.bf10d1.Image = CType(resources.GetObject("bf10d1.Image"), System.Drawing.Image)
        Me.bf10d1.Location = New System.Drawing.Point(358, 119)
        Me.bf10d1.Name = "bf10d1"
        Me.bf10d1.Size = New System.Drawing.Size(28, 28)
        Me.bf10d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf10d1.TabIndex = 176
        Me.bf10d1.TabStop = False
        '
        'LF7de
        '
        Me.LF7de.AutoSize = True
        Me.LF7de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF7de.Location = New System.Drawing.Point(915, 310)
        Me.LF7de.Name = "LF7de"
        Me.LF7de.Size = New System.Drawing.Size(13, 14)
        Me.LF7de.TabIndex = 295
        Me.LF7de.Text = "0"
        '
        'LF6de
        '
        Me.LF6de.AutoSize = True
        Me.LF6de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF6de.Location = New System.Drawing.Point(1844, 460)
        Me.LF6de.Name = "LF6de"
        Me.LF6de.Size = New System.Drawing.Size(13, 14)
        Me.LF6de.TabIndex = 294
        Me.LF6de.Text = "0"
        '
        'LF5de
        '
        Me.LF5de.AutoSize = True
        Me.LF5de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF5de.Location = New System.Drawing.Point(1426, 399)
        Me.LF5de.Name = "LF5de"
        Me.LF5de.Size = New System.Drawing.Size(13, 14)
        Me.LF5de.TabIndex = 293
        Me.LF5de.Text = "0"
        Me.LF5de.Visible = False
        '
        'LF4de
        '
        Me.LF4de.AutoSize = True
        Me.LF4de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4de.Location = New System.Drawing.Point(962, 357)
        Me.LF4de.Name = "LF4de"
        Me.LF4de.Size = New System.Drawing.Size(13, 14)
        Me.LF4de.TabIndex = 292
        Me.LF4de.Text = "0"
        Me.LF4de.Visible = False
        '
        'LF3de
        '
        Me.LF3de.AutoSize = True
        Me.LF3de.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3de.Location = New System.Drawing.Point(962, 307)
        Me.LF3de.Name = "LF3de"
        Me.LF3de.Size = New System.Drawing.Size(13, 14)
        Me.LF3de.TabIndex = 291
        Me.LF3de.Text = "0"
        Me.LF3de.Visible = False
        '
        'LF7d
        '
        Me.LF7d.AutoSize = True
        Me.LF7d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF7d.Location = New System.Drawing.Point(1431, 197)
        Me.LF7d.Name = "LF7d"
        Me.LF7d.Size = New System.Drawing.Size(13, 14)
        Me.LF7d.TabIndex = 290
        Me.LF7d.Text = "0"
        '
        'LF6d
        '
        Me.LF6d.AutoSize = True
        Me.LF6d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF6d.Location = New System.Drawing.Point(1817, 460)
        Me.LF6d.Name = "LF6d"
        Me.LF6d.Size = New System.Drawing.Size(13, 14)
        Me.LF6d.TabIndex = 289
        Me.LF6d.Text = "0"
        '
        'LF5d
        '
        Me.LF5d.AutoSize = True
        Me.LF5d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF5d.Location = New System.Drawing.Point(605, 410)
        Me.LF5d.Name = "LF5d"
        Me.LF5d.Size = New System.Drawing.Size(13, 14)
        Me.LF5d.TabIndex = 288
        Me.LF5d.Text = "0"
        '
        'LF4d
        '
        Me.LF4d.AutoSize = True
        Me.LF4d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4d.Location = New System.Drawing.Point(605, 360)
        Me.LF4d.Name = "LF4d"
        Me.LF4d.Size = New System.Drawing.Size(13, 14)
        Me.LF4d.TabIndex = 287
        Me.LF4d.Text = "0"
        '
        'LF3d
        '
        Me.LF3d.AutoSize = True
        Me.LF3d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3d.Location = New System.Drawing.Point(605, 307)
        Me.LF3d.Name = "LF3d"
        Me.LF3d.Size = New System.Drawing.Size(13, 14)
        Me.LF3d.TabIndex = 286
        Me.LF3d.Text = "0"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(1827, 36)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(30, 30)
        Me.Button20.TabIndex = 285
        Me.Button20.Text = "?"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(1866, 6)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(30, 30)
        Me.Button19.TabIndex = 284
        Me.Button19.Text = "?"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(1827, 5)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(30, 30)
        Me.Button18.TabIndex = 283
        Me.Button18.Text = "?"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(439, 66)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(30, 30)
        Me.Button15.TabIndex = 282
        Me.Button15.Text = "?"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(1533, 138)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(30, 30)
        Me.Button14.TabIndex = 281
        Me.Button14.Text = "?"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(1510, 370)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(30, 30)
        Me.Button13.TabIndex = 280
        Me.Button13.Text = "?"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(1510, 325)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(30, 30)
        Me.Button11.TabIndex = 279
        Me.Button11.Text = "?"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(1503, 138)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(30, 30)
        Me.Button10.TabIndex = 278
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'cagloss
        '
        Me.cagloss.BackColor = System.Drawing.Color.Azure
        Me.cagloss.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cagloss.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cagloss.FormattingEnabled = True
        Me.cagloss.Items.AddRange(New Object() {"ACTIVE", "NON-ACTIVE"})
        Me.cagloss.Location = New System.Drawing.Point(1559, 138)
        Me.cagloss.Name = "cagloss"
        Me.cagloss.Size = New System.Drawing.Size(110, 25)
        Me.cagloss.TabIndex = 168
        '
        'cff2
        '
        Me.cff2.BackColor = System.Drawing.Color.Azure
        Me.cff2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cff2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cff2.FormattingEnabled = True
        Me.cff2.Items.AddRange(New Object() {"0 - VARYING", "1 - NONE", "2 - NONE -> FEW", "3 - FEW", "4 - FEW  -> MANY", "5 - MANY"})
        Me.cff2.Location = New System.Drawing.Point(1516, 72)
        Me.cff2.Name = "cff2"
        Me.cff2.Size = New System.Drawing.Size(190, 27)
        Me.cff2.TabIndex = 167
        '
        'cf1
        '
        Me.cf1.BackColor = System.Drawing.Color.Azure
        Me.cf1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cf1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cf1.FormattingEnabled = True
        Me.cf1.Items.AddRange(New Object() {"0 - VARYING", "1 - FINE", "2 - FINE -> MEDIUM", "3 - MEDIUM", "4 - MEDIUM -> COURSE", "5 - COURSE"})
        Me.cf1.Location = New System.Drawing.Point(1516, 39)
        Me.cf1.Name = "cf1"
        Me.cf1.Size = New System.Drawing.Size(190, 27)
        Me.cf1.TabIndex = 166
        '
        'csurftype
        '
        Me.csurftype.BackColor = System.Drawing.Color.Azure
        Me.csurftype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.csurftype.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.csurftype.FormattingEnabled = True
        Me.csurftype.Items.AddRange(New Object() {"AS - Asphalt", "SE - Chip Seal", "SL - Slurry", "CO - Concrete", "PB - Paving Bricks", "OT - Other"})
        Me.csurftype.Location = New System.Drawing.Point(1594, 7)
        Me.csurftype.Name = "csurftype"
        Me.csurftype.Size = New System.Drawing.Size(57, 26)
        Me.csurftype.TabIndex = 165
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(1455, 44)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 18)
        Me.Label50.TabIndex = 156
        Me.Label50.Text = "Texture"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(1455, 75)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 18)
        Me.Label51.TabIndex = 155
        Me.Label51.Text = "Voids"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(1489, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 18)
        Me.Label48.TabIndex = 154
        Me.Label48.Text = "F2"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(1456, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 18)
        Me.Label49.TabIndex = 153
        Me.Label49.Text = "F1"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(625, 401)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 18)
        Me.Label36.TabIndex = 140
        Me.Label36.Text = "F53"
        Me.Label36.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(1830, 403)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 18)
        Me.Label33.TabIndex = 139
        Me.Label33.Text = "F6"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(268, 404)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 18)
        Me.Label34.TabIndex = 138
        Me.Label34.Text = "F5"
        Me.Label34.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(268, 353)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 18)
        Me.Label32.TabIndex = 137
        Me.Label32.Text = "F4"
        Me.Label32.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(268, 303)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 18)
        Me.Label31.TabIndex = 136
        Me.Label31.Text = "F3"
        Me.Label31.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(773, 254)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 16)
        Me.Label30.TabIndex = 135
        Me.Label30.Text = "EXTENT"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(430, 254)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 16)
        Me.Label29.TabIndex = 134
        Me.Label29.Text = "DEGREE"
        '
        'labF10
        '
        Me.labF10.AutoSize = True
        Me.labF10.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF10.Location = New System.Drawing.Point(171, 124)
        Me.labF10.Name = "labF10"
        Me.labF10.Size = New System.Drawing.Size(116, 19)
        Me.labF10.TabIndex = 133
        Me.labF10.Text = "Riding Quality"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(1686, 416)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(125, 18)
        Me.Label27.TabIndex = 132
        Me.Label27.Text = "Binder Condition"
        '
        'labF5
        '
        Me.labF5.AutoSize = True
        Me.labF5.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF5.Location = New System.Drawing.Point(44, 403)
        Me.labF5.Name = "labF5"
        Me.labF5.Size = New System.Drawing.Size(204, 19)
        Me.labF5.TabIndex = 131
        Me.labF5.Text = "Overall Surface Condition"
        '
        'labF4
        '
        Me.labF4.AutoSize = True
        Me.labF4.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF4.Location = New System.Drawing.Point(117, 353)
        Me.labF4.Name = "labF4"
        Me.labF4.Size = New System.Drawing.Size(131, 19)
        Me.labF4.TabIndex = 130
        Me.labF4.Text = "Edge Restraints"
        '
        'labF3
        '
        Me.labF3.AutoSize = True
        Me.labF3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF3.Location = New System.Drawing.Point(55, 303)
        Me.labF3.Name = "labF3"
        Me.labF3.Size = New System.Drawing.Size(193, 19)
        Me.labF3.TabIndex = 129
        Me.labF3.Text = "Cracked/Missing Blocks"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1422, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 18)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "SURFACE TYPE"
        '
        'PictureBox59
        '
        Me.PictureBox59.Location = New System.Drawing.Point(866, 282)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(58, 7)
        Me.PictureBox59.TabIndex = 128
        Me.PictureBox59.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.Location = New System.Drawing.Point(722, 282)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(48, 7)
        Me.PictureBox58.TabIndex = 127
        Me.PictureBox58.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.Location = New System.Drawing.Point(528, 282)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(41, 7)
        Me.PictureBox57.TabIndex = 126
        Me.PictureBox57.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Location = New System.Drawing.Point(376, 282)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(40, 7)
        Me.PictureBox56.TabIndex = 125
        Me.PictureBox56.TabStop = False
        '
        'butsbce4
        '
        Me.butsbce4.Image = CType(resources.GetObject("butsbce4.Image"), System.Drawing.Image)
        Me.butsbce4.Location = New System.Drawing.Point(1777, 485)
        Me.butsbce4.Name = "butsbce4"
        Me.butsbce4.Size = New System.Drawing.Size(30, 30)
        Me.butsbce4.TabIndex = 124
        Me.butsbce4.TabStop = False
        '
        'butsbce5
        '
        Me.butsbce5.Image = CType(resources.GetObject("butsbce5.Image"), System.Drawing.Image)
        Me.butsbce5.Location = New System.Drawing.Point(1827, 485)
        Me.butsbce5.Name = "butsbce5"
        Me.butsbce5.Size = New System.Drawing.Size(30, 30)
        Me.butsbce5.TabIndex = 123
        Me.butsbce5.TabStop = False
        '
        'butsbce2
        '
        Me.butsbce2.Image = CType(resources.GetObject("butsbce2.Image"), System.Drawing.Image)
        Me.butsbce2.Location = New System.Drawing.Point(1684, 485)
        Me.butsbce2.Name = "butsbce2"
        Me.butsbce2.Size = New System.Drawing.Size(30, 30)
        Me.butsbce2.TabIndex = 122
        Me.butsbce2.TabStop = False
        '
        'butsbce3
        '
        Me.butsbce3.Image = CType(resources.GetObject("butsbce3.Image"), System.Drawing.Image)
        Me.butsbce3.Location = New System.Drawing.Point(1730, 485)
        Me.butsbce3.Name = "butsbce3"
        Me.butsbce3.Size = New System.Drawing.Size(30, 30)
        Me.butsbce3.TabIndex = 121
        Me.butsbce3.TabStop = False
        '
        'butsbce1
        '
        Me.butsbce1.Image = CType(resources.GetObject("butsbce1.Image"), System.Drawing.Image)
        Me.butsbce1.Location = New System.Drawing.Point(1639, 485)
        Me.butsbce1.Name = "butsbce1"
        Me.butsbce1.Size = New System.Drawing.Size(30, 30)
        Me.butsbce1.TabIndex = 120
        Me.butsbce1.TabStop = False
        '
        'butsbcd4
        '
        Me.butsbcd4.Image = CType(resources.GetObject("butsbcd4.Image"), System.Drawing.Image)
        Me.butsbcd4.Location = New System.Drawing.Point(1847, 76)
        Me.butsbcd4.Name = "butsbcd4"
        Me.butsbcd4.Size = New System.Drawing.Size(79, 30)
        Me.butsbcd4.TabIndex = 119
        Me.butsbcd4.TabStop = False
        '
        'butsbcd5
        '
        Me.butsbcd5.Image = CType(resources.GetObject("butsbcd5.Image"), System.Drawing.Image)
        Me.butsbcd5.Location = New System.Drawing.Point(1939, 120)
        Me.butsbcd5.Name = "butsbcd5"
        Me.butsbcd5.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd5.TabIndex = 118
        Me.butsbcd5.TabStop = False
        '
        'butsbcd2
        '
        Me.butsbcd2.Image = CType(resources.GetObject("butsbcd2.Image"), System.Drawing.Image)
        Me.butsbcd2.Location = New System.Drawing.Point(1778, 75)
        Me.butsbcd2.Name = "butsbcd2"
        Me.butsbcd2.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd2.TabIndex = 117
        Me.butsbcd2.TabStop = False
        '
        'butsbcd3
        '
        Me.butsbcd3.Image = CType(resources.GetObject("butsbcd3.Image"), System.Drawing.Image)
        Me.butsbcd3.Location = New System.Drawing.Point(1814, 76)
        Me.butsbcd3.Name = "butsbcd3"
        Me.butsbcd3.Size = New System.Drawing.Size(34, 30)
        Me.butsbcd3.TabIndex = 116
        Me.butsbcd3.TabStop = False
        '
        'butsbcd1
        '
        Me.butsbcd1.Image = CType(resources.GetObject("butsbcd1.Image"), System.Drawing.Image)
        Me.butsbcd1.Location = New System.Drawing.Point(1747, 76)
        Me.butsbcd1.Name = "butsbcd1"
        Me.butsbcd1.Size = New System.Drawing.Size(28, 30)
        Me.butsbcd1.TabIndex = 115
        Me.butsbcd1.TabStop = False
        '
        'butsbcd0
        '
        Me.butsbcd0.Image = CType(resources.GetObject("butsbcd0.Image"), System.Drawing.Image)
        Me.butsbcd0.Location = New System.Drawing.Point(1711, 76)
        Me.butsbcd0.Name = "butsbcd0"
        Me.butsbcd0.Size = New System.Drawing.Size(30, 30)
        Me.butsbcd0.TabIndex = 114
        Me.butsbcd0.TabStop = False
        '
        'butsbfe4
        '
        Me.butsbfe4.Image = CType(resources.GetObject("butsbfe4.Image"), System.Drawing.Image)
        Me.butsbfe4.Location = New System.Drawing.Point(1859, 112)
        Me.butsbfe4.Name = "butsbfe4"
        Me.butsbfe4.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe4.TabIndex = 113
        Me.butsbfe4.TabStop = False
        '
        'butsbfe5
        '
        Me.butsbfe5.Image = CType(resources.GetObject("butsbfe5.Image"), System.Drawing.Image)
        Me.butsbfe5.Location = New System.Drawing.Point(1909, 112)
        Me.butsbfe5.Name = "butsbfe5"
        Me.butsbfe5.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe5.TabIndex = 112
        Me.butsbfe5.TabStop = False
        '
        'butsbfe3
        '
        Me.butsbfe3.Image = CType(resources.GetObject("butsbfe3.Image"), System.Drawing.Image)
        Me.butsbfe3.Location = New System.Drawing.Point(1812, 112)
        Me.butsbfe3.Name = "butsbfe3"
        Me.butsbfe3.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe3.TabIndex = 110
        Me.butsbfe3.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label114)
        Me.TabPage2.Controls.Add(Me.tThickness)
        Me.TabPage2.Controls.Add(Me.cmbChamfers)
        Me.TabPage2.Controls.Add(Me.labChamfers)
        Me.TabPage2.Controls.Add(Me.Label115)
        Me.TabPage2.Controls.Add(Me.cmbLayPattern)
        Me.TabPage2.Controls.Add(Me.labLayPattern)
        Me.TabPage2.Controls.Add(Me.cmbShape)
        Me.TabPage2.Controls.Add(Me.Label112)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.Label111)
        Me.TabPage2.Controls.Add(Me.LF4de)
        Me.TabPage2.Controls.Add(Me.LF3de)
        Me.TabPage2.Controls.Add(Me.LF5d)
        Me.TabPage2.Controls.Add(Me.LF4d)
        Me.TabPage2.Controls.Add(Me.LF3d)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.labF5)
        Me.TabPage2.Controls.Add(Me.labF4)
        Me.TabPage2.Controls.Add(Me.labF3)
        Me.TabPage2.Controls.Add(Me.PictureBox59)
        Me.TabPage2.Controls.Add(Me.PictureBox58)
        Me.TabPage2.Controls.Add(Me.PictureBox57)
        Me.TabPage2.Controls.Add(Me.PictureBox56)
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
        Me.TabPage2.Text = "SURFACING ASMNT"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Silver
        Me.Label114.Location = New System.Drawing.Point(8, 165)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(1200, 1)
        Me.Label114.TabIndex = 455
        '
        'tThickness
        '
        Me.tThickness.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tThickness.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tThickness.Location = New System.Drawing.Point(644, 93)
        Me.tThickness.Name = "tThickness"
        Me.tThickness.Size = New System.Drawing.Size(67, 23)
        Me.tThickness.TabIndex = 454
        '
        'cmbChamfers
        '
        Me.cmbChamfers.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cmbChamfers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChamfers.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbChamfers.FormattingEnabled = True
        Me.cmbChamfers.Items.AddRange(New Object() {"45", "R", "90"})
        Me.cmbChamfers.Location = New System.Drawing.Point(874, 92)
        Me.cmbChamfers.Name = "cmbChamfers"
        Me.cmbChamfers.Size = New System.Drawing.Size(86, 24)
        Me.cmbChamfers.TabIndex = 453
        '
        'labChamfers
        '
        Me.labChamfers.AutoSize = True
        Me.labChamfers.BackColor = System.Drawing.Color.Transparent
        Me.labChamfers.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labChamfers.Location = New System.Drawing.Point(780, 95)
        Me.labChamfers.Name = "labChamfers"
        Me.labChamfers.Size = New System.Drawing.Size(83, 19)
        Me.labChamfers.TabIndex = 452
        Me.labChamfers.Text = "Chamfers"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(509, 95)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(130, 19)
        Me.Label115.TabIndex = 450
        Me.Label115.Text = "Thickness (mm)"
        '
        'cmbLayPattern
        '
        Me.cmbLayPattern.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cmbLayPattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLayPattern.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbLayPattern.FormattingEnabled = True
        Me.cmbLayPattern.Items.AddRange(New Object() {"HB", "SB", "BW", "OT"})
        Me.cmbLayPattern.Location = New System.Drawing.Point(355, 92)
        Me.cmbLayPattern.Name = "cmbLayPattern"
        Me.cmbLayPattern.Size = New System.Drawing.Size(86, 24)
        Me.cmbLayPattern.TabIndex = 449
        '
        'labLayPattern
        '
        Me.labLayPattern.AutoSize = True
        Me.labLayPattern.BackColor = System.Drawing.Color.Transparent
        Me.labLayPattern.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labLayPattern.Location = New System.Drawing.Point(253, 95)
        Me.labLayPattern.Name = "labLayPattern"
        Me.labLayPattern.Size = New System.Drawing.Size(96, 19)
        Me.labLayPattern.TabIndex = 448
        Me.labLayPattern.Text = "Lay Pattern"
        '
        'cmbShape
        '
        Me.cmbShape.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.cmbShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShape.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbShape.FormattingEnabled = True
        Me.cmbShape.Items.AddRange(New Object() {"S-A", "S-B", "S-C"})
        Me.cmbShape.Location = New System.Drawing.Point(94, 92)
        Me.cmbShape.Name = "cmbShape"
        Me.cmbShape.Size = New System.Drawing.Size(86, 24)
        Me.cmbShape.TabIndex = 447
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(19, 205)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(299, 29)
        Me.Label112.TabIndex = 446
        Me.Label112.Text = "SURFACE ASSESSMENT"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(19, 27)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(130, 29)
        Me.Label110.TabIndex = 444
        Me.Label110.Text = "GENERAL"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(20, 95)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 19)
        Me.Label111.TabIndex = 443
        Me.Label111.Text = "Shape"
        '
        'butsald4
        '
        Me.butsald4.Image = CType(resources.GetObject("butsald4.Image"), System.Drawing.Image)
        Me.butsald4.Location = New System.Drawing.Point(506, 400)
        Me.butsald4.Name = "butsald4"
        Me.butsald4.Size = New System.Drawing.Size(30, 30)
        Me.butsald4.TabIndex = 97
        Me.butsald4.TabStop = False
        '
        'butsald5
        '
        Me.butsald5.Image = CType(resources.GetObject("butsald5.Image"), System.Drawing.Image)
        Me.butsald5.Location = New System.Drawing.Point(555, 400)
        Me.butsald5.Name = "butsald5"
        Me.butsald5.Size = New System.Drawing.Size(30, 30)
        Me.butsald5.TabIndex = 96
        Me.butsald5.TabStop = False
        '
        'butsald2
        '
        Me.butsald2.Image = CType(resources.GetObject("butsald2.Image"), System.Drawing.Image)
        Me.butsald2.Location = New System.Drawing.Point(419, 400)
        Me.butsald2.Name = "butsald2"
        Me.butsald2.Size = New System.Drawing.Size(30, 30)
        Me.butsald2.TabIndex = 95
        Me.butsald2.TabStop = False
        '
        'butsald3
        '
        Me.butsald3.Image = CType(resources.GetObject("butsald3.Image"), System.Drawing.Image)
        Me.butsald3.Location = New System.Drawing.Point(464, 400)
        Me.butsald3.Name = "butsald3"
        Me.butsald3.Size = New System.Drawing.Size(30, 30)
        Me.butsald3.TabIndex = 94
        Me.butsald3.TabStop = False
        '
        'butsald1
        '
        Me.butsald1.Image = CType(resources.GetObject("butsald1.Image"), System.Drawing.Image)
        Me.butsald1.Location = New System.Drawing.Point(374, 400)
        Me.butsald1.Name = "butsald1"
        Me.butsald1.Size = New System.Drawing.Size(30, 30)
        Me.butsald1.TabIndex = 93
        Me.butsald1.TabStop = False
        '
        'butsald0
        '
        Me.butsald0.Image = CType(resources.GetObject("butsald0.Image"), System.Drawing.Image)
        Me.butsald0.Location = New System.Drawing.Point(305, 400)
        Me.butsald0.Name = "butsald0"
        Me.butsald0.Size = New System.Drawing.Size(30, 30)
        Me.butsald0.TabIndex = 92
        Me.butsald0.TabStop = False
        '
        'butsce4
        '
        Me.butsce4.Image = CType(resources.GetObject("butsce4.Image"), System.Drawing.Image)
        Me.butsce4.Location = New System.Drawing.Point(852, 350)
        Me.butsce4.Name = "butsce4"
        Me.butsce4.Size = New System.Drawing.Size(30, 30)
        Me.butsce4.TabIndex = 91
        Me.butsce4.TabStop = False
        '
        'butsce5
        '
        Me.butsce5.Image = CType(resources.GetObject("butsce5.Image"), System.Drawing.Image)
        Me.butsce5.Location = New System.Drawing.Point(902, 350)
        Me.butsce5.Name = "butsce5"
        Me.butsce5.Size = New System.Drawing.Size(30, 30)
        Me.butsce5.TabIndex = 90
        Me.butsce5.TabStop = False
        '
        'butsce2
        '
        Me.butsce2.Image = CType(resources.GetObject("butsce2.Image"), System.Drawing.Image)
        Me.butsce2.Location = New System.Drawing.Point(759, 350)
        Me.butsce2.Name = "butsce2"
        Me.butsce2.Size = New System.Drawing.Size(30, 30)
        Me.butsce2.TabIndex = 89
        Me.butsce2.TabStop = False
        '
        'butsce3
        '
        Me.butsce3.Image = CType(resources.GetObject("butsce3.Image"), System.Drawing.Image)
        Me.butsce3.Location = New System.Drawing.Point(805, 350)
        Me.butsce3.Name = "butsce3"
        Me.butsce3.Size = New System.Drawing.Size(30, 30)
        Me.butsce3.TabIndex = 88
        Me.butsce3.TabStop = False
        '
        'butsce1
        '
        Me.butsce1.Image = CType(resources.GetObject("butsce1.Image"), System.Drawing.Image)
        Me.butsce1.Location = New System.Drawing.Point(714, 350)
        Me.butsce1.Name = "butsce1"
        Me.butsce1.Size = New System.Drawing.Size(30, 30)
        Me.butsce1.TabIndex = 87
        Me.butsce1.TabStop = False
        '
        'butscd4
        '
        Me.butscd4.Image = CType(resources.GetObject("butscd4.Image"), System.Drawing.Image)
        Me.butscd4.Location = New System.Drawing.Point(506, 350)
        Me.butscd4.Name = "butscd4"
        Me.butscd4.Size = New System.Drawing.Size(30, 30)
        Me.butscd4.TabIndex = 86
        Me.butscd4.TabStop = False
        '
        'butscd5
        '
        Me.butscd5.Image = CType(resources.GetObject("butscd5.Image"), System.Drawing.Image)
        Me.butscd5.Location = New System.Drawing.Point(555, 350)
        Me.butscd5.Name = "butscd5"
        Me.butscd5.Size = New System.Drawing.Size(30, 30)
        Me.butscd5.TabIndex = 85
        Me.butscd5.TabStop = False
        '
        'butscd2
        '
        Me.butscd2.Image = CType(resources.GetObject("butscd2.Image"), System.Drawing.Image)
        Me.butscd2.Location = New System.Drawing.Point(419, 350)
        Me.butscd2.Name = "butscd2"
        Me.butscd2.Size = New System.Drawing.Size(30, 30)
        Me.butscd2.TabIndex = 84
        Me.butscd2.TabStop = False
        '
        'butscd3
        '
        Me.butscd3.Image = CType(resources.GetObject("butscd3.Image"), System.Drawing.Image)
        Me.butscd3.Location = New System.Drawing.Point(464, 350)
        Me.butscd3.Name = "butscd3"
        Me.butscd3.Size = New System.Drawing.Size(30, 30)
        Me.butscd3.TabIndex = 83
        Me.butscd3.TabStop = False
        '
        'butscd1
        '
        Me.butscd1.Image = CType(resources.GetObject("butscd1.Image"), System.Drawing.Image)
        Me.butscd1.Location = New System.Drawing.Point(374, 350)
        Me.butscd1.Name = "butscd1"
        Me.butscd1.Size = New System.Drawing.Size(30, 30)
        Me.butscd1.TabIndex = 82
        Me.butscd1.TabStop = False
        '
        'butscd0
        '
        Me.butscd0.Image = CType(resources.GetObject("butscd0.Image"), System.Drawing.Image)
        Me.butscd0.Location = New System.Drawing.Point(305, 350)
        Me.butscd0.Name = "butscd0"
        Me.butscd0.Size = New System.Drawing.Size(30, 30)
        Me.butscd0.TabIndex = 81
        Me.butscd0.TabStop = False
        '
        'butsfe4
        '
        Me.butsfe4.Image = CType(resources.GetObject("butsfe4.Image"), System.Drawing.Image)
        Me.butsfe4.Location = New System.Drawing.Point(852, 299)
        Me.butsfe4.Name = "butsfe4"
        Me.butsfe4.Size = New System.Drawing.Size(30, 30)
        Me.butsfe4.TabIndex = 80
        Me.butsfe4.TabStop = False
        '
        'butsfe5
        '
        Me.butsfe5.Image = CType(resources.GetObject("butsfe5.Image"), System.Drawing.Image)
        Me.butsfe5.Location = New System.Drawing.Point(902, 299)
        Me.butsfe5.Name = "butsfe5"
        Me.butsfe5.Size = New System.Drawing.Size(30, 30)
        Me.butsfe5.TabIndex = 79
        Me.butsfe5.TabStop = False
        '
        'butsfe2
        '
        Me.butsfe2.Image = CType(resources.GetObject("butsfe2.Image"), System.Drawing.Image)
        Me.butsfe2.Location = New System.Drawing.Point(759, 299)
        Me.butsfe2.Name = "butsfe2"
        Me.butsfe2.Size = New System.Drawing.Size(30, 30)
        Me.butsfe2.TabIndex = 78
        Me.butsfe2.TabStop = False
        '
        'butsfe3
        '
        Me.butsfe3.Image = CType(resources.GetObject("butsfe3.Image"), System.Drawing.Image)
        Me.butsfe3.Location = New System.Drawing.Point(805, 299)
        Me.butsfe3.Name = "butsfe3"
        Me.butsfe3.Size = New System.Drawing.Size(30, 30)
        Me.butsfe3.TabIndex = 77
        Me.butsfe3.TabStop = False
    End Sub
End Class
