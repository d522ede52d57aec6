Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA9B))
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(556, 581)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(142, 20)
        Me.Label43.TabIndex = 504
        Me.Label43.Text = "Total Distance(km)"
        Me.ltotalafstand.AutoSize = True
        Me.ltotalafstand.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ltotalafstand.Location = New System.Drawing.Point(707, 579)
        Me.ltotalafstand.Name = "ltotalafstand"
        Me.ltotalafstand.Size = New System.Drawing.Size(137, 25)
        Me.ltotalafstand.TabIndex = 470
        Me.ltotalafstand.Text = "Total Distance"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb5km)
        Me.GroupBox1.Controls.Add(Me.rb2km)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.tVASegment)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(1189, 193)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 177)
        Me.GroupBox1.TabIndex = 492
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
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(121, 19)
        Me.Label40.TabIndex = 130
        Me.Label40.Text = "GPS Time(sec)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 19)
        Me.Label39.TabIndex = 129
        Me.Label39.Text = "LON"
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
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(6, 110)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 19)
        Me.Label38.TabIndex = 128
        Me.Label38.Text = "Elevation"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 19)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "LAT"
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
        'lgpsstring
        '
        Me.lgpsstring.AutoSize = True
        Me.lgpsstring.Location = New System.Drawing.Point(7, 170)
        Me.lgpsstring.Name = "lgpsstring"
        Me.lgpsstring.Size = New System.Drawing.Size(121, 16)
        Me.lgpsstring.TabIndex = 5
        Me.lgpsstring.Text = "Awaiting GPS Input"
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
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 533)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 44)
        Me.Button1.TabIndex = 508
        Me.Button1.Text = "PRINT"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'buttonsurveystarted
        '
        Me.buttonsurveystarted.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.buttonsurveystarted.Location = New System.Drawing.Point(247, 544)
        Me.buttonsurveystarted.Name = "buttonsurveystarted"
        Me.buttonsurveystarted.Size = New System.Drawing.Size(134, 70)
        Me.buttonsurveystarted.TabIndex = 505
        Me.buttonsurveystarted.Text = "Start Survey"
        Me.buttonsurveystarted.UseVisualStyleBackColor = True
        '
        'butreset
        '
        Me.butreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butreset.Location = New System.Drawing.Point(12, 583)
        Me.butreset.Name = "butreset"
        Me.butreset.Size = New System.Drawing.Size(79, 44)
        Me.butreset.TabIndex = 467
        Me.butreset.Text = "RESET"
        Me.butreset.UseVisualStyleBackColor = False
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
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(839, 215)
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
        Me.Label95.Location = New System.Drawing.Point(839, 125)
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
        Me.Label96.Location = New System.Drawing.Point(227, 56)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(67, 18)
        Me.Label96.TabIndex = 414
        Me.Label96.Text = "Problem"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(839, 41)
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
        Me.Label100.Location = New System.Drawing.Point(140, 288)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(154, 18)
        Me.Label100.TabIndex = 410
        Me.Label100.Text = "Shoulders (Unpaved)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(163, 198)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(131, 18)
        Me.Label101.TabIndex = 409
        Me.Label101.Text = "Surface Drainage"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(172, 112)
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
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Label57.Font = New System.Drawing.Font("Arial", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(693, 55)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(28, 28)
        Me.Button36.TabIndex = 488
        Me.Button36.Text = "?"
        Me.Button36.UseVisualStyleBackColor = False
        Me.Button36.Visible = False
        '
        'tAttentionOther
        '
        Me.tAttentionOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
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
        'llat
        '
        Me.llat.AutoSize = True
        Me.llat.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.llat.ForeColor = System.Drawing.Color.Black
        Me.llat.Location = New System.Drawing.Point(133, 58)
        Me.llat.Name = "llat"
        Me.llat.Size = New System.Drawing.Size(98, 19)
        Me.llat.TabIndex = 124
        Me.llat.Text = "gps latitude"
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
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(764, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(318, 180)
        Me.GroupBox2.TabIndex = 123
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current GPS Position"
        '
        'lelev
        '
        Me.lelev.AutoSize = True
        Me.lelev.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lelev.ForeColor = System.Drawing.Color.Black
        Me.lelev.Location = New System.Drawing.Point(133, 110)
        Me.lelev.Name = "lelev"
        Me.lelev.Size = New System.Drawing.Size(111, 19)
        Me.lelev.TabIndex = 126
        Me.lelev.Text = "gps elevation"
        '
        'llon
        '
        Me.llon.AutoSize = True
        Me.llon.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.llon.ForeColor = System.Drawing.Color.Black
        Me.llon.Location = New System.Drawing.Point(133, 84)
        Me.llon.Name = "llon"
        Me.llon.Size = New System.Drawing.Size(114, 19)
        Me.llon.TabIndex = 125
        Me.llon.Text = "gps longitude"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Azure
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.Label99)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.Button29)
        Me.TabPage4.Controls.Add(Me.Label85)
        Me.TabPage4.Controls.Add(Me.Button31)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.Button34)
        Me.TabPage4.Controls.Add(Me.Button33)
        Me.TabPage4.Controls.Add(Me.Button32)
        Me.TabPage4.Controls.Add(Me.Label104)
        Me.TabPage4.Controls.Add(Me.Label103)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.Label94)
        Me.TabPage4.Controls.Add(Me.Label95)
        Me.TabPage4.Controls.Add(Me.Label96)
        Me.TabPage4.Controls.Add(Me.Label97)
        Me.TabPage4.Controls.Add(Me.Label100)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "  FUNCTIONAL  "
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
        Me.GroupBox17.Location = New System.Drawing.Point(306, 357)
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
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(227, 456)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(67, 18)
        Me.Label99.TabIndex = 525
        Me.Label99.Text = "Problem"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.rbSH0)
        Me.GroupBox16.Controls.Add(Me.rbSH5)
        Me.GroupBox16.Controls.Add(Me.rbSH4)
        Me.GroupBox16.Controls.Add(Me.rbSH3)
        Me.GroupBox16.Controls.Add(Me.rbSH2)
        Me.GroupBox16.Controls.Add(Me.rbSH1)
        Me.GroupBox16.Controls.Add(Me.cbSH5)
        Me.GroupBox16.Controls.Add(Me.cbSH1)
        Me.GroupBox16.Controls.Add(Me.cbSH4)
        Me.GroupBox16.Controls.Add(Me.cbSH3)
        Me.GroupBox16.Controls.Add(Me.cbSH2)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.GroupBox16.Location = New System.Drawing.Point(308, 268)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(491, 83)
        Me.GroupBox16.TabIndex = 524
        Me.GroupBox16.TabStop = False
        '
        'rbSH0
        '
        Me.rbSH0.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSH0.AutoSize = True
        Me.rbSH0.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSH0.Checked = True
    End Sub

End Class
