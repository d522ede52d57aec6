Partial Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.llat.Location = New System.Drawing.Point(133, 58)
        Me.llat.Name = "llat"
        Me.llat.Size = New System.Drawing.Size(98, 19)
        Me.llat.TabIndex = 124
        Me.llat.Text = "gps latitude"
        '
        'ltyd
        '
        Me.ltyd.AutoSize = True
        Me.ltyd.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ltyd.ForeColor = System.Drawing.Color.Black
        Me.ltyd.Location = New System.Drawing.Point(133, 32)
        Me.ltyd.Name = "ltyd"
        Me.ltyd.Size = New System.Drawing.Size(70, 19)
        Me.ltyd.TabIndex = 123
        Me.ltyd.Text = "gpstime"
        '
        'lloginv
        '
        Me.lloginv.BackColor = System.Drawing.Color.Beige
        Me.lloginv.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lloginv.ItemHeight = 16
        Me.lloginv.Location = New System.Drawing.Point(8, 189)
        Me.lloginv.Name = "lloginv"
        Me.lloginv.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lloginv.Size = New System.Drawing.Size(1090, 292)
        Me.lloginv.TabIndex = 114
        '
        'loginvitem
        '
        Me.loginvitem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.loginvitem.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.loginvitem.Location = New System.Drawing.Point(509, 26)
        Me.loginvitem.Name = "loginvitem"
        Me.loginvitem.Size = New System.Drawing.Size(230, 132)
        Me.loginvitem.TabIndex = 113
        Me.loginvitem.Text = "Log Inventory Item"
        Me.loginvitem.UseVisualStyleBackColor = False
        '
        'cInventory
        '
        Me.cInventory.BackColor = System.Drawing.Color.Beige
        Me.cInventory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cInventory.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.cInventory.FormattingEnabled = True
        Me.cInventory.Items.AddRange(New Object() {"A - Interurban freeways", "B - Interurban collectors", "C - Lightly Trafficked", "D - Special Pavements"})
        Me.cInventory.Location = New System.Drawing.Point(147, 48)
        Me.cInventory.Name = "cInventory"
        Me.cInventory.Size = New System.Drawing.Size(302, 32)
        Me.cInventory.Sorted = True
        Me.cInventory.TabIndex = 107
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label20.Location = New System.Drawing.Point(15, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(126, 19)
        Me.Label20.TabIndex = 106
        Me.Label20.Text = "Inventory Items"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.MistyRose
        Me.TabPage7.Controls.Add(Me.lgpsstring)
        Me.TabPage7.Controls.Add(Me.listmatrix)
        Me.TabPage7.Controls.Add(Me.Label86)
        Me.TabPage7.Controls.Add(Me.roadlisterrors)
        Me.TabPage7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "  Errors  "
        '
        'lgpsstring
        '
        Me.lgpsstring.AutoSize = True
        Me.lgpsstring.Location = New System.Drawing.Point(7, 170)
        Me.lgpsstring.Name = "lgpsstring"
        Me.lgpsstring.Size = New System.Drawing.Size(121, 16)
        Me.lgpsstring.TabIndex = 5
        Me.lgpsstring.Text = "Awaiting GPS Input"
        '
        'listmatrix
        '
        Me.listmatrix.BackColor = System.Drawing.Color.SeaShell
        Me.listmatrix.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listmatrix.FormattingEnabled = True
        Me.listmatrix.ItemHeight = 17
        Me.listmatrix.Location = New System.Drawing.Point(53, 256)
        Me.listmatrix.Name = "listmatrix"
        Me.listmatrix.Size = New System.Drawing.Size(718, 191)
        Me.listmatrix.TabIndex = 4
        Me.listmatrix.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(7, 3)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(106, 16)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "Road List Errors:"
        '
        'roadlisterrors
        '
        Me.roadlisterrors.BackColor = System.Drawing.Color.SeaShell
        Me.roadlisterrors.FormattingEnabled = True
        Me.roadlisterrors.ItemHeight = 16
        Me.roadlisterrors.Location = New System.Drawing.Point(10, 24)
        Me.roadlisterrors.Name = "roadlisterrors"
        Me.roadlisterrors.Size = New System.Drawing.Size(1061, 116)
        Me.roadlisterrors.TabIndex = 2
        '
        'pichelpbut
        '
        Me.pichelpbut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pichelpbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.pichelpbut.Location = New System.Drawing.Point(826, 582)
        Me.pichelpbut.Name = "pichelpbut"
        Me.pichelpbut.Size = New System.Drawing.Size(52, 48)
        Me.pichelpbut.TabIndex = 557
        Me.pichelpbut.Text = "x"
        Me.pichelpbut.UseVisualStyleBackColor = False
        Me.pichelpbut.Visible = False
        '
        'butAbout
        '
        Me.butAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butAbout.Location = New System.Drawing.Point(1001, 535)
        Me.butAbout.Name = "butAbout"
        Me.butAbout.Size = New System.Drawing.Size(108, 46)
        Me.butAbout.TabIndex = 522
        Me.butAbout.Text = "ABOUT"
        Me.butAbout.UseVisualStyleBackColor = False
        Me.butAbout.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(469, 771)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 520
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'toutfilename
        '
        Me.toutfilename.AutoSize = True
        Me.toutfilename.Location = New System.Drawing.Point(13, 547)
        Me.toutfilename.Name = "toutfilename"
        Me.toutfilename.Size = New System.Drawing.Size(0, 13)
        Me.toutfilename.TabIndex = 519
        '
        'butSave
        '
        Me.butSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butSave.Location = New System.Drawing.Point(397, 541)
        Me.butSave.Name = "butSave"
        Me.butSave.Size = New System.Drawing.Size(147, 70)
        Me.butSave.TabIndex = 518
        Me.butSave.Text = "SAVE"
        Me.butSave.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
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
        'butExit
        '
        Me.butExit.BackColor = System.Drawing.Color.Red
        Me.butExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butExit.Location = New System.Drawing.Point(1001, 584)
        Me.butExit.Name = "butExit"
        Me.butExit.Size = New System.Drawing.Size(108, 48)
        Me.butExit.TabIndex = 523
        Me.butExit.Text = "EXIT"
        Me.butExit.UseVisualStyleBackColor = False
        '
        'wVCI
        '
        Me.wVCI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wVCI.Controls.Add(Me.LVCI)
        Me.wVCI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wVCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.wVCI.Location = New System.Drawing.Point(889, 557)
        Me.wVCI.Name = "wVCI"
        Me.wVCI.Size = New System.Drawing.Size(77, 67)
        Me.wVCI.TabIndex = 561
        Me.wVCI.TabStop = False
        Me.wVCI.Text = "VCI"
        '
        'tStatus
        '
        Me.tStatus.Location = New System.Drawing.Point(4, 638)
        Me.tStatus.Name = "tStatus"
        Me.tStatus.Size = New System.Drawing.Size(1105, 20)
        Me.tStatus.TabIndex = 560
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
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(972, 537)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 28)
        Me.Button3.TabIndex = 563
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(550, 578)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(142, 20)
        Me.Label43.TabIndex = 558
        Me.Label43.Text = "Total Distance(km)"
        '
        'ltotalafstand
        '
        Me.ltotalafstand.AutoSize = True
        Me.ltotalafstand.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ltotalafstand.Location = New System.Drawing.Point(701, 576)
        Me.ltotalafstand.Name = "ltotalafstand"
        Me.ltotalafstand.Size = New System.Drawing.Size(137, 25)
        Me.ltotalafstand.TabIndex = 524
        Me.ltotalafstand.Text = "Total Distance"
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 530)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 44)
        Me.Button1.TabIndex = 562
        Me.Button1.Text = "PRINT"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'buttonsurveystarted
        '
        Me.buttonsurveystarted.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.buttonsurveystarted.Location = New System.Drawing.Point(241, 541)
        Me.buttonsurveystarted.Name = "buttonsurveystarted"
        Me.buttonsurveystarted.Size = New System.Drawing.Size(134, 70)
        Me.buttonsurveystarted.TabIndex = 559
        Me.buttonsurveystarted.Text = "Start Survey"
        Me.buttonsurveystarted.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb5km)
        Me.GroupBox1.Controls.Add(Me.rb2km)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.tVASegment)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(1183, 190)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 177)
        Me.GroupBox1.TabIndex = 546
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Assessment Segment Length"
        Me.GroupBox1.Visible = False
        '
        'rb2km
        '
        Me.rb2km.AutoSize = True
        Me.rb2km.Checked = True
        Me.rb2km.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb2km.ForeColor = System.Drawing.Color.Black
        Me.rb2km.Location = New System.Drawing.Point(18, 19)
        Me.rb2km.Name = "rb2km"
        Me.rb2km.Size = New System.Drawing.Size(209, 17)
        Me.rb2km.TabIndex = 104
        Me.rb2km.TabStop = True
        Me.rb2km.Text = "2 km (Urban, Peri-urban and Freeways)"
        Me.rb2km.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 62)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(135, 19)
        Me.Label21.TabIndex = 291
        Me.Label21.Text = "Segment Length"
        Me.Label21.Visible = False
        '
        'tVASegment
        '
        Me.tVASegment.Enabled = False
        Me.tVASegment.Location = New System.Drawing.Point(47, 145)
        Me.tVASegment.Name = "tVASegment"
        Me.tVASegment.Size = New System.Drawing.Size(71, 20)
        Me.tVASegment.TabIndex = 290
        Me.tVASegment.Text = "2"
        Me.tVASegment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tVASegment.Visible = False
        '
        'butreset
        '
        Me.butreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butreset.Location = New System.Drawing.Point(6, 580)
        Me.butreset.Name = "butreset"
        Me.butreset.Size = New System.Drawing.Size(79, 44)
        Me.butreset.TabIndex = 521
        Me.butreset.Text = "RESET"
        Me.butreset.UseVisualStyleBackColor = False
        '
        'bdefd3
        '
        Me.bdefd3.Location = New System.Drawing.Point(370, 702)
        Me.bdefd3.Name = "bdefd3"
        Me.bdefd3.Size = New System.Drawing.Size(28, 28)
        Me.bdefd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd3.TabIndex = 542
        Me.bdefd3.TabStop = False
        Me.bdefd3.Visible = False
        '
        'bdefd2
        '
        Me.bdefd2.Location = New System.Drawing.Point(338, 702)
        Me.bdefd2.Name = "bdefd2"
        Me.bdefd2.Size = New System.Drawing.Size(28, 28)
        Me.bdefd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd2.TabIndex = 543
        Me.bdefd2.TabStop = False
        Me.bdefd2.Visible = False
        '
        'bdefd5
        '
        Me.bdefd5.Location = New System.Drawing.Point(434, 702)
        Me.bdefd5.Name = "bdefd5"
        Me.bdefd5.Size = New System.Drawing.Size(28, 28)
        Me.bdefd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd5.TabIndex = 544
        Me.bdefd5.TabStop = False
        Me.bdefd5.Visible = False
        '
        'bdefd4
        '
        Me.bdefd4.Location = New System.Drawing.Point(402, 702)
        Me.bdefd4.Name = "bdefd4"
        Me.bdefd4.Size = New System.Drawing.Size(28, 28)
        Me.bdefd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd4.TabIndex = 545
        Me.bdefd4.TabStop = False
        Me.bdefd4.Visible = False
        '
        'bdefe1
        '
        Me.bdefe1.Location = New System.Drawing.Point(639, 702)
        Me.bdefe1.Name = "bdefe1"
        Me.bdefe1.Size = New System.Drawing.Size(28, 28)
        Me.bdefe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe1.TabIndex = 552
        Me.bdefe1.TabStop = False
        Me.bdefe1.Visible = False
        '
        'bdefe3
        '
        Me.bdefe3.Location = New System.Drawing.Point(703, 702)
        Me.bdefe3.Name = "bdefe3"
        Me.bdefe3.Size = New System.Drawing.Size(28, 28)
        Me.bdefe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe3.TabIndex = 553
        Me.bdefe3.TabStop = False
        Me.bdefe3.Visible = False
        '
        'bdefe2
        '
        Me.bdefe2.Location = New System.Drawing.Point(671, 702)
        Me.bdefe2.Name = "bdefe2"
        Me.bdefe2.Size = New System.Drawing.Size(28, 28)
        Me.bdefe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe2.TabIndex = 554
        Me.bdefe2.TabStop = False
        Me.bdefe2.Visible = False
        '
        'bdefe5
        '
        Me.bdefe5.Location = New System.Drawing.Point(767, 702)
        Me.bdefe5.Name = "bdefe5"
        Me.bdefe5.Size = New System.Drawing.Size(28, 28)
        Me.bdefe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe5.TabIndex = 555
        Me.bdefe5.TabStop = False
        Me.bdefe5.Visible = False
        '
        'bdefe4
        '
        Me.bdefe4.Location = New System.Drawing.Point(735, 702)
        Me.bdefe4.Name = "bdefe4"
        Me.bdefe4.Size = New System.Drawing.Size(28, 28)
        Me.bdefe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefe4.TabIndex = 556
        Me.bdefe4.TabStop = False
        Me.bdefe4.Visible = False
        '
        'butsdd1
        '
        Me.butsdd1.Location = New System.Drawing.Point(304, 666)
        Me.butsdd1.Name = "butsdd1"
        Me.butsdd1.Size = New System.Drawing.Size(30, 30)
        Me.butsdd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd1.TabIndex = 525
        Me.butsdd1.TabStop = False
        Me.butsdd1.Visible = False
        '
        'bdefd1
        '
        Me.bdefd1.Location = New System.Drawing.Point(306, 702)
        Me.bdefd1.Name = "bdefd1"
        Me.bdefd1.Size = New System.Drawing.Size(28, 28)
        Me.bdefd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bdefd1.TabIndex = 541
        Me.bdefd1.TabStop = False
        Me.bdefd1.Visible = False
        '
        'butsdd3
        '
        Me.butsdd3.Location = New System.Drawing.Point(374, 665)
        Me.butsdd3.Name = "butsdd3"
        Me.butsdd3.Size = New System.Drawing.Size(30, 30)
        Me.butsdd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd3.TabIndex = 526
        Me.butsdd3.TabStop = False
        Me.butsdd3.Visible = False
        '
        'butsde5
        '
        Me.butsde5.Location = New System.Drawing.Point(684, 667)
        Me.butsde5.Name = "butsde5"
        Me.butsde5.Size = New System.Drawing.Size(30, 30)
        Me.butsde5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde5.TabIndex = 533
        Me.butsde5.TabStop = False
        Me.butsde5.Visible = False
        '
        'bcrd0
        '
        Me.bcrd0.Location = New System.Drawing.Point(199, 742)
        Me.bcrd0.Name = "bcrd0"
        Me.bcrd0.Size = New System.Drawing.Size(28, 28)
        Me.bcrd0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd0.TabIndex = 535
        Me.bcrd0.TabStop = False
        Me.bcrd0.Visible = False
        '
        'bcrd1
        '
        Me.bcrd1.Location = New System.Drawing.Point(230, 742)
        Me.bcrd1.Name = "bcrd1"
        Me.bcrd1.Size = New System.Drawing.Size(28, 28)
        Me.bcrd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd1.TabIndex = 536
        Me.bcrd1.TabStop = False
        Me.bcrd1.Visible = False
        '
        'bcrd3
        '
        Me.bcrd3.Location = New System.Drawing.Point(294, 742)
        Me.bcrd3.Name = "bcrd3"
        Me.bcrd3.Size = New System.Drawing.Size(28, 28)
        Me.bcrd3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd3.TabIndex = 537
        Me.bcrd3.TabStop = False
        Me.bcrd3.Visible = False
        '
        'bcrd2
        '
        Me.bcrd2.Location = New System.Drawing.Point(262, 742)
        Me.bcrd2.Name = "bcrd2"
        Me.bcrd2.Size = New System.Drawing.Size(28, 28)
        Me.bcrd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd2.TabIndex = 538
        Me.bcrd2.TabStop = False
        Me.bcrd2.Visible = False
        '
        'bcrd4
        '
        Me.bcrd4.Location = New System.Drawing.Point(326, 742)
        Me.bcrd4.Name = "bcrd4"
        Me.bcrd4.Size = New System.Drawing.Size(28, 28)
        Me.bcrd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd4.TabIndex = 540
        Me.bcrd4.TabStop = False
        Me.bcrd4.Visible = False
        '
        'bcre1
        '
        Me.bcre1.Location = New System.Drawing.Point(563, 742)
        Me.bcre1.Name = "bcre1"
        Me.bcre1.Size = New System.Drawing.Size(28, 28)
        Me.bcre1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre1.TabIndex = 547
        Me.bcre1.TabStop = False
        Me.bcre1.Visible = False
        '
        'bcre2
        '
        Me.bcre2.Location = New System.Drawing.Point(595, 742)
        Me.bcre2.Name = "bcre2"
        Me.bcre2.Size = New System.Drawing.Size(28, 28)
        Me.bcre2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre2.TabIndex = 549
        Me.bcre2.TabStop = False
        Me.bcre2.Visible = False
        '
        'butsde1
        '
        Me.butsde1.Location = New System.Drawing.Point(542, 666)
        Me.butsde1.Name = "butsde1"
        Me.butsde1.Size = New System.Drawing.Size(30, 30)
        Me.butsde1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde1.TabIndex = 530
        Me.butsde1.TabStop = False
        Me.butsde1.Visible = False
        '
        'butsdd5
        '
        Me.butsdd5.Location = New System.Drawing.Point(443, 666)
        Me.butsdd5.Name = "butsdd5"
        Me.butsdd5.Size = New System.Drawing.Size(30, 30)
        Me.butsdd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd5.TabIndex = 528
        Me.butsdd5.TabStop = False
        Me.butsdd5.Visible = False
        '
        'butsdd4
        '
        Me.butsdd4.Location = New System.Drawing.Point(407, 665)
        Me.butsdd4.Name = "butsdd4"
        Me.butsdd4.Size = New System.Drawing.Size(30, 30)
        Me.butsdd4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd4.TabIndex = 529
        Me.butsdd4.TabStop = False
        Me.butsdd4.Visible = False
        '
        'butsde4
        '
        Me.butsde4.Location = New System.Drawing.Point(648, 666)
        Me.butsde4.Name = "butsde4"
        Me.butsde4.Size = New System.Drawing.Size(30, 30)
        Me.butsde4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde4.TabIndex = 534
        Me.butsde4.TabStop = False
        Me.butsde4.Visible = False
        '
        'bcre3
        '
        Me.bcre3.Location = New System.Drawing.Point(627, 742)
        Me.bcre3.Name = "bcre3"
        Me.bcre3.Size = New System.Drawing.Size(28, 28)
        Me.bcre3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre3.TabIndex = 548
        Me.bcre3.TabStop = False
        Me.bcre3.Visible = False
        '
        'butsdd2
        '
        Me.butsdd2.Location = New System.Drawing.Point(337, 665)
        Me.butsdd2.Name = "butsdd2"
        Me.butsdd2.Size = New System.Drawing.Size(30, 30)
        Me.butsdd2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsdd2.TabIndex = 527
        Me.butsdd2.TabStop = False
        Me.butsdd2.Visible = False
        '
        'bcre5
        '
        Me.bcre5.Location = New System.Drawing.Point(691, 742)
        Me.bcre5.Name = "bcre5"
        Me.bcre5.Size = New System.Drawing.Size(28, 28)
        Me.bcre5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre5.TabIndex = 550
        Me.bcre5.TabStop = False
        Me.bcre5.Visible = False
        '
        'bcre4
        '
        Me.bcre4.Location = New System.Drawing.Point(659, 742)
        Me.bcre4.Name = "bcre4"
        Me.bcre4.Size = New System.Drawing.Size(28, 28)
        Me.bcre4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcre4.TabIndex = 551
        Me.bcre4.TabStop = False
        Me.bcre4.Visible = False
        '
        'butsde3
        '
        Me.butsde3.Location = New System.Drawing.Point(614, 667)
        Me.butsde3.Name = "butsde3"
        Me.butsde3.Size = New System.Drawing.Size(30, 30)
        Me.butsde3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde3.TabIndex = 531
        Me.butsde3.TabStop = False
        Me.butsde3.Visible = False
        '
        'bcrd5
        '
        Me.bcrd5.Location = New System.Drawing.Point(358, 742)
        Me.bcrd5.Name = "bcrd5"
        Me.bcrd5.Size = New System.Drawing.Size(28, 28)
        Me.bcrd5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bcrd5.TabIndex = 539
        Me.bcrd5.TabStop = False
        Me.bcrd5.Visible = False
        '
        'butsde2
        '
        Me.butsde2.Location = New System.Drawing.Point(578, 666)
        Me.butsde2.Name = "butsde2"
        Me.butsde2.Size = New System.Drawing.Size(30, 30)
        Me.butsde2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.butsde2.TabIndex = 532
        Me.butsde2.TabStop = False
        Me.butsde2.Visible = False
        '
        'fQUARETRA9E
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 634)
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
        Me.Controls.Add(Me.bdefd1)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ButPhoto)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListLinks)
        Me.Controls.Add(Me.butsdd3)
        Me.Controls.Add(Me.butsde5)
        Me.Controls.Add(Me.bcrd0)
        Me.Controls.Add(Me.bcrd1)
        Me.Controls.Add(Me.bcrd3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.bcrd2)
        Me.Controls.Add(Me.bcrd4)
        Me.Controls.Add(Me.bcre1)
        Me.Controls.Add(Me.bcre2)
        Me.Controls.Add(Me.butsde1)
        Me.Controls.Add(Me.butsdd5)
        Me.Controls.Add(Me.butsdd4)
        Me.Controls.Add(Me.butsde4)
        Me.Controls.Add(Me.bcre3)
        Me.Controls.Add(Me.butsdd2)
        Me.Controls.Add(Me.bcre5)
        Me.Controls.Add(Me.bcre4)
        Me.Controls.Add(Me.butsde3)
        Me.Controls.Add(Me.bcrd5)
        Me.Controls.Add(Me.butsde2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.pichelpbut)
        Me.Controls.Add(Me.butAbout)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.toutfilename)
        Me.Controls.Add(Me.butSave)
        Me.Controls.Add(Me.butExit)
        Me.Controls.Add(Me.wVCI)
        Me.Controls.Add(Me.tStatus)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.ltotalafstand)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.buttonsurveystarted)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.butreset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fQUARETRA9E"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VISUAL ASSESSMENT : UNPAVED ROADS"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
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
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf16e4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.bf11d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10e5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10e2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10e3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10e1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9E4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9E5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9E3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9E1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8E4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8E5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8E3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8E1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf15d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf14d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf13d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf11d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9D0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf12d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10d0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bf10d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8D0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9D5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF9D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8D5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butF8D1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.Pavement.ResumeLayout(False)
        Me.Pavement.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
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
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.wVCI.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.bdefd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefe5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefe4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdefd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsde5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcrd0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcrd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcrd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcrd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcrd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcre1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcre2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsde1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsde4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcre3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsdd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcre5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcre4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsde3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcrd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butsde2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
