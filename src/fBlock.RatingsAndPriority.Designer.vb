Partial Class fBlock
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        lloginv.SelectionMode = System.Windows.Forms.SelectionMode.None
        lloginv.Size = New System.Drawing.Size(1090, 292)
        lloginv.TabIndex = 114
        '
        'loginvitem
        '
        loginvitem.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        loginvitem.Location = New System.Drawing.Point(509, 26)
        loginvitem.Name = "loginvitem"
        loginvitem.Size = New System.Drawing.Size(230, 132)
        loginvitem.TabIndex = 113
        loginvitem.Text = "Log Inventory Item"
        loginvitem.UseVisualStyleBackColor = True
        '
        'cInventory
        '
        cInventory.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        cInventory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cInventory.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        cInventory.FormattingEnabled = True
        cInventory.Items.AddRange(New Object() {"A - Interurban freeways", "B - Interurban collectors", "C - Lightly Trafficked", "D - Special Pavements"})
        cInventory.Location = New System.Drawing.Point(147, 48)
        cInventory.Name = "cInventory"
        cInventory.Size = New System.Drawing.Size(302, 32)
        cInventory.Sorted = True
        cInventory.TabIndex = 107
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Label20.Location = New System.Drawing.Point(15, 55)
        Label20.Name = "Label20"
        Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label20.Size = New System.Drawing.Size(126, 19)
        Label20.TabIndex = 106
        Label20.Text = "Inventory Items"
        '
        'TabPage7
        '
        TabPage7.Controls.Add(lgpsstring)
        TabPage7.Controls.Add(listmatrix)
        TabPage7.Controls.Add(Label86)
        TabPage7.Controls.Add(roadlisterrors)
        TabPage7.Location = New System.Drawing.Point(4, 27)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(1101, 494)
        TabPage7.TabIndex = 6
        TabPage7.Text = "Errors"
        TabPage7.UseVisualStyleBackColor = True
        '
        'lgpsstring
        '
        lgpsstring.AutoSize = True
        lgpsstring.Location = New System.Drawing.Point(7, 170)
        lgpsstring.Name = "lgpsstring"
        lgpsstring.Size = New System.Drawing.Size(143, 18)
        lgpsstring.TabIndex = 5
        lgpsstring.Text = "Awaiting GPS Input"
        '
        'listmatrix
        '
        listmatrix.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        listmatrix.FormattingEnabled = True
        listmatrix.ItemHeight = 17
        listmatrix.Location = New System.Drawing.Point(53, 256)
        listmatrix.Name = "listmatrix"
        listmatrix.Size = New System.Drawing.Size(718, 191)
        listmatrix.TabIndex = 4
        listmatrix.Visible = False
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(7, 3)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(128, 18)
        Label86.TabIndex = 3
        Label86.Text = "Road List Errors:"
        '
        'roadlisterrors
        '
        roadlisterrors.FormattingEnabled = True
        roadlisterrors.ItemHeight = 18
        roadlisterrors.Location = New System.Drawing.Point(10, 24)
        roadlisterrors.Name = "roadlisterrors"
        roadlisterrors.Size = New System.Drawing.Size(1061, 130)
        roadlisterrors.TabIndex = 2
        '
        'Button17
        '
        Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button17.Location = New System.Drawing.Point(1516, 105)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(30, 30)
        Button17.TabIndex = 284
        Button17.Text = "?"
        Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button16.Location = New System.Drawing.Point(1486, 110)
        Button16.Name = "Button16"
        Button16.Size = New System.Drawing.Size(30, 30)
        Button16.TabIndex = 283
        Button16.Text = "?"
        Button16.UseVisualStyleBackColor = False
        '
        'f22none
        '
        f22none.Location = New System.Drawing.Point(275, 54)
        f22none.Name = "f22none"
        f22none.Size = New System.Drawing.Size(47, 28)
        f22none.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f22none.TabIndex = 502
        f22none.TabStop = False
        '
        'bf21none
        '
        bf21none.Location = New System.Drawing.Point(1210, 285)
        bf21none.Name = "bf21none"
        bf21none.Size = New System.Drawing.Size(47, 28)
        bf21none.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf21none.TabIndex = 501
        bf21none.TabStop = False
        '
        'f19poorvpoor
        '
        f19poorvpoor.Location = New System.Drawing.Point(1764, 214)
        f19poorvpoor.Name = "f19poorvpoor"
        f19poorvpoor.Size = New System.Drawing.Size(121, 28)
        f19poorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19poorvpoor.TabIndex = 500
        f19poorvpoor.TabStop = False
        '
        'f19fairpoor
        '
        f19fairpoor.Location = New System.Drawing.Point(1628, 214)
        f19fairpoor.Name = "f19fairpoor"
        f19fairpoor.Size = New System.Drawing.Size(76, 28)
        f19fairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19fairpoor.TabIndex = 499
        f19fairpoor.TabStop = False
        '
        'f19goodfair
        '
        f19goodfair.Location = New System.Drawing.Point(1495, 214)
        f19goodfair.Name = "f19goodfair"
        f19goodfair.Size = New System.Drawing.Size(81, 28)
        f19goodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19goodfair.TabIndex = 498
        f19goodfair.TabStop = False
        '
        'f19vgoodgood
        '
        f19vgoodgood.Location = New System.Drawing.Point(1298, 214)
        f19vgoodgood.Name = "f19vgoodgood"
        f19vgoodgood.Size = New System.Drawing.Size(132, 28)
        f19vgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19vgoodgood.TabIndex = 497
        f19vgoodgood.TabStop = False
        '
        'f19fair
        '
        f19fair.Location = New System.Drawing.Point(1585, 214)
        f19fair.Name = "f19fair"
        f19fair.Size = New System.Drawing.Size(34, 28)
        f19fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19fair.TabIndex = 496
        f19fair.TabStop = False
        '
        'f19good
        '
        f19good.Location = New System.Drawing.Point(1439, 214)
        f19good.Name = "f19good"
        f19good.Size = New System.Drawing.Size(47, 28)
        f19good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19good.TabIndex = 495
        f19good.TabStop = False
        '
        'f19poor
        '
        f19poor.Location = New System.Drawing.Point(1713, 214)
        f19poor.Name = "f19poor"
        f19poor.Size = New System.Drawing.Size(42, 28)
        f19poor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19poor.TabIndex = 494
        f19poor.TabStop = False
        '
        'f19vpoor
        '
        f19vpoor.Location = New System.Drawing.Point(1894, 214)
        f19vpoor.Name = "f19vpoor"
        f19vpoor.Size = New System.Drawing.Size(80, 28)
        f19vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19vpoor.TabIndex = 493
        f19vpoor.TabStop = False
        '
        'f18poorvpoor
        '
        f18poorvpoor.Location = New System.Drawing.Point(1996, 172)
        f18poorvpoor.Name = "f18poorvpoor"
        f18poorvpoor.Size = New System.Drawing.Size(121, 28)
        f18poorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18poorvpoor.TabIndex = 492
        f18poorvpoor.TabStop = False
        '
        'f18fairpoor
        '
        f18fairpoor.Location = New System.Drawing.Point(1860, 172)
        f18fairpoor.Name = "f18fairpoor"
        f18fairpoor.Size = New System.Drawing.Size(76, 28)
        f18fairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18fairpoor.TabIndex = 491
        f18fairpoor.TabStop = False
        '
        'f18goodfair
        '
        f18goodfair.Location = New System.Drawing.Point(1727, 172)
        f18goodfair.Name = "f18goodfair"
        f18goodfair.Size = New System.Drawing.Size(81, 28)
        f18goodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18goodfair.TabIndex = 490
        f18goodfair.TabStop = False
        '
        'f18vgoodgood
        '
        f18vgoodgood.Location = New System.Drawing.Point(1530, 172)
        f18vgoodgood.Name = "f18vgoodgood"
        f18vgoodgood.Size = New System.Drawing.Size(132, 28)
        f18vgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18vgoodgood.TabIndex = 489
        f18vgoodgood.TabStop = False
        '
        'Button35
        '
        Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button35.Location = New System.Drawing.Point(1650, 100)
        Button35.Name = "Button35"
        Button35.Size = New System.Drawing.Size(37, 37)
        Button35.TabIndex = 488
        Button35.Text = "?"
        Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button34.Location = New System.Drawing.Point(1402, 125)
        Button34.Name = "Button34"
        Button34.Size = New System.Drawing.Size(37, 37)
        Button34.TabIndex = 487
        Button34.Text = "?"
        Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button33.Location = New System.Drawing.Point(1573, 100)
        Button33.Name = "Button33"
        Button33.Size = New System.Drawing.Size(37, 37)
        Button33.TabIndex = 486
        Button33.Text = "?"
        Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button32.Location = New System.Drawing.Point(1747, 42)
        Button32.Name = "Button32"
        Button32.Size = New System.Drawing.Size(37, 37)
        Button32.TabIndex = 485
        Button32.Text = "?"
        Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button31.Location = New System.Drawing.Point(1711, 5)
        Button31.Name = "Button31"
        Button31.Size = New System.Drawing.Size(37, 37)
        Button31.TabIndex = 484
        Button31.Text = "?"
        Button31.UseVisualStyleBackColor = False
        '
        'chf20sidedrains
        '
        chf20sidedrains.Appearance = System.Windows.Forms.Appearance.Button
        chf20sidedrains.AutoSize = True
        chf20sidedrains.BackColor = System.Drawing.Color.Silver
        chf20sidedrains.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf20sidedrains.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf20sidedrains.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf20sidedrains.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf20sidedrains.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf20sidedrains.Location = New System.Drawing.Point(1191, 404)
        chf20sidedrains.Margin = New System.Windows.Forms.Padding(0)
        chf20sidedrains.Name = "chf20sidedrains"
        chf20sidedrains.Size = New System.Drawing.Size(114, 29)
        chf20sidedrains.TabIndex = 483
        chf20sidedrains.Text = "SIDE DRAINS"
        chf20sidedrains.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf20sidedrains.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf20sidedrains.UseCompatibleTextRendering = True
        chf20sidedrains.UseVisualStyleBackColor = False
        '
        'chf21lgravel
        '
        chf21lgravel.Appearance = System.Windows.Forms.Appearance.Button
        chf21lgravel.AutoSize = True
        chf21lgravel.BackColor = System.Drawing.Color.Silver
        chf21lgravel.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21lgravel.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21lgravel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21lgravel.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21lgravel.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21lgravel.Location = New System.Drawing.Point(1918, 268)
        chf21lgravel.Margin = New System.Windows.Forms.Padding(0)
        chf21lgravel.Name = "chf21lgravel"
        chf21lgravel.Size = New System.Drawing.Size(78, 31)
        chf21lgravel.TabIndex = 442
        chf21lgravel.Text = "L Gravel"
        chf21lgravel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21lgravel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21lgravel.UseCompatibleTextRendering = True
        chf21lgravel.UseVisualStyleBackColor = False
        '
        'chf21qgrowth
        '
        chf21qgrowth.Appearance = System.Windows.Forms.Appearance.Button
        chf21qgrowth.AutoSize = True
        chf21qgrowth.BackColor = System.Drawing.Color.Silver
        chf21qgrowth.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21qgrowth.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21qgrowth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21qgrowth.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21qgrowth.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21qgrowth.Location = New System.Drawing.Point(1286, 416)
        chf21qgrowth.Margin = New System.Windows.Forms.Padding(0)
        chf21qgrowth.Name = "chf21qgrowth"
        chf21qgrowth.Size = New System.Drawing.Size(86, 31)
        chf21qgrowth.TabIndex = 441
        chf21qgrowth.Text = "Q Growth"
        chf21qgrowth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21qgrowth.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21qgrowth.UseCompatibleTextRendering = True
        chf21qgrowth.UseVisualStyleBackColor = False
        '
        'chf21steep
        '
        chf21steep.Appearance = System.Windows.Forms.Appearance.Button
        chf21steep.AutoSize = True
        chf21steep.BackColor = System.Drawing.Color.Silver
        chf21steep.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21steep.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21steep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21steep.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21steep.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21steep.Location = New System.Drawing.Point(1316, 409)
        chf21steep.Margin = New System.Windows.Forms.Padding(0)
        chf21steep.Name = "chf21steep"
        chf21steep.Size = New System.Drawing.Size(59, 31)
        chf21steep.TabIndex = 440
        chf21steep.Text = "Steep"
        chf21steep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21steep.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21steep.UseCompatibleTextRendering = True
        chf21steep.UseVisualStyleBackColor = False
        '
        'chf21narrow
        '
        chf21narrow.Appearance = System.Windows.Forms.Appearance.Button
        chf21narrow.AutoSize = True
        chf21narrow.BackColor = System.Drawing.Color.Silver
        chf21narrow.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21narrow.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21narrow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21narrow.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21narrow.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21narrow.Location = New System.Drawing.Point(1256, 413)
        chf21narrow.Margin = New System.Windows.Forms.Padding(0)
        chf21narrow.Name = "chf21narrow"
        chf21narrow.Size = New System.Drawing.Size(69, 31)
        chf21narrow.TabIndex = 439
        chf21narrow.Text = "Narrow"
        chf21narrow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21narrow.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21narrow.UseCompatibleTextRendering = True
        chf21narrow.UseVisualStyleBackColor = False
        '
        'chf21toohigh
        '
        chf21toohigh.Appearance = System.Windows.Forms.Appearance.Button
        chf21toohigh.AutoSize = True
        chf21toohigh.BackColor = System.Drawing.Color.Silver
        chf21toohigh.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21toohigh.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21toohigh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21toohigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21toohigh.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21toohigh.Location = New System.Drawing.Point(1364, 409)
        chf21toohigh.Margin = New System.Windows.Forms.Padding(0)
        chf21toohigh.Name = "chf21toohigh"
        chf21toohigh.Size = New System.Drawing.Size(83, 31)
        chf21toohigh.TabIndex = 438
        chf21toohigh.Text = "Too High"
        chf21toohigh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21toohigh.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21toohigh.UseCompatibleTextRendering = True
        chf21toohigh.UseVisualStyleBackColor = False
        '
        'chf21edge
        '
        chf21edge.Appearance = System.Windows.Forms.Appearance.Button
        chf21edge.AutoSize = True
        chf21edge.BackColor = System.Drawing.Color.Silver
        chf21edge.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21edge.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21edge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21edge.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21edge.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21edge.Location = New System.Drawing.Point(1387, 413)
        chf21edge.Margin = New System.Windows.Forms.Padding(0)
        chf21edge.Name = "chf21edge"
        chf21edge.Size = New System.Drawing.Size(96, 31)
        chf21edge.TabIndex = 437
        chf21edge.Text = "Edgebreak"
        chf21edge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21edge.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21edge.UseCompatibleTextRendering = True
        chf21edge.UseVisualStyleBackColor = False
        '
        'chf21eroded
        '
        chf21eroded.Appearance = System.Windows.Forms.Appearance.Button
        chf21eroded.AutoSize = True
        chf21eroded.BackColor = System.Drawing.Color.Silver
        chf21eroded.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf21eroded.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf21eroded.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf21eroded.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf21eroded.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf21eroded.Location = New System.Drawing.Point(273, 38)
        chf21eroded.Margin = New System.Windows.Forms.Padding(0)
        chf21eroded.Name = "chf21eroded"
        chf21eroded.Size = New System.Drawing.Size(69, 31)
        chf21eroded.TabIndex = 436
        chf21eroded.Text = "Eroded"
        chf21eroded.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf21eroded.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf21eroded.UseCompatibleTextRendering = True
        chf21eroded.UseVisualStyleBackColor = False
        '
        'chf20shoulders
        '
        chf20shoulders.Appearance = System.Windows.Forms.Appearance.Button
        chf20shoulders.AutoSize = True
        chf20shoulders.BackColor = System.Drawing.Color.Silver
        chf20shoulders.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf20shoulders.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf20shoulders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf20shoulders.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf20shoulders.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf20shoulders.Location = New System.Drawing.Point(1407, 413)
        chf20shoulders.Margin = New System.Windows.Forms.Padding(0)
        chf20shoulders.Name = "chf20shoulders"
        chf20shoulders.Size = New System.Drawing.Size(118, 31)
        chf20shoulders.TabIndex = 435
        chf20shoulders.Text = "SHOULDERS"
        chf20shoulders.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf20shoulders.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf20shoulders.UseCompatibleTextRendering = True
        chf20shoulders.UseVisualStyleBackColor = False
        '
        'chf20rutting
        '
        chf20rutting.Appearance = System.Windows.Forms.Appearance.Button
        chf20rutting.AutoSize = True
        chf20rutting.BackColor = System.Drawing.Color.Silver
        chf20rutting.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf20rutting.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf20rutting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf20rutting.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf20rutting.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf20rutting.Location = New System.Drawing.Point(1330, 413)
        chf20rutting.Margin = New System.Windows.Forms.Padding(0)
        chf20rutting.Name = "chf20rutting"
        chf20rutting.Size = New System.Drawing.Size(89, 31)
        chf20rutting.TabIndex = 434
        chf20rutting.Text = "RUTTING"
        chf20rutting.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf20rutting.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf20rutting.UseCompatibleTextRendering = True
        chf20rutting.UseVisualStyleBackColor = False
        '
        'chf20alignment
        '
        chf20alignment.Appearance = System.Windows.Forms.Appearance.Button
        chf20alignment.AutoSize = True
        chf20alignment.BackColor = System.Drawing.Color.Silver
        chf20alignment.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf20alignment.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf20alignment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf20alignment.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf20alignment.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf20alignment.Location = New System.Drawing.Point(1322, 403)
        chf20alignment.Margin = New System.Windows.Forms.Padding(0)
        chf20alignment.Name = "chf20alignment"
        chf20alignment.Size = New System.Drawing.Size(112, 31)
        chf20alignment.TabIndex = 433
        chf20alignment.Text = "ALIGNMENT"
        chf20alignment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf20alignment.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf20alignment.UseCompatibleTextRendering = True
        chf20alignment.UseVisualStyleBackColor = False
        '
        'chf19polished
        '
        chf19polished.Appearance = System.Windows.Forms.Appearance.Button
        chf19polished.AutoSize = True
        chf19polished.BackColor = System.Drawing.Color.Silver
        chf19polished.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf19polished.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf19polished.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf19polished.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf19polished.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf19polished.Location = New System.Drawing.Point(1297, 412)
        chf19polished.Margin = New System.Windows.Forms.Padding(0)
        chf19polished.Name = "chf19polished"
        chf19polished.Size = New System.Drawing.Size(99, 31)
        chf19polished.TabIndex = 432
        chf19polished.Text = "POLISHED"
        chf19polished.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf19polished.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf19polished.UseCompatibleTextRendering = True
        chf19polished.UseVisualStyleBackColor = False
        '
        'chf19bleeding
        '
        chf19bleeding.Appearance = System.Windows.Forms.Appearance.Button
        chf19bleeding.AutoSize = True
        chf19bleeding.BackColor = System.Drawing.Color.Silver
        chf19bleeding.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf19bleeding.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf19bleeding.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf19bleeding.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf19bleeding.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf19bleeding.Location = New System.Drawing.Point(1253, 412)
        chf19bleeding.Margin = New System.Windows.Forms.Padding(0)
        chf19bleeding.Name = "chf19bleeding"
        chf19bleeding.Size = New System.Drawing.Size(99, 31)
        chf19bleeding.TabIndex = 431
        chf19bleeding.Text = "BLEEDING"
        chf19bleeding.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf19bleeding.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf19bleeding.UseCompatibleTextRendering = True
        chf19bleeding.UseVisualStyleBackColor = False
        '
        'chf18corrugation
        '
        chf18corrugation.Appearance = System.Windows.Forms.Appearance.Button
        chf18corrugation.AutoSize = True
        chf18corrugation.BackColor = System.Drawing.Color.Silver
        chf18corrugation.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf18corrugation.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf18corrugation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf18corrugation.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf18corrugation.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf18corrugation.Location = New System.Drawing.Point(1300, 426)
        chf18corrugation.Margin = New System.Windows.Forms.Padding(0)
        chf18corrugation.Name = "chf18corrugation"
        chf18corrugation.Size = New System.Drawing.Size(139, 31)
        chf18corrugation.TabIndex = 430
        chf18corrugation.Text = "CORRUGATION"
        chf18corrugation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf18corrugation.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf18corrugation.UseCompatibleTextRendering = True
        chf18corrugation.UseVisualStyleBackColor = False
        '
        'chf18undulation
        '
        chf18undulation.Appearance = System.Windows.Forms.Appearance.Button
        chf18undulation.AutoSize = True
        chf18undulation.BackColor = System.Drawing.Color.Silver
        chf18undulation.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf18undulation.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf18undulation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf18undulation.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf18undulation.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf18undulation.Location = New System.Drawing.Point(1291, 409)
        chf18undulation.Margin = New System.Windows.Forms.Padding(0)
        chf18undulation.Name = "chf18undulation"
        chf18undulation.Size = New System.Drawing.Size(123, 31)
        chf18undulation.TabIndex = 429
        chf18undulation.Text = "UNDULATION"
        chf18undulation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf18undulation.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf18undulation.UseCompatibleTextRendering = True
        chf18undulation.UseVisualStyleBackColor = False
        '
        'chf18patching
        '
        chf18patching.Appearance = System.Windows.Forms.Appearance.Button
        chf18patching.AutoSize = True
        chf18patching.BackColor = System.Drawing.Color.Silver
        chf18patching.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf18patching.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf18patching.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf18patching.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf18patching.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf18patching.Location = New System.Drawing.Point(1247, 409)
        chf18patching.Margin = New System.Windows.Forms.Padding(0)
        chf18patching.Name = "chf18patching"
        chf18patching.Size = New System.Drawing.Size(101, 31)
        chf18patching.TabIndex = 428
        chf18patching.Text = "PATCHING"
        chf18patching.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf18patching.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf18patching.UseCompatibleTextRendering = True
        chf18patching.UseVisualStyleBackColor = False
        '
        'chf18potholes
        '
        chf18potholes.Appearance = System.Windows.Forms.Appearance.Button
        chf18potholes.AutoSize = True
        chf18potholes.BackColor = System.Drawing.Color.Silver
        chf18potholes.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        chf18potholes.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        chf18potholes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chf18potholes.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        chf18potholes.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        chf18potholes.Location = New System.Drawing.Point(1216, 416)
        chf18potholes.Margin = New System.Windows.Forms.Padding(0)
        chf18potholes.Name = "chf18potholes"
        chf18potholes.Size = New System.Drawing.Size(106, 31)
        chf18potholes.TabIndex = 427
        chf18potholes.Text = "POTHOLES"
        chf18potholes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        chf18potholes.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        chf18potholes.UseCompatibleTextRendering = True
        chf18potholes.UseVisualStyleBackColor = False
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label105.Location = New System.Drawing.Point(1237, 386)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(53, 18)
        Label105.TabIndex = 426
        Label105.Text = "Paved"
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(178, 4)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(90, 18)
        Label104.TabIndex = 425
        Label104.Text = "PROBLEM:"
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(255, 42)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(90, 18)
        Label103.TabIndex = 424
        Label103.Text = "PROBLEM:"
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(1154, 418)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(90, 18)
        Label88.TabIndex = 423
        Label88.Text = "PROBLEM:"
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label92.Location = New System.Drawing.Point(1154, 187)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(104, 18)
        Label92.TabIndex = 418
        Label92.Text = "Riding Quality"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(1162, 218)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(36, 18)
        Label95.TabIndex = 415
        Label95.Text = "F19"
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label96.Location = New System.Drawing.Point(1143, 422)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(90, 18)
        Label96.TabIndex = 414
        Label96.Text = "PROBLEM:"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label97.Location = New System.Drawing.Point(1394, 177)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(36, 18)
        Label97.TabIndex = 413
        Label97.Text = "F18"
        '
        'f22vpoor
        '
        f22vpoor.Location = New System.Drawing.Point(542, 54)
        f22vpoor.Name = "f22vpoor"
        f22vpoor.Size = New System.Drawing.Size(80, 28)
        f22vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f22vpoor.TabIndex = 482
        f22vpoor.TabStop = False
        '
        'f22fair
        '
        f22fair.Location = New System.Drawing.Point(471, 54)
        f22fair.Name = "f22fair"
        f22fair.Size = New System.Drawing.Size(34, 28)
        f22fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f22fair.TabIndex = 481
        f22fair.TabStop = False
        '
        'f22vgood
        '
        f22vgood.Location = New System.Drawing.Point(352, 54)
        f22vgood.Name = "f22vgood"
        f22vgood.Size = New System.Drawing.Size(85, 28)
        f22vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f22vgood.TabIndex = 480
        f22vgood.TabStop = False
        '
        'f19vgood
        '
        f19vgood.Location = New System.Drawing.Point(1204, 214)
        f19vgood.Name = "f19vgood"
        f19vgood.Size = New System.Drawing.Size(85, 28)
        f19vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f19vgood.TabIndex = 475
        f19vgood.TabStop = False
        '
        'f18fair
        '
        f18fair.Location = New System.Drawing.Point(1817, 172)
        f18fair.Name = "f18fair"
        f18fair.Size = New System.Drawing.Size(34, 28)
        f18fair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18fair.TabIndex = 474
        f18fair.TabStop = False
        '
        'f18good
        '
        f18good.Location = New System.Drawing.Point(1671, 172)
        f18good.Name = "f18good"
        f18good.Size = New System.Drawing.Size(47, 28)
        f18good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18good.TabIndex = 473
        f18good.TabStop = False
        '
        'f18poor
        '
        f18poor.Location = New System.Drawing.Point(1945, 172)
        f18poor.Name = "f18poor"
        f18poor.Size = New System.Drawing.Size(42, 28)
        f18poor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18poor.TabIndex = 472
        f18poor.TabStop = False
        '
        'f18vpoor
        '
        f18vpoor.Location = New System.Drawing.Point(2126, 172)
        f18vpoor.Name = "f18vpoor"
        f18vpoor.Size = New System.Drawing.Size(80, 28)
        f18vpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18vpoor.TabIndex = 471
        f18vpoor.TabStop = False
        '
        'f18vgood
        '
        f18vgood.Location = New System.Drawing.Point(1436, 172)
        f18vgood.Name = "f18vgood"
        f18vgood.Size = New System.Drawing.Size(85, 28)
        f18vgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        f18vgood.TabIndex = 470
        f18vgood.TabStop = False
        '
        'bf21unsafe
        '
        bf21unsafe.Location = New System.Drawing.Point(1505, 285)
        bf21unsafe.Name = "bf21unsafe"
        bf21unsafe.Size = New System.Drawing.Size(58, 28)
        bf21unsafe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf21unsafe.TabIndex = 458
        bf21unsafe.TabStop = False
        '
        'bf21warning
        '
        bf21warning.Location = New System.Drawing.Point(1406, 285)
        bf21warning.Name = "bf21warning"
        bf21warning.Size = New System.Drawing.Size(70, 28)
        bf21warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf21warning.TabIndex = 457
        bf21warning.TabStop = False
        '
        'bf21safe
        '
        bf21safe.Location = New System.Drawing.Point(1307, 285)
        bf21safe.Name = "bf21safe"
        bf21safe.Size = New System.Drawing.Size(38, 28)
        bf21safe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf21safe.TabIndex = 456
        bf21safe.TabStop = False
        '
        'bf20inadequate
        '
        bf20inadequate.Location = New System.Drawing.Point(1410, 248)
        bf20inadequate.Name = "bf20inadequate"
        bf20inadequate.Size = New System.Drawing.Size(91, 28)
        bf20inadequate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf20inadequate.TabIndex = 455
        bf20inadequate.TabStop = False
        '
        'bf20warning
        '
        bf20warning.Location = New System.Drawing.Point(1311, 248)
        bf20warning.Name = "bf20warning"
        bf20warning.Size = New System.Drawing.Size(70, 28)
        bf20warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf20warning.TabIndex = 454
        bf20warning.TabStop = False
        '
        'bf20adequate
        '
        bf20adequate.Location = New System.Drawing.Point(1212, 248)
        bf20adequate.Name = "bf20adequate"
        bf20adequate.Size = New System.Drawing.Size(79, 28)
        bf20adequate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bf20adequate.TabIndex = 453
        bf20adequate.TabStop = False
        '
        'bpoorvpoor
        '
        bpoorvpoor.Location = New System.Drawing.Point(1302, 225)
        bpoorvpoor.Name = "bpoorvpoor"
        bpoorvpoor.Size = New System.Drawing.Size(121, 28)
        bpoorvpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bpoorvpoor.TabIndex = 509
        bpoorvpoor.TabStop = False
        '
        'bfairpoor
        '
        bfairpoor.Location = New System.Drawing.Point(1495, 225)
        bfairpoor.Name = "bfairpoor"
        bfairpoor.Size = New System.Drawing.Size(76, 28)
        bfairpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bfairpoor.TabIndex = 508
        bfairpoor.TabStop = False
        '
        'bgoodfair
        '
        bgoodfair.Location = New System.Drawing.Point(1635, 225)
        bgoodfair.Name = "bgoodfair"
        bgoodfair.Size = New System.Drawing.Size(81, 28)
        bgoodfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bgoodfair.TabIndex = 507
        bgoodfair.TabStop = False
        '
        'bvgoodgood
        '
        bvgoodgood.Location = New System.Drawing.Point(1793, 225)
        bvgoodgood.Name = "bvgoodgood"
        bvgoodgood.Size = New System.Drawing.Size(132, 28)
        bvgoodgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bvgoodgood.TabIndex = 506
        bvgoodgood.TabStop = False
        '
        'bfair
        '
        bfair.Location = New System.Drawing.Point(1586, 225)
        bfair.Name = "bfair"
        bfair.Size = New System.Drawing.Size(34, 28)
        bfair.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bfair.TabIndex = 505
        bfair.TabStop = False
        '
        'bgood
        '
        bgood.Location = New System.Drawing.Point(1731, 225)
        bgood.Name = "bgood"
        bgood.Size = New System.Drawing.Size(47, 28)
        bgood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bgood.TabIndex = 504
        bgood.TabStop = False
        '
        'bpoor
        '
        bpoor.Location = New System.Drawing.Point(1438, 225)
        bpoor.Name = "bpoor"
        bpoor.Size = New System.Drawing.Size(42, 28)
        bpoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bpoor.TabIndex = 503
        bpoor.TabStop = False
        '
        'bverypoor
        '
        bverypoor.Location = New System.Drawing.Point(1207, 225)
        bverypoor.Name = "bverypoor"
        bverypoor.Size = New System.Drawing.Size(80, 28)
        bverypoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bverypoor.TabIndex = 502
        bverypoor.TabStop = False
        '
        'bverygood
        '
        bverygood.Location = New System.Drawing.Point(1940, 225)
        bverygood.Name = "bverygood"
        bverygood.Size = New System.Drawing.Size(85, 28)
        bverygood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        bverygood.TabIndex = 501
        bverygood.TabStop = False
        '
        'Button37
        '
        Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button37.Location = New System.Drawing.Point(1162, 201)
        Button37.Name = "Button37"
        Button37.Size = New System.Drawing.Size(39, 35)
        Button37.TabIndex = 489
        Button37.Text = "?"
        Button37.UseVisualStyleBackColor = False
        Button37.Visible = False
        '
        'Button36
        '
        Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button36.Location = New System.Drawing.Point(1382, 99)
        Button36.Name = "Button36"
        Button36.Size = New System.Drawing.Size(37, 34)
        Button36.TabIndex = 488
        Button36.Text = "?"
        Button36.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(1146, 292)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(125, 19)
        Label4.TabIndex = 450
        Label4.Text = "HEAVY REHAB"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(1146, 256)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(119, 19)
        Label9.TabIndex = 449
        Label9.Text = "LIGHT REHAB"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(1146, 220)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(75, 19)
        Label12.TabIndex = 448
        Label12.Text = "RESEAL"
        '
        'attentionnone
        '
        attentionnone.Appearance = System.Windows.Forms.Appearance.Button
        attentionnone.AutoSize = True
        attentionnone.BackColor = System.Drawing.Color.Silver
        attentionnone.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        attentionnone.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        attentionnone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        attentionnone.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        attentionnone.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        attentionnone.Location = New System.Drawing.Point(1223, 205)
        attentionnone.Margin = New System.Windows.Forms.Padding(0)
        attentionnone.Name = "attentionnone"
        attentionnone.Size = New System.Drawing.Size(52, 29)
        attentionnone.TabIndex = 5
        attentionnone.Text = "None"
        attentionnone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        attentionnone.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        attentionnone.UseCompatibleTextRendering = True
        attentionnone.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("Arial", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label57.Location = New System.Drawing.Point(1294, 143)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(84, 19)
        Label57.TabIndex = 4
        Label57.Text = "PRIORITY"
        '
        'battentionhrehabC
        '
        battentionhrehabC.Location = New System.Drawing.Point(1389, 283)
        battentionhrehabC.Name = "battentionhrehabC"
        battentionhrehabC.Size = New System.Drawing.Size(30, 30)
        battentionhrehabC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionhrehabC.TabIndex = 462
        battentionhrehabC.TabStop = False
        '
        'battentionlrehabC
        '
        battentionlrehabC.Location = New System.Drawing.Point(1389, 248)
        battentionlrehabC.Name = "battentionlrehabC"
        battentionlrehabC.Size = New System.Drawing.Size(30, 30)
        battentionlrehabC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionlrehabC.TabIndex = 461
        battentionlrehabC.TabStop = False
        '
        'battentionresealC
        '
        battentionresealC.Location = New System.Drawing.Point(1389, 212)
        battentionresealC.Name = "battentionresealC"
        battentionresealC.Size = New System.Drawing.Size(30, 30)
        battentionresealC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionresealC.TabIndex = 460
        battentionresealC.TabStop = False
        '
        'battentionhrehabB
        '
        battentionhrehabB.Location = New System.Drawing.Point(1336, 285)
        battentionhrehabB.Name = "battentionhrehabB"
        battentionhrehabB.Size = New System.Drawing.Size(30, 30)
        battentionhrehabB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionhrehabB.TabIndex = 459
        battentionhrehabB.TabStop = False
        '
        'battentionlrehabB
        '
        battentionlrehabB.Location = New System.Drawing.Point(1336, 249)
        battentionlrehabB.Name = "battentionlrehabB"
        battentionlrehabB.Size = New System.Drawing.Size(30, 30)
        battentionlrehabB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionlrehabB.TabIndex = 458
        battentionlrehabB.TabStop = False
        '
        'battentionresealB
        '
        battentionresealB.Location = New System.Drawing.Point(1336, 212)
        battentionresealB.Name = "battentionresealB"
        battentionresealB.Size = New System.Drawing.Size(30, 30)
        battentionresealB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionresealB.TabIndex = 457
        battentionresealB.TabStop = False
        '
        'battentionhrehabA
        '
        battentionhrehabA.Location = New System.Drawing.Point(1283, 285)
        battentionhrehabA.Name = "battentionhrehabA"
        battentionhrehabA.Size = New System.Drawing.Size(30, 30)
        battentionhrehabA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionhrehabA.TabIndex = 456
        battentionhrehabA.TabStop = False
        '
        'battentionlrehabA
        '
        battentionlrehabA.Location = New System.Drawing.Point(1283, 249)
        battentionlrehabA.Name = "battentionlrehabA"
        battentionlrehabA.Size = New System.Drawing.Size(30, 30)
        battentionlrehabA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionlrehabA.TabIndex = 455
        battentionlrehabA.TabStop = False
        '
        'battentionresealA
        '
        battentionresealA.Location = New System.Drawing.Point(1283, 213)
        battentionresealA.Name = "battentionresealA"
        battentionresealA.Size = New System.Drawing.Size(30, 30)
        battentionresealA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionresealA.TabIndex = 454
        battentionresealA.TabStop = False
        '
        'battentionroutinec
        '
        battentionroutinec.Location = New System.Drawing.Point(1389, 177)
        battentionroutinec.Name = "battentionroutinec"
        battentionroutinec.Size = New System.Drawing.Size(30, 30)
        battentionroutinec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionroutinec.TabIndex = 453
        battentionroutinec.TabStop = False
        '
        'battentionroutineb
        '
        battentionroutineb.Location = New System.Drawing.Point(1336, 177)
        battentionroutineb.Name = "battentionroutineb"
        battentionroutineb.Size = New System.Drawing.Size(30, 30)
        battentionroutineb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionroutineb.TabIndex = 452
        battentionroutineb.TabStop = False
        '
        'battentionroutinea
        '
        battentionroutinea.Location = New System.Drawing.Point(1283, 177)
        battentionroutinea.Name = "battentionroutinea"
        battentionroutinea.Size = New System.Drawing.Size(30, 30)
        battentionroutinea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        battentionroutinea.TabIndex = 446
        battentionroutinea.TabStop = False
        '
        'tLMs
        '
        tLMs.AutoSize = True
        tLMs.BackColor = System.Drawing.Color.Transparent
        tLMs.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        tLMs.ForeColor = System.Drawing.Color.Red
        tLMs.Location = New System.Drawing.Point(1371, 152)
        tLMs.Name = "tLMs"
        tLMs.Size = New System.Drawing.Size(106, 19)
        tLMs.TabIndex = 439
        tLMs.Text = "Not Selected"
        tLMs.Visible = False
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(1537, 365)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(47, 15)
        Label87.TabIndex = 383
        Label87.Text = "eg.N2P"
        '
        'Button5
        '
        Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button5.Location = New System.Drawing.Point(1587, 362)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(30, 30)
        Button5.TabIndex = 382
        Button5.Text = "?"
        Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Button4.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button4.Location = New System.Drawing.Point(1157, 439)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(58, 23)
        Button4.TabIndex = 381
        Button4.Text = "GET"
        Button4.UseVisualStyleBackColor = True
        '
        'tComments
        '
        tComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        tComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        tComments.Location = New System.Drawing.Point(1253, 150)
        tComments.Name = "tComments"
        tComments.Size = New System.Drawing.Size(109, 23)
        tComments.TabIndex = 377
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(1153, 152)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(92, 19)
        Label45.TabIndex = 376
        Label45.Text = "Comments"
        '
        'tsection
        '
        tsection.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        tsection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        tsection.Location = New System.Drawing.Point(232, -17)
        tsection.Name = "tsection"
        tsection.Size = New System.Drawing.Size(118, 22)
        tsection.TabIndex = 308
        tsection.Visible = False
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(143, -16)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(67, 19)
        Label3.TabIndex = 307
        Label3.Text = "Section"
        Label3.Visible = False
        '
        'tsegendkm
        '
        tsegendkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        tsegendkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        tsegendkm.Location = New System.Drawing.Point(232, 73)
        tsegendkm.Name = "tsegendkm"
        tsegendkm.Size = New System.Drawing.Size(188, 22)
        tsegendkm.TabIndex = 306
        tsegendkm.Visible = False
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(1162, 369)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(67, 19)
        Label5.TabIndex = 305
        Label5.Text = "End km"
        Label5.Visible = False
        '
        'tsegment
        '
        tsegment.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        tsegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        tsegment.Location = New System.Drawing.Point(232, 13)
        tsegment.Name = "tsegment"
        tsegment.Size = New System.Drawing.Size(188, 22)
        tsegment.TabIndex = 304
        tsegment.Visible = False
        '
        'tsegstartkm
        '
        tsegstartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        tsegstartkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        tsegstartkm.Location = New System.Drawing.Point(232, 43)
        tsegstartkm.Name = "tsegstartkm"
        tsegstartkm.Size = New System.Drawing.Size(188, 22)
        tsegstartkm.TabIndex = 303
        tsegstartkm.Visible = False
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(98, 73)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(103, 19)
        Label6.TabIndex = 302
        Label6.Text = "Segment No"
        Label6.Visible = False
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Label42.Location = New System.Drawing.Point(143, 44)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(72, 19)
        Label42.TabIndex = 301
        Label42.Text = "Start km"
        Label42.Visible = False
        '
        'ccRoadlistName
        '
        ccRoadlistName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ccRoadlistName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        ccRoadlistName.FormattingEnabled = True
        ccRoadlistName.Location = New System.Drawing.Point(1399, 416)
        ccRoadlistName.Name = "ccRoadlistName"
        ccRoadlistName.Size = New System.Drawing.Size(129, 30)
        ccRoadlistName.TabIndex = 300
        ccRoadlistName.Visible = False
        '
        'ccRoadList
        '
        ccRoadList.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        ccRoadList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ccRoadList.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        ccRoadList.Items.AddRange(New Object() {"A - Interurban freeways", "B - Interurban collectors", "C - Lightly Trafficked", "D - Special Pavements"})
        ccRoadList.Location = New System.Drawing.Point(1502, 485)
        ccRoadList.Name = "ccRoadList"
        ccRoadList.Size = New System.Drawing.Size(129, 29)
        ccRoadList.TabIndex = 286
        ccRoadList.Visible = False
        '
        'Button9
        '
        Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Button9.Location = New System.Drawing.Point(1454, 110)
        Button9.Name = "Button9"
        Button9.Size = New System.Drawing.Size(30, 30)
        Button9.TabIndex = 282
        Button9.Text = "?"
        Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    End Sub

End Class
