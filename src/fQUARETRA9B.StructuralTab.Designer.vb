Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9B))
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
        'bcle4
        '
        Me.bcle4.Image = CType(resources.GetObject("bcle4.Image"), System.Drawing.Image)
        Me.bcle4.Location = New System.Drawing.Point(823, 116)
        Me.bcle4.Name = "bcle4"
        Me.bcle4.Size = New System.Drawing.Size(28, 28)
        Me.bcle4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle4.TabIndex = 338
        Me.bcle4.TabStop = False
        '
        'bcle5
        '
        Me.bcle5.Image = CType(resources.GetObject("bcle5.Image"), System.Drawing.Image)
        Me.bcle5.Location = New System.Drawing.Point(873, 116)
        Me.bcle5.Name = "bcle5"
        Me.bcle5.Size = New System.Drawing.Size(28, 28)
        Me.bcle5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle5.TabIndex = 337
        Me.bcle5.TabStop = False
        '
        'bcle2
        '
        Me.bcle2.Image = CType(resources.GetObject("bcle2.Image"), System.Drawing.Image)
        Me.bcle2.Location = New System.Drawing.Point(730, 116)
        Me.bcle2.Name = "bcle2"
        Me.bcle2.Size = New System.Drawing.Size(28, 28)
        Me.bcle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle2.TabIndex = 336
        Me.bcle2.TabStop = False
        '
        'bcle3
        '
        Me.bcle3.Image = CType(resources.GetObject("bcle3.Image"), System.Drawing.Image)
        Me.bcle3.Location = New System.Drawing.Point(776, 116)
        Me.bcle3.Name = "bcle3"
        Me.bcle3.Size = New System.Drawing.Size(28, 28)
        Me.bcle3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle3.TabIndex = 335
        Me.bcle3.TabStop = False
        '
        'bcle1
        '
        Me.bcle1.Image = CType(resources.GetObject("bcle1.Image"), System.Drawing.Image)
        Me.bcle1.Location = New System.Drawing.Point(685, 116)
        Me.bcle1.Name = "bcle1"
        Me.bcle1.Size = New System.Drawing.Size(28, 28)
        Me.bcle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcle1.TabIndex = 334
        Me.bcle1.TabStop = False
        '
        'bcbse4
        '
        Me.bcbse4.Image = CType(resources.GetObject("bcbse4.Image"), System.Drawing.Image)
        Me.bcbse4.Location = New System.Drawing.Point(823, 76)
        Me.bcbse4.Name = "bcbse4"
        Me.bcbse4.Size = New System.Drawing.Size(28, 28)
        Me.bcbse4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse4.TabIndex = 333
        Me.bcbse4.TabStop = False
        '
        'bcbse5
        '
        Me.bcbse5.Image = CType(resources.GetObject("bcbse5.Image"), System.Drawing.Image)
        Me.bcbse5.Location = New System.Drawing.Point(873, 76)
        Me.bcbse5.Name = "bcbse5"
        Me.bcbse5.Size = New System.Drawing.Size(28, 28)
        Me.bcbse5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse5.TabIndex = 332
        Me.bcbse5.TabStop = False
        '
        'bcbse2
        '
        Me.bcbse2.Image = CType(resources.GetObject("bcbse2.Image"), System.Drawing.Image)
        Me.bcbse2.Location = New System.Drawing.Point(730, 76)
        Me.bcbse2.Name = "bcbse2"
        Me.bcbse2.Size = New System.Drawing.Size(28, 28)
        Me.bcbse2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse2.TabIndex = 331
        Me.bcbse2.TabStop = False
        '
        'bcbse3
        '
        Me.bcbse3.Image = CType(resources.GetObject("bcbse3.Image"), System.Drawing.Image)
        Me.bcbse3.Location = New System.Drawing.Point(776, 76)
        Me.bcbse3.Name = "bcbse3"
        Me.bcbse3.Size = New System.Drawing.Size(28, 28)
        Me.bcbse3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse3.TabIndex = 330
        Me.bcbse3.TabStop = False
        '
        'bcbse1
        '
        Me.bcbse1.Image = CType(resources.GetObject("bcbse1.Image"), System.Drawing.Image)
        Me.bcbse1.Location = New System.Drawing.Point(685, 76)
        Me.bcbse1.Name = "bcbse1"
        Me.bcbse1.Size = New System.Drawing.Size(28, 28)
        Me.bcbse1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbse1.TabIndex = 329
        Me.bcbse1.TabStop = False
        '
        'bf16d0
        '
        Me.bf16d0.Image = CType(resources.GetObject("bf16d0.Image"), System.Drawing.Image)
        Me.bf16d0.Location = New System.Drawing.Point(275, 396)
        Me.bf16d0.Name = "bf16d0"
        Me.bf16d0.Size = New System.Drawing.Size(28, 28)
        Me.bf16d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d0.TabIndex = 316
        Me.bf16d0.TabStop = False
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
        'bf16d4
        '
        Me.bf16d4.Image = CType(resources.GetObject("bf16d4.Image"), System.Drawing.Image)
        Me.bf16d4.Location = New System.Drawing.Point(477, 396)
        Me.bf16d4.Name = "bf16d4"
        Me.bf16d4.Size = New System.Drawing.Size(28, 28)
        Me.bf16d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d4.TabIndex = 285
        Me.bf16d4.TabStop = False
        '
        'bf16d5
        '
        Me.bf16d5.Image = CType(resources.GetObject("bf16d5.Image"), System.Drawing.Image)
        Me.bf16d5.Location = New System.Drawing.Point(526, 396)
        Me.bf16d5.Name = "bf16d5"
        Me.bf16d5.Size = New System.Drawing.Size(28, 28)
        Me.bf16d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d5.TabIndex = 284
        Me.bf16d5.TabStop = False
        '
        'bf16d2
        '
        Me.bf16d2.Image = CType(resources.GetObject("bf16d2.Image"), System.Drawing.Image)
        Me.bf16d2.Location = New System.Drawing.Point(389, 396)
        Me.bf16d2.Name = "bf16d2"
        Me.bf16d2.Size = New System.Drawing.Size(28, 28)
        Me.bf16d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d2.TabIndex = 283
        Me.bf16d2.TabStop = False
        '
        'bf16d3
        '
        Me.bf16d3.Image = CType(resources.GetObject("bf16d3.Image"), System.Drawing.Image)
        Me.bf16d3.Location = New System.Drawing.Point(435, 396)
        Me.bf16d3.Name = "bf16d3"
        Me.bf16d3.Size = New System.Drawing.Size(28, 28)
        Me.bf16d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d3.TabIndex = 282
        Me.bf16d3.TabStop = False
        '
        'bf16d1
        '
        Me.bf16d1.Image = CType(resources.GetObject("bf16d1.Image"), System.Drawing.Image)
        Me.bf16d1.Location = New System.Drawing.Point(344, 396)
        Me.bf16d1.Name = "bf16d1"
        Me.bf16d1.Size = New System.Drawing.Size(28, 28)
        Me.bf16d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf16d1.TabIndex = 281
        Me.bf16d1.TabStop = False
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
        'bcld0
        '
        Me.bcld0.Image = CType(resources.GetObject("bcld0.Image"), System.Drawing.Image)
        Me.bcld0.Location = New System.Drawing.Point(275, 116)
        Me.bcld0.Name = "bcld0"
        Me.bcld0.Size = New System.Drawing.Size(28, 28)
        Me.bcld0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld0.TabIndex = 197
        Me.bcld0.TabStop = False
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
        'bcbsd0
        '
        Me.bcbsd0.Image = CType(resources.GetObject("bcbsd0.Image"), System.Drawing.Image)
        Me.bcbsd0.Location = New System.Drawing.Point(275, 76)
        Me.bcbsd0.Name = "bcbsd0"
        Me.bcbsd0.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd0.TabIndex = 175
        Me.bcbsd0.TabStop = False
        '
        'bcld4
        '
        Me.bcld4.Image = CType(resources.GetObject("bcld4.Image"), System.Drawing.Image)
        Me.bcld4.Location = New System.Drawing.Point(477, 116)
        Me.bcld4.Name = "bcld4"
        Me.bcld4.Size = New System.Drawing.Size(28, 28)
        Me.bcld4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld4.TabIndex = 169
        Me.bcld4.TabStop = False
        '
        'bcld5
        '
        Me.bcld5.Image = CType(resources.GetObject("bcld5.Image"), System.Drawing.Image)
        Me.bcld5.Location = New System.Drawing.Point(526, 116)
        Me.bcld5.Name = "bcld5"
        Me.bcld5.Size = New System.Drawing.Size(28, 28)
        Me.bcld5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld5.TabIndex = 168
        Me.bcld5.TabStop = False
        '
        'bcld2
        '
        Me.bcld2.Image = CType(resources.GetObject("bcld2.Image"), System.Drawing.Image)
        Me.bcld2.Location = New System.Drawing.Point(389, 116)
        Me.bcld2.Name = "bcld2"
        Me.bcld2.Size = New System.Drawing.Size(28, 28)
        Me.bcld2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld2.TabIndex = 167
        Me.bcld2.TabStop = False
        '
        'bcld3
        '
        Me.bcld3.Image = CType(resources.GetObject("bcld3.Image"), System.Drawing.Image)
        Me.bcld3.Location = New System.Drawing.Point(435, 116)
        Me.bcld3.Name = "bcld3"
        Me.bcld3.Size = New System.Drawing.Size(28, 28)
        Me.bcld3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld3.TabIndex = 166
        Me.bcld3.TabStop = False
        '
        'bcld1
        '
        Me.bcld1.Image = CType(resources.GetObject("bcld1.Image"), System.Drawing.Image)
        Me.bcld1.Location = New System.Drawing.Point(344, 116)
        Me.bcld1.Name = "bcld1"
        Me.bcld1.Size = New System.Drawing.Size(28, 28)
        Me.bcld1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcld1.TabIndex = 165
        Me.bcld1.TabStop = False
        '
        'bcbsd4
        '
        Me.bcbsd4.Image = CType(resources.GetObject("bcbsd4.Image"), System.Drawing.Image)
        Me.bcbsd4.Location = New System.Drawing.Point(477, 76)
        Me.bcbsd4.Name = "bcbsd4"
        Me.bcbsd4.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd4.TabIndex = 158
        Me.bcbsd4.TabStop = False
        '
        'bcbsd5
        '
        Me.bcbsd5.Image = CType(resources.GetObject("bcbsd5.Image"), System.Drawing.Image)
        Me.bcbsd5.Location = New System.Drawing.Point(526, 76)
        Me.bcbsd5.Name = "bcbsd5"
        Me.bcbsd5.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd5.TabIndex = 157
        Me.bcbsd5.TabStop = False
        '
        'bcbsd2
        '
        Me.bcbsd2.Image = CType(resources.GetObject("bcbsd2.Image"), System.Drawing.Image)
        Me.bcbsd2.Location = New System.Drawing.Point(389, 76)
        Me.bcbsd2.Name = "bcbsd2"
        Me.bcbsd2.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd2.TabIndex = 156
        Me.bcbsd2.TabStop = False
        '
        'bcbsd3
        '
        Me.bcbsd3.Image = CType(resources.GetObject("bcbsd3.Image"), System.Drawing.Image)
        Me.bcbsd3.Location = New System.Drawing.Point(435, 76)
        Me.bcbsd3.Name = "bcbsd3"
        Me.bcbsd3.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd3.TabIndex = 155
        Me.bcbsd3.TabStop = False
        '
        'bcbsd1
        '
        Me.bcbsd1.Image = CType(resources.GetObject("bcbsd1.Image"), System.Drawing.Image)
        Me.bcbsd1.Location = New System.Drawing.Point(344, 76)
        Me.bcbsd1.Name = "bcbsd1"
        Me.bcbsd1.Size = New System.Drawing.Size(28, 28)
        Me.bcbsd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcbsd1.TabIndex = 154
        Me.bcbsd1.TabStop = False
        '
        'ListLinks
        '
        Me.ListLinks.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListLinks.FormattingEnabled = True
        Me.ListLinks.ItemHeight = 15
        Me.ListLinks.Location = New System.Drawing.Point(1207, 34)
        Me.ListLinks.Name = "ListLinks"
        Me.ListLinks.Size = New System.Drawing.Size(112, 139)
        Me.ListLinks.TabIndex = 511
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1273, 34)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(115, 139)
        Me.ListBox3.TabIndex = 512
        '
        'ButPhoto
        '
        Me.ButPhoto.AutoEllipsis = True
        Me.ButPhoto.BackColor = System.Drawing.Color.Silver
        Me.ButPhoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPhoto.Location = New System.Drawing.Point(107, 544)
        Me.ButPhoto.Name = "ButPhoto"
        Me.ButPhoto.Size = New System.Drawing.Size(124, 69)
        Me.ButPhoto.TabIndex = 513
        Me.ButPhoto.Text = "PHOTO"
        Me.ButPhoto.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(976, 594)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(25, 41)
        Me.WebBrowser1.TabIndex = 514
        Me.WebBrowser1.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(1207, 388)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(182, 109)
        Me.ListBox4.TabIndex = 515
        Me.ListBox4.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(1207, 506)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(182, 109)
        Me.ListBox1.TabIndex = 516
        Me.ListBox1.Visible = False
        '
        'bdefd1
        '
        Me.bdefd1.Location = New System.Drawing.Point(312, 705)
        Me.bdefd1.Name = "bdefd1"
        Me.bdefd1.Size = New System.Drawing.Size(28, 28)
        Me.bdefd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd1.TabIndex = 487
        Me.bdefd1.TabStop = False
        Me.bdefd1.Visible = False
        '
        'bdefd3
        '
        Me.bdefd3.Location = New System.Drawing.Point(376, 705)
        Me.bdefd3.Name = "bdefd3"
        Me.bdefd3.Size = New System.Drawing.Size(28, 28)
        Me.bdefd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd3.TabIndex = 488
        Me.bdefd3.TabStop = False
        Me.bdefd3.Visible = False
        '
        'bdefd2
        '
        Me.bdefd2.Location = New System.Drawing.Point(344, 705)
        Me.bdefd2.Name = "bdefd2"
        Me.bdefd2.Size = New System.Drawing.Size(28, 28)
        Me.bdefd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd2.TabIndex = 489
        Me.bdefd2.TabStop = False
        Me.bdefd2.Visible = False
        '
        'bdefd5
        '
        Me.bdefd5.Location = New System.Drawing.Point(440, 705)
        Me.bdefd5.Name = "bdefd5"
        Me.bdefd5.Size = New System.Drawing.Size(28, 28)
        Me.bdefd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd5.TabIndex = 490
        Me.bdefd5.TabStop = False
        Me.bdefd5.Visible = False
        '
        'bdefd4
        '
        Me.bdefd4.Location = New System.Drawing.Point(408, 705)
        Me.bdefd4.Name = "bdefd4"
        Me.bdefd4.Size = New System.Drawing.Size(28, 28)
        Me.bdefd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd4.TabIndex = 491
        Me.bdefd4.TabStop = False
        Me.bdefd4.Visible = False
        '
        'bdefe1
        '
        Me.bdefe1.Location = New System.Drawing.Point(645, 705)
        Me.bdefe1.Name = "bdefe1"
        Me.bdefe1.Size = New System.Drawing.Size(28, 28)
        Me.bdefe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe1.TabIndex = 498
        Me.bdefe1.TabStop = False
        Me.bdefe1.Visible = False
        '
        'bdefe3
        '
        Me.bdefe3.Location = New System.Drawing.Point(709, 705)
        Me.bdefe3.Name = "bdefe3"
        Me.bdefe3.Size = New System.Drawing.Size(28, 28)
        Me.bdefe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe3.TabIndex = 499
        Me.bdefe3.TabStop = False
        Me.bdefe3.Visible = False
        '
        'bdefe2
        '
        Me.bdefe2.Location = New System.Drawing.Point(677, 705)
        Me.bdefe2.Name = "bdefe2"
        Me.bdefe2.Size = New System.Drawing.Size(28, 28)
        Me.bdefe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe2.TabIndex = 500
        Me.bdefe2.TabStop = False
        Me.bdefe2.Visible = False
        '
        'bdefe5
        '
        Me.bdefe5.Location = New System.Drawing.Point(773, 705)
        Me.bdefe5.Name = "bdefe5"
        Me.bdefe5.Size = New System.Drawing.Size(28, 28)
        Me.bdefe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe5.TabIndex = 501
        Me.bdefe5.TabStop = False
        Me.bdefe5.Visible = False
        '
        'bdefe4
        '
        Me.bdefe4.Location = New System.Drawing.Point(741, 705)
        Me.bdefe4.Name = "bdefe4"
        Me.bdefe4.Size = New System.Drawing.Size(28, 28)
        Me.bdefe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe4.TabIndex = 502
        Me.bdefe4.TabStop = False
        Me.bdefe4.Visible = False
        '
        'butsdd1
        '
        Me.butsdd1.Location = New System.Drawing.Point(310, 669)
        Me.butsdd1.Name = "butsdd1"
        Me.butsdd1.Size = New System.Drawing.Size(30, 30)
        Me.butsdd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd1.TabIndex = 471
        Me.butsdd1.TabStop = False
        Me.butsdd1.Visible = False
        '
        'butsdd3
        '
        Me.butsdd3.Location = New System.Drawing.Point(380, 668)
        Me.butsdd3.Name = "butsdd3"
        Me.butsdd3.Size = New System.Drawing.Size(30, 30)
        Me.butsdd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd3.TabIndex = 472
        Me.butsdd3.TabStop = False
        Me.butsdd3.Visible = False
        '
        'butsdd2
        '
        Me.butsdd2.Location = New System.Drawing.Point(343, 668)
        Me.butsdd2.Name = "butsdd2"
        Me.butsdd2.Size = New System.Drawing.Size(30, 30)
        Me.butsdd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd2.TabIndex = 473
        Me.butsdd2.TabStop = False
        Me.butsdd2.Visible = False
        '
        'butsdd5
        '
        Me.butsdd5.Location = New System.Drawing.Point(449, 669)
        Me.butsdd5.Name = "butsdd5"
        Me.butsdd5.Size = New System.Drawing.Size(30, 30)
        Me.butsdd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd5.TabIndex = 474
        Me.butsdd5.TabStop = False
        Me.butsdd5.Visible = False
        '
        'butsdd4
        '
        Me.butsdd4.Location = New System.Drawing.Point(413, 668)
        Me.butsdd4.Name = "butsdd4"
        Me.butsdd4.Size = New System.Drawing.Size(30, 30)
        Me.butsdd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd4.TabIndex = 475
        Me.butsdd4.TabStop = False
        Me.butsdd4.Visible = False
        '
        'butsde4
        '
        Me.butsde4.Location = New System.Drawing.Point(654, 669)
        Me.butsde4.Name = "butsde4"
        Me.butsde4.Size = New System.Drawing.Size(30, 30)
        Me.butsde4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde4.TabIndex = 480
        Me.butsde4.TabStop = False
        Me.butsde4.Visible = False
        '
        'butsde1
        '
        Me.butsde1.Location = New System.Drawing.Point(548, 669)
        Me.butsde1.Name = "butsde1"
        Me.butsde1.Size = New System.Drawing.Size(30, 30)
        Me.butsde1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde1.TabIndex = 476
        Me.butsde1.TabStop = False
        Me.butsde1.Visible = False
        '
        'bcrd2
        '
        Me.bcrd2.Location = New System.Drawing.Point(268, 745)
        Me.bcrd2.Name = "bcrd2"
        Me.bcrd2.Size = New System.Drawing.Size(28, 28)
        Me.bcrd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd2.TabIndex = 484
        Me.bcrd2.TabStop = False
        Me.bcrd2.Visible = False
        '
        'bcrd4
        '
        Me.bcrd4.Location = New System.Drawing.Point(332, 745)
        Me.bcrd4.Name = "bcrd4"
        Me.bcrd4.Size = New System.Drawing.Size(28, 28)
        Me.bcrd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd4.TabIndex = 486
        Me.bcrd4.TabStop = False
        Me.bcrd4.Visible = False
        '
        'bcre1
        '
        Me.bcre1.Location = New System.Drawing.Point(569, 745)
        Me.bcre1.Name = "bcre1"
        Me.bcre1.Size = New System.Drawing.Size(28, 28)
        Me.bcre1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre1.TabIndex = 493
        Me.bcre1.TabStop = False
        Me.bcre1.Visible = False
        '
        'bcre3
        '
        Me.bcre3.Location = New System.Drawing.Point(633, 745)
        Me.bcre3.Name = "bcre3"
        Me.bcre3.Size = New System.Drawing.Size(28, 28)
        Me.bcre3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre3.TabIndex = 494
        Me.bcre3.TabStop = False
        Me.bcre3.Visible = False
        '
        'bcre2
        '
        Me.bcre2.Location = New System.Drawing.Point(601, 745)
        Me.bcre2.Name = "bcre2"
        Me.bcre2.Size = New System.Drawing.Size(28, 28)
        Me.bcre2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre2.TabIndex = 495
        Me.bcre2.TabStop = False
        Me.bcre2.Visible = False
        '
        'bcre5
        '
        Me.bcre5.Location = New System.Drawing.Point(697, 745)
        Me.bcre5.Name = "bcre5"
        Me.bcre5.Size = New System.Drawing.Size(28, 28)
        Me.bcre5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre5.TabIndex = 496
        Me.bcre5.TabStop = False
        Me.bcre5.Visible = False
        '
        'bcre4
        '
        Me.bcre4.Location = New System.Drawing.Point(665, 745)
        Me.bcre4.Name = "bcre4"
        Me.bcre4.Size = New System.Drawing.Size(28, 28)
        Me.bcre4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre4.TabIndex = 497
        Me.bcre4.TabStop = False
        Me.bcre4.Visible = False
        '
        'butsde3
        '
        Me.butsde3.Location = New System.Drawing.Point(620, 670)
        Me.butsde3.Name = "butsde3"
        Me.butsde3.Size = New System.Drawing.Size(30, 30)
        Me.butsde3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde3.TabIndex = 477
        Me.butsde3.TabStop = False
        Me.butsde3.Visible = False
        '
        'butsde2
        '
        Me.butsde2.Location = New System.Drawing.Point(584, 669)
        Me.butsde2.Name = "butsde2"
        Me.butsde2.Size = New System.Drawing.Size(30, 30)
        Me.butsde2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde2.TabIndex = 478
        Me.butsde2.TabStop = False
        Me.butsde2.Visible = False
        '
        'bcrd5
        '
        Me.bcrd5.Location = New System.Drawing.Point(364, 745)
        Me.bcrd5.Name = "bcrd5"
        Me.bcrd5.Size = New System.Drawing.Size(28, 28)
        Me.bcrd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd5.TabIndex = 485
        Me.bcrd5.TabStop = False
        Me.bcrd5.Visible = False
        '
        'butsde5
        '
        Me.butsde5.Location = New System.Drawing.Point(690, 670)
        Me.butsde5.Name = "butsde5"
        Me.butsde5.Size = New System.Drawing.Size(30, 30)
        Me.butsde5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde5.TabIndex = 479
        Me.butsde5.TabStop = False
        Me.butsde5.Visible = False
        '
        'bcrd0
        '
        Me.bcrd0.Location = New System.Drawing.Point(205, 745)
        Me.bcrd0.Name = "bcrd0"
        Me.bcrd0.Size = New System.Drawing.Size(28, 28)
        Me.bcrd0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd0.TabIndex = 481
        Me.bcrd0.TabStop = False
        Me.bcrd0.Visible = False
        '
        'bcrd1
        '
        Me.bcrd1.Location = New System.Drawing.Point(236, 745)
        Me.bcrd1.Name = "bcrd1"
        Me.bcrd1.Size = New System.Drawing.Size(28, 28)
        Me.bcrd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd1.TabIndex = 482
        Me.bcrd1.TabStop = False
        Me.bcrd1.Visible = False
        '
        'bcrd3
        '
        Me.bcrd3.Location = New System.Drawing.Point(300, 745)
        Me.bcrd3.Name = "bcrd3"
        Me.bcrd3.Size = New System.Drawing.Size(28, 28)
        Me.bcrd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd3.TabIndex = 483
        Me.bcrd3.TabStop = False
        Me.bcrd3.Visible = False
        '
        'fQUARETRA9B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1116, 635)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ButPhoto)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListLinks)
        Me.Controls.Add(Me.pichelpbut)
        Me.Controls.Add(Me.butExit)
        Me.Controls.Add(Me.butAbout)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.toutfilename)
        Me.Controls.Add(Me.butSave)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.wVCI)
        Me.Controls.Add(Me.tStatus)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.ltotalafstand)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.buttonsurveystarted)
        Me.Controls.Add(Me.butreset)
        Me.Controls.Add(Me.bdefd1)
        Me.Controls.Add(Me.bdefd3)
        Me.Controls.Add(Me.bdefd2)
        Me.Controls.Add(Me.bdefd5)
        Me.Controls.Add(Me.bdefd4)
        Me.Controls.Add(Me.bdefe1)
        Me.Controls.Add(Me.bdefe3)
        Me.Controls.Add(Me.bdefe2)
        Me.Controls.Add(Me.bdefe5)
        Me.Controls.Add(Me.bdefe4)
        Me.Controls.Add(Me.butsdd1)
        Me.Controls.Add(Me.butsdd3)
        Me.Controls.Add(Me.butsdd2)
        Me.Controls.Add(Me.butsdd5)
        Me.Controls.Add(Me.butsdd4)
        Me.Controls.Add(Me.butsde4)
        Me.Controls.Add(Me.butsde1)
        Me.Controls.Add(Me.bcrd2)
        Me.Controls.Add(Me.bcrd4)
        Me.Controls.Add(Me.bcre1)
        Me.Controls.Add(Me.bcre3)
        Me.Controls.Add(Me.bcre2)
        Me.Controls.Add(Me.bcre5)
        Me.Controls.Add(Me.bcre4)
        Me.Controls.Add(Me.butsde3)
        Me.Controls.Add(Me.butsde2)
        Me.Controls.Add(Me.bcrd5)
        Me.Controls.Add(Me.butsde5)
        Me.Controls.Add(Me.bcrd0)
        Me.Controls.Add(Me.bcrd1)
        Me.Controls.Add(Me.bcrd3)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fQUARETRA9B"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VISUAL ASSESSMENT : FLEXIBLE PAVEMENTS"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Pavement.ResumeLayout(False)
        Me.Pavement.PerformLayout()
        Me.wVCI.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.battentionroutinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bpoorvpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionroutineb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bfairpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionroutinec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgoodfair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionresealA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bvgoodgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionlrehabA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bfair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionhrehabA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionresealB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionlrehabB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bverypoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bverygood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionhrehabB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionresealC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionlrehabC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.battentionhrehabC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.bf17d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf17e4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.f18vgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18vpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18poor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18good, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18fair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18vgoodgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18goodfair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18fairpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18poorvpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19vgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19vpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19poor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19good, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19fair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19vgoodgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19goodfair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19fairpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19poorvpoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f22none, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf20adequate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf21none, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf20warning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf20inadequate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf21safe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf21warning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf21unsafe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f22vgood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f22fair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f22vpoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.butsdse4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdse5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdse2, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
