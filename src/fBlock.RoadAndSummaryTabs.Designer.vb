Partial Class fBlock
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fBlock))
        '
        'butsfe1
        '
        Me.butsfe1.Image = CType(resources.GetObject("butsfe1.Image"), System.Drawing.Image)
        Me.butsfe1.Location = New System.Drawing.Point(714, 299)
        Me.butsfe1.Name = "butsfe1"
        Me.butsfe1.Size = New System.Drawing.Size(30, 30)
        Me.butsfe1.TabIndex = 76
        Me.butsfe1.TabStop = False
        '
        'butsfd4
        '
        Me.butsfd4.Image = CType(resources.GetObject("butsfd4.Image"), System.Drawing.Image)
        Me.butsfd4.Location = New System.Drawing.Point(506, 299)
        Me.butsfd4.Name = "butsfd4"
        Me.butsfd4.Size = New System.Drawing.Size(30, 30)
        Me.butsfd4.TabIndex = 75
        Me.butsfd4.TabStop = False
        '
        'butsfd5
        '
        Me.butsfd5.Image = CType(resources.GetObject("butsfd5.Image"), System.Drawing.Image)
        Me.butsfd5.Location = New System.Drawing.Point(555, 299)
        Me.butsfd5.Name = "butsfd5"
        Me.butsfd5.Size = New System.Drawing.Size(30, 30)
        Me.butsfd5.TabIndex = 74
        Me.butsfd5.TabStop = False
        '
        'butsfd2
        '
        Me.butsfd2.Image = CType(resources.GetObject("butsfd2.Image"), System.Drawing.Image)
        Me.butsfd2.Location = New System.Drawing.Point(419, 299)
        Me.butsfd2.Name = "butsfd2"
        Me.butsfd2.Size = New System.Drawing.Size(30, 30)
        Me.butsfd2.TabIndex = 73
        Me.butsfd2.TabStop = False
        '
        'butsfd3
        '
        Me.butsfd3.Image = CType(resources.GetObject("butsfd3.Image"), System.Drawing.Image)
        Me.butsfd3.Location = New System.Drawing.Point(464, 299)
        Me.butsfd3.Name = "butsfd3"
        Me.butsfd3.Size = New System.Drawing.Size(30, 30)
        Me.butsfd3.TabIndex = 72
        Me.butsfd3.TabStop = False
        '
        'butsfd1
        '
        Me.butsfd1.Image = CType(resources.GetObject("butsfd1.Image"), System.Drawing.Image)
        Me.butsfd1.Location = New System.Drawing.Point(374, 299)
        Me.butsfd1.Name = "butsfd1"
        Me.butsfd1.Size = New System.Drawing.Size(30, 30)
        Me.butsfd1.TabIndex = 71
        Me.butsfd1.TabStop = False
        '
        'butsfd0
        '
        Me.butsfd0.Image = CType(resources.GetObject("butsfd0.Image"), System.Drawing.Image)
        Me.butsfd0.Location = New System.Drawing.Point(305, 299)
        Me.butsfd0.Name = "butsfd0"
        Me.butsfd0.Size = New System.Drawing.Size(30, 30)
        Me.butsfd0.TabIndex = 70
        Me.butsfd0.TabStop = False
        '
        'butsbfe2
        '
        Me.butsbfe2.Image = CType(resources.GetObject("butsbfe2.Image"), System.Drawing.Image)
        Me.butsbfe2.Location = New System.Drawing.Point(1766, 112)
        Me.butsbfe2.Name = "butsbfe2"
        Me.butsbfe2.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe2.TabIndex = 111
        Me.butsbfe2.TabStop = False
        '
        'butsbfe1
        '
        Me.butsbfe1.Image = CType(resources.GetObject("butsbfe1.Image"), System.Drawing.Image)
        Me.butsbfe1.Location = New System.Drawing.Point(1721, 112)
        Me.butsbfe1.Name = "butsbfe1"
        Me.butsbfe1.Size = New System.Drawing.Size(30, 30)
        Me.butsbfe1.TabIndex = 109
        Me.butsbfe1.TabStop = False
        '
        'butsbfd4
        '
        Me.butsbfd4.Image = CType(resources.GetObject("butsbfd4.Image"), System.Drawing.Image)
        Me.butsbfd4.Location = New System.Drawing.Point(1340, 268)
        Me.butsbfd4.Name = "butsbfd4"
        Me.butsbfd4.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd4.TabIndex = 108
        Me.butsbfd4.TabStop = False
        '
        'butsbfd5
        '
        Me.butsbfd5.Image = CType(resources.GetObject("butsbfd5.Image"), System.Drawing.Image)
        Me.butsbfd5.Location = New System.Drawing.Point(1387, 268)
        Me.butsbfd5.Name = "butsbfd5"
        Me.butsbfd5.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd5.TabIndex = 107
        Me.butsbfd5.TabStop = False
        '
        'butsbfd2
        '
        Me.butsbfd2.Image = CType(resources.GetObject("butsbfd2.Image"), System.Drawing.Image)
        Me.butsbfd2.Location = New System.Drawing.Point(1246, 268)
        Me.butsbfd2.Name = "butsbfd2"
        Me.butsbfd2.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd2.TabIndex = 106
        Me.butsbfd2.TabStop = False
        '
        'butsbfd3
        '
        Me.butsbfd3.Image = CType(resources.GetObject("butsbfd3.Image"), System.Drawing.Image)
        Me.butsbfd3.Location = New System.Drawing.Point(1293, 268)
        Me.butsbfd3.Name = "butsbfd3"
        Me.butsbfd3.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd3.TabIndex = 105
        Me.butsbfd3.TabStop = False
        '
        'butsbfd1
        '
        Me.butsbfd1.Image = CType(resources.GetObject("butsbfd1.Image"), System.Drawing.Image)
        Me.butsbfd1.Location = New System.Drawing.Point(1199, 268)
        Me.butsbfd1.Name = "butsbfd1"
        Me.butsbfd1.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd1.TabIndex = 104
        Me.butsbfd1.TabStop = False
        '
        'butsbfd0
        '
        Me.butsbfd0.Image = CType(resources.GetObject("butsbfd0.Image"), System.Drawing.Image)
        Me.butsbfd0.Location = New System.Drawing.Point(1152, 268)
        Me.butsbfd0.Name = "butsbfd0"
        Me.butsbfd0.Size = New System.Drawing.Size(30, 30)
        Me.butsbfd0.TabIndex = 103
        Me.butsbfd0.TabStop = False
        '
        'butsale4
        '
        Me.butsale4.Image = CType(resources.GetObject("butsale4.Image"), System.Drawing.Image)
        Me.butsale4.Location = New System.Drawing.Point(1316, 391)
        Me.butsale4.Name = "butsale4"
        Me.butsale4.Size = New System.Drawing.Size(30, 30)
        Me.butsale4.TabIndex = 102
        Me.butsale4.TabStop = False
        Me.butsale4.Visible = False
        '
        'butsale5
        '
        Me.butsale5.Image = CType(resources.GetObject("butsale5.Image"), System.Drawing.Image)
        Me.butsale5.Location = New System.Drawing.Point(1366, 391)
        Me.butsale5.Name = "butsale5"
        Me.butsale5.Size = New System.Drawing.Size(30, 30)
        Me.butsale5.TabIndex = 101
        Me.butsale5.TabStop = False
        Me.butsale5.Visible = False
        '
        'butsale2
        '
        Me.butsale2.Image = CType(resources.GetObject("butsale2.Image"), System.Drawing.Image)
        Me.butsale2.Location = New System.Drawing.Point(1223, 391)
        Me.butsale2.Name = "butsale2"
        Me.butsale2.Size = New System.Drawing.Size(30, 30)
        Me.butsale2.TabIndex = 100
        Me.butsale2.TabStop = False
        Me.butsale2.Visible = False
        '
        'butsale3
        '
        Me.butsale3.Image = CType(resources.GetObject("butsale3.Image"), System.Drawing.Image)
        Me.butsale3.Location = New System.Drawing.Point(1269, 391)
        Me.butsale3.Name = "butsale3"
        Me.butsale3.Size = New System.Drawing.Size(30, 30)
        Me.butsale3.TabIndex = 99
        Me.butsale3.TabStop = False
        Me.butsale3.Visible = False
        '
        'butsale1
        '
        Me.butsale1.Image = CType(resources.GetObject("butsale1.Image"), System.Drawing.Image)
        Me.butsale1.Location = New System.Drawing.Point(1178, 391)
        Me.butsale1.Name = "butsale1"
        Me.butsale1.Size = New System.Drawing.Size(30, 30)
        Me.butsale1.TabIndex = 98
        Me.butsale1.TabStop = False
        Me.butsale1.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(-16, 83)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(182, 49)
        Me.ListBox4.TabIndex = 568
        Me.ListBox4.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(14, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1109, 525)
        Me.TabControl1.TabIndex = 516
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Controls.Add(Me.tShoulderType)
        Me.TabPage1.Controls.Add(Me.Label108)
        Me.TabPage1.Controls.Add(Me.tLinkPCode)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.tSurfType)
        Me.TabPage1.Controls.Add(Me.tREndDesc)
        Me.TabPage1.Controls.Add(Me.tRStartDesc)
        Me.TabPage1.Controls.Add(Me.Label98)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Label91)
        Me.TabPage1.Controls.Add(Me.ButPrevLink)
        Me.TabPage1.Controls.Add(Me.ButNextLink)
        Me.TabPage1.Controls.Add(Me.Label90)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.tLink)
        Me.TabPage1.Controls.Add(Me.tLM)
        Me.TabPage1.Controls.Add(Me.tDistrict)
        Me.TabPage1.Controls.Add(Me.butGUI)
        Me.TabPage1.Controls.Add(Me.tVillageName)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.tRoadName)
        Me.TabPage1.Controls.Add(Me.lRoadName)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.tShoulderWidth)
        Me.TabPage1.Controls.Add(Me.tRoadWidth)
        Me.TabPage1.Controls.Add(Me.lDate)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.tAssessor)
        Me.TabPage1.Controls.Add(Me.tEndDesc)
        Me.TabPage1.Controls.Add(Me.tEndkm)
        Me.TabPage1.Controls.Add(Me.tStartDesc)
        Me.TabPage1.Controls.Add(Me.tRoadNo)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.tStartkm)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label300)
        Me.TabPage1.Controls.Add(Me.Label2000)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ROAD"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(10, 230)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(243, 29)
        Me.Label109.TabIndex = 452
        Me.Label109.Text = "LINK INFORMATION"
        '
        'tShoulderType
        '
        Me.tShoulderType.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tShoulderType.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tShoulderType.Location = New System.Drawing.Point(868, 431)
        Me.tShoulderType.Name = "tShoulderType"
        Me.tShoulderType.Size = New System.Drawing.Size(140, 23)
        Me.tShoulderType.TabIndex = 451
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(733, 433)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(120, 19)
        Me.Label108.TabIndex = 450
        Me.Label108.Text = "Shoulder Type"
        '
        'tLinkPCode
        '
        Me.tLinkPCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tLinkPCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLinkPCode.Location = New System.Drawing.Point(677, 307)
        Me.tLinkPCode.Name = "tLinkPCode"
        Me.tLinkPCode.Size = New System.Drawing.Size(100, 23)
        Me.tLinkPCode.TabIndex = 449
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(516, 307)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(155, 19)
        Me.Label107.TabIndex = 448
        Me.Label107.Text = "Link Problem Code"
        '
        'tSurfType
        '
        Me.tSurfType.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tSurfType.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tSurfType.Location = New System.Drawing.Point(868, 390)
        Me.tSurfType.Name = "tSurfType"
        Me.tSurfType.Size = New System.Drawing.Size(140, 23)
        Me.tSurfType.TabIndex = 447
        '
        'tREndDesc
        '
        Me.tREndDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tREndDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tREndDesc.Location = New System.Drawing.Point(823, 96)
        Me.tREndDesc.Name = "tREndDesc"
        Me.tREndDesc.Size = New System.Drawing.Size(226, 23)
        Me.tREndDesc.TabIndex = 446
        '
        'tRStartDesc
        '
        Me.tRStartDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRStartDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tRStartDesc.Location = New System.Drawing.Point(519, 96)
        Me.tRStartDesc.Name = "tRStartDesc"
        Me.tRStartDesc.Size = New System.Drawing.Size(182, 23)
        Me.tRStartDesc.TabIndex = 445
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(729, 98)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(83, 19)
        Me.Label98.TabIndex = 444
        Me.Label98.Text = "End Desc"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(421, 98)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(88, 19)
        Me.Label106.TabIndex = 443
        Me.Label106.Text = "Start Desc"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(6, 12)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(256, 29)
        Me.Label91.TabIndex = 442
        Me.Label91.Text = "ROAD INFORMATION"
        '
        'ButPrevLink
        '
        Me.ButPrevLink.Enabled = False
        Me.ButPrevLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPrevLink.Location = New System.Drawing.Point(208, 277)
        Me.ButPrevLink.Name = "ButPrevLink"
        Me.ButPrevLink.Size = New System.Drawing.Size(129, 40)
        Me.ButPrevLink.TabIndex = 441
        Me.ButPrevLink.Text = "PREV LINK"
        Me.ButPrevLink.UseVisualStyleBackColor = True
        '
        'ButNextLink
        '
        Me.ButNextLink.Enabled = False
        Me.ButNextLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButNextLink.Location = New System.Drawing.Point(208, 323)
        Me.ButNextLink.Name = "ButNextLink"
        Me.ButNextLink.Size = New System.Drawing.Size(129, 40)
        Me.ButNextLink.TabIndex = 440
        Me.ButNextLink.Text = "NEXT LINK"
        Me.ButNextLink.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(11, 309)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 19)
        Me.Label90.TabIndex = 390
        Me.Label90.Text = "Link"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(7, 98)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 19)
        Me.Label35.TabIndex = 389
        Me.Label35.Text = "LM"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(7, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 19)
        Me.Label22.TabIndex = 388
        Me.Label22.Text = "District"
        '
        'tLink
        '
        Me.tLink.AutoSize = True
        Me.tLink.BackColor = System.Drawing.Color.Transparent
        Me.tLink.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLink.ForeColor = System.Drawing.Color.Red
        Me.tLink.Location = New System.Drawing.Point(73, 309)
        Me.tLink.Name = "tLink"
        Me.tLink.Size = New System.Drawing.Size(106, 19)
        Me.tLink.TabIndex = 387
        Me.tLink.Text = "Not Selected"
        '
        'tLM
        '
        Me.tLM.AutoSize = True
        Me.tLM.BackColor = System.Drawing.Color.Transparent
        Me.tLM.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLM.ForeColor = System.Drawing.Color.Red
        Me.tLM.Location = New System.Drawing.Point(120, 98)
        Me.tLM.Name = "tLM"
        Me.tLM.Size = New System.Drawing.Size(106, 19)
        Me.tLM.TabIndex = 386
        Me.tLM.Text = "Not Selected"
        '
        'tDistrict
        '
        Me.tDistrict.AutoSize = True
        Me.tDistrict.BackColor = System.Drawing.Color.Transparent
        Me.tDistrict.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tDistrict.ForeColor = System.Drawing.Color.Red
        Me.tDistrict.Location = New System.Drawing.Point(120, 59)
        Me.tDistrict.Name = "tDistrict"
        Me.tDistrict.Size = New System.Drawing.Size(106, 19)
        Me.tDistrict.TabIndex = 385
        Me.tDistrict.Text = "Not Selected"
        '
        'butGUI
        '
        Me.butGUI.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butGUI.Location = New System.Drawing.Point(345, 277)
        Me.butGUI.Name = "butGUI"
        Me.butGUI.Size = New System.Drawing.Size(114, 85)
        Me.butGUI.TabIndex = 384
        Me.butGUI.Text = "GRAPHICAL INTERFACE"
        Me.butGUI.UseVisualStyleBackColor = True
        '
        'tVillageName
        '
        Me.tVillageName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tVillageName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tVillageName.Location = New System.Drawing.Point(124, 137)
        Me.tVillageName.Name = "tVillageName"
        Me.tVillageName.Size = New System.Drawing.Size(244, 23)
        Me.tVillageName.TabIndex = 380
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(9, 139)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(108, 19)
        Me.Label47.TabIndex = 379
        Me.Label47.Text = "Village Name"
        '
        'tRoadName
        '
        Me.tRoadName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tRoadName.Location = New System.Drawing.Point(823, 57)
        Me.tRoadName.Name = "tRoadName"
        Me.tRoadName.Size = New System.Drawing.Size(252, 23)
        Me.tRoadName.TabIndex = 375
        '
        'lRoadName
        '
        Me.lRoadName.AutoSize = True
        Me.lRoadName.BackColor = System.Drawing.Color.Transparent
        Me.lRoadName.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lRoadName.Location = New System.Drawing.Point(708, 59)
        Me.lRoadName.Name = "lRoadName"
        Me.lRoadName.Size = New System.Drawing.Size(104, 19)
        Me.lRoadName.TabIndex = 374
        Me.lRoadName.Text = "ROAD Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(412, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 19)
        Me.Label1.TabIndex = 309
        Me.Label1.Text = "ROAD Code"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(8, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1200, 1)
        Me.Label2.TabIndex = 292
        '
        'tShoulderWidth
        '
        Me.tShoulderWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tShoulderWidth.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tShoulderWidth.Location = New System.Drawing.Point(643, 432)
        Me.tShoulderWidth.Name = "tShoulderWidth"
        Me.tShoulderWidth.Size = New System.Drawing.Size(69, 24)
        Me.tShoulderWidth.TabIndex = 78
        '
        'tRoadWidth
        '
        Me.tRoadWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadWidth.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tRoadWidth.Location = New System.Drawing.Point(643, 391)
        Me.tRoadWidth.Name = "tRoadWidth"
        Me.tRoadWidth.Size = New System.Drawing.Size(69, 24)
        Me.tRoadWidth.TabIndex = 77
        '
        'lDate
        '
        Me.lDate.AutoSize = True
        Me.lDate.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lDate.Location = New System.Drawing.Point(820, 139)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(50, 18)
        Me.lDate.TabIndex = 76
        Me.lDate.Text = "DATE"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(768, 139)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 19)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Date"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(510, 432)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 19)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Shoulder Width"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(539, 392)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 19)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "Road Width"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(428, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 19)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "Assessor"
        '
        'tAssessor
        '
        Me.tAssessor.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAssessor.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tAssessor.Location = New System.Drawing.Point(519, 136)
        Me.tAssessor.Name = "tAssessor"
        Me.tAssessor.Size = New System.Drawing.Size(155, 24)
        Me.tAssessor.TabIndex = 70
        '
        'tEndDesc
        '
        Me.tEndDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tEndDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tEndDesc.Location = New System.Drawing.Point(282, 428)
        Me.tEndDesc.Name = "tEndDesc"
        Me.tEndDesc.Size = New System.Drawing.Size(182, 23)
        Me.tEndDesc.TabIndex = 65
        '
        'tEndkm
        '
        Me.tEndkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tEndkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tEndkm.Location = New System.Drawing.Point(89, 428)
        Me.tEndkm.Name = "tEndkm"
        Me.tEndkm.Size = New System.Drawing.Size(83, 23)
        Me.tEndkm.TabIndex = 64
        '
        'tStartDesc
        '
        Me.tStartDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tStartDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tStartDesc.Location = New System.Drawing.Point(282, 390)
        Me.tStartDesc.Name = "tStartDesc"
        Me.tStartDesc.Size = New System.Drawing.Size(182, 23)
        Me.tStartDesc.TabIndex = 63
        '
        'tRoadNo
        '
        Me.tRoadNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tRoadNo.Location = New System.Drawing.Point(519, 57)
        Me.tRoadNo.Name = "tRoadNo"
        Me.tRoadNo.Size = New System.Drawing.Size(100, 23)
        Me.tRoadNo.TabIndex = 62
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(744, 390)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 19)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "Surface Type"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(182, 428)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 19)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "End Desc"
        '
        'tStartkm
        '
        Me.tStartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tStartkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tStartkm.Location = New System.Drawing.Point(89, 388)
        Me.tStartkm.Name = "tStartkm"
        Me.tStartkm.Size = New System.Drawing.Size(83, 23)
        Me.tStartkm.TabIndex = 45
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 432)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 19)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "End km"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(181, 390)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(88, 19)
        Me.Label300.TabIndex = 39
        Me.Label300.Text = "Start Desc"
        '
        'Label2000
        '
        Me.Label2000.AutoSize = True
        Me.Label2000.BackColor = System.Drawing.Color.Transparent
        Me.Label2000.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label2000.Location = New System.Drawing.Point(10, 390)
        Me.Label2000.Name = "Label2000"
        Me.Label2000.Size = New System.Drawing.Size(72, 19)
        Me.Label2000.TabIndex = 38
        Me.Label2000.Text = "Start km"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.LF53d)
        Me.TabPage4.Controls.Add(Me.bf53d4)
        Me.TabPage4.Controls.Add(Me.bf53d0)
        Me.TabPage4.Controls.Add(Me.bf53d1)
        Me.TabPage4.Controls.Add(Me.bf53d3)
        Me.TabPage4.Controls.Add(Me.bf53d2)
        Me.TabPage4.Controls.Add(Me.bf53d5)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.Label100)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.LF7de)
        Me.TabPage4.Controls.Add(Me.LF17d)
        Me.TabPage4.Controls.Add(Me.LF11de)
        Me.TabPage4.Controls.Add(Me.labF53)
        Me.TabPage4.Controls.Add(Me.LF11d)
        Me.TabPage4.Controls.Add(Me.labF17)
        Me.TabPage4.Controls.Add(Me.LabF11)
        Me.TabPage4.Controls.Add(Me.LF10de)
        Me.TabPage4.Controls.Add(Me.labF10)
        Me.TabPage4.Controls.Add(Me.bf11e1)
        Me.TabPage4.Controls.Add(Me.bf11d4)
        Me.TabPage4.Controls.Add(Me.bf11d5)
        Me.TabPage4.Controls.Add(Me.bf11d2)
        Me.TabPage4.Controls.Add(Me.bf11d3)
        Me.TabPage4.Controls.Add(Me.bf11d1)
        Me.TabPage4.Controls.Add(Me.LF10d)
        Me.TabPage4.Controls.Add(Me.bf11e2)
        Me.TabPage4.Controls.Add(Me.bf11d0)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.bf10d1)
        Me.TabPage4.Controls.Add(Me.bf10d0)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.bf10d4)
        Me.TabPage4.Controls.Add(Me.bf10d5)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.bf10d2)
        Me.TabPage4.Controls.Add(Me.bf10d3)
        Me.TabPage4.Controls.Add(Me.bf10e1)
        Me.TabPage4.Controls.Add(Me.bf10e2)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.bf17d1)
        Me.TabPage4.Controls.Add(Me.bf17d3)
        Me.TabPage4.Controls.Add(Me.bf17d2)
        Me.TabPage4.Controls.Add(Me.bf17d5)
        Me.TabPage4.Controls.Add(Me.bf17d4)
        Me.TabPage4.Controls.Add(Me.bf17d0)
        Me.TabPage4.Controls.Add(Me.bf11e3)
        Me.TabPage4.Controls.Add(Me.bf17e4)
        Me.TabPage4.Controls.Add(Me.bf17e5)
        Me.TabPage4.Controls.Add(Me.bf11e4)
        Me.TabPage4.Controls.Add(Me.bf11e5)
        Me.TabPage4.Controls.Add(Me.bf10e3)
        Me.TabPage4.Controls.Add(Me.bf10e4)
        Me.TabPage4.Controls.Add(Me.bf17e2)
        Me.TabPage4.Controls.Add(Me.bf17e3)
        Me.TabPage4.Controls.Add(Me.bf10e5)
        Me.TabPage4.Controls.Add(Me.bf17e1)
        Me.TabPage4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "FUNCTIONAL ASSMNT"
        '
        'LF53d
        '
        Me.LF53d.AutoSize = True
        Me.LF53d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF53d.Location = New System.Drawing.Point(593, 404)
        Me.LF53d.Name = "LF53d"
        Me.LF53d.Size = New System.Drawing.Size(13, 14)
        Me.LF53d.TabIndex = 471
        Me.LF53d.Text = "0"
        '
        'bf53d4
        '
        Me.bf53d4.Image = CType(resources.GetObject("bf53d4.Image"), System.Drawing.Image)
        Me.bf53d4.Location = New System.Drawing.Point(497, 395)
        Me.bf53d4.Name = "bf53d4"
        Me.bf53d4.Size = New System.Drawing.Size(30, 30)
        Me.bf53d4.TabIndex = 470
        Me.bf53d4.TabStop = False
        '
        'bf53d0
        '
        Me.bf53d0.Image = CType(resources.GetObject("bf53d0.Image"), System.Drawing.Image)
        Me.bf53d0.Location = New System.Drawing.Point(309, 395)
        Me.bf53d0.Name = "bf53d0"
        Me.bf53d0.Size = New System.Drawing.Size(30, 30)
        Me.bf53d0.TabIndex = 465
        Me.bf53d0.TabStop = False
        '
        'bf53d1
        '
        Me.bf53d1.Image = CType(resources.GetObject("bf53d1.Image"), System.Drawing.Image)
        Me.bf53d1.Location = New System.Drawing.Point(356, 395)
        Me.bf53d1.Name = "bf53d1"
        Me.bf53d1.Size = New System.Drawing.Size(30, 30)
        Me.bf53d1.TabIndex = 466
        Me.bf53d1.TabStop = False
        '
        'bf53d3
        '
        Me.bf53d3.Image = CType(resources.GetObject("bf53d3.Image"), System.Drawing.Image)
        Me.bf53d3.Location = New System.Drawing.Point(450, 395)
        Me.bf53d3.Name = "bf53d3"
        Me.bf53d3.Size = New System.Drawing.Size(30, 30)
        Me.bf53d3.TabIndex = 467
        Me.bf53d3.TabStop = False
        '
        'bf53d2
        '
        Me.bf53d2.Image = CType(resources.GetObject("bf53d2.Image"), System.Drawing.Image)
        Me.bf53d2.Location = New System.Drawing.Point(403, 395)
        Me.bf53d2.Name = "bf53d2"
        Me.bf53d2.Size = New System.Drawing.Size(30, 30)
        Me.bf53d2.TabIndex = 468
        Me.bf53d2.TabStop = False
        '
        'bf53d5
        '
        Me.bf53d5.Image = CType(resources.GetObject("bf53d5.Image"), System.Drawing.Image)
        Me.bf53d5.Location = New System.Drawing.Point(544, 395)
        Me.bf53d5.Name = "bf53d5"
        Me.bf53d5.Size = New System.Drawing.Size(30, 30)
        Me.bf53d5.TabIndex = 469
        Me.bf53d5.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(752, 74)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(68, 16)
        Me.Label73.TabIndex = 464
        Me.Label73.Text = "EXTENT"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(402, 74)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(71, 16)
        Me.Label100.TabIndex = 463
        Me.Label100.Text = "DEGREE"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(28, 25)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(340, 29)
        Me.Label71.TabIndex = 462
        Me.Label71.Text = "FUNCTIONAL ASSESSMENT"
        '
        'labF53
        '
        Me.labF53.AutoSize = True
        Me.labF53.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF53.Location = New System.Drawing.Point(43, 401)
        Me.labF53.Name = "labF53"
        Me.labF53.Size = New System.Drawing.Size(244, 19)
        Me.labF53.TabIndex = 411
        Me.labF53.Text = "Paved Shoulders/Embayments"
        '
        'labF17
        '
        Me.labF17.AutoSize = True
        Me.labF17.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF17.Location = New System.Drawing.Point(146, 309)
        Me.labF17.Name = "labF17"
        Me.labF17.Size = New System.Drawing.Size(141, 19)
        Me.labF17.TabIndex = 409
        Me.labF17.Text = "Surface Drainage"
        '
        'LabF11
        '
        Me.LabF11.AutoSize = True
        Me.LabF11.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabF11.Location = New System.Drawing.Point(155, 216)
        Me.LabF11.Name = "LabF11"
        Me.LabF11.Size = New System.Drawing.Size(132, 19)
        Me.LabF11.TabIndex = 408
        Me.LabF11.Text = "Skid Resistance"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.LF52d)
        Me.TabPage5.Controls.Add(Me.bf52d1)
        Me.TabPage5.Controls.Add(Me.bf52d0)
        Me.TabPage5.Controls.Add(Me.bf52d4)
        Me.TabPage5.Controls.Add(Me.bf52d5)
        Me.TabPage5.Controls.Add(Me.bf52d2)
        Me.TabPage5.Controls.Add(Me.bf52d3)
        Me.TabPage5.Controls.Add(Me.LF51d)
        Me.TabPage5.Controls.Add(Me.bf51d1)
        Me.TabPage5.Controls.Add(Me.bf51d0)
        Me.TabPage5.Controls.Add(Me.bf51d4)
        Me.TabPage5.Controls.Add(Me.bf51d5)
        Me.TabPage5.Controls.Add(Me.bf51d2)
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.bf51d3)
        Me.TabPage5.Controls.Add(Me.LF50d)
        Me.TabPage5.Controls.Add(Me.bf50d1)
        Me.TabPage5.Controls.Add(Me.bf50d0)
        Me.TabPage5.Controls.Add(Me.Label94)
        Me.TabPage5.Controls.Add(Me.bf50d4)
        Me.TabPage5.Controls.Add(Me.bf50d5)
        Me.TabPage5.Controls.Add(Me.bf50d2)
        Me.TabPage5.Controls.Add(Me.bf50d3)
        Me.TabPage5.Controls.Add(Me.Label113)
        Me.TabPage5.Controls.Add(Me.tattentionother)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.labF50)
        Me.TabPage5.Controls.Add(Me.labF51)
        Me.TabPage5.Controls.Add(Me.labF52)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "SUMMARY"
        '
        'LF52d
        '
        Me.LF52d.AutoSize = True
        Me.LF52d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF52d.Location = New System.Drawing.Point(715, 252)
        Me.LF52d.Name = "LF52d"
        Me.LF52d.Size = New System.Drawing.Size(13, 14)
        Me.LF52d.TabIndex = 485
        Me.LF52d.Text = "0"
        '
        'bf52d1
        '
        Me.bf52d1.Image = CType(resources.GetObject("bf52d1.Image"), System.Drawing.Image)
        Me.bf52d1.Location = New System.Drawing.Point(430, 244)
        Me.bf52d1.Name = "bf52d1"
        Me.bf52d1.Size = New System.Drawing.Size(28, 28)
        Me.bf52d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf52d1.TabIndex = 479
        Me.bf52d1.TabStop = False
        '
        'bf52d0
        '
        Me.bf52d0.Image = CType(resources.GetObject("bf52d0.Image"), System.Drawing.Image)
        Me.bf52d0.Location = New System.Drawing.Point(373, 244)
        Me.bf52d0.Name = "bf52d0"
        Me.bf52d0.Size = New System.Drawing.Size(28, 28)
        Me.bf52d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf52d0.TabIndex = 484
        Me.bf52d0.TabStop = False
        '
        'bf52d4
        '
        Me.bf52d4.Image = CType(resources.GetObject("bf52d4.Image"), System.Drawing.Image)
        Me.bf52d4.Location = New System.Drawing.Point(601, 244)
        Me.bf52d4.Name = "bf52d4"
        Me.bf52d4.Size = New System.Drawing.Size(28, 28)
        Me.bf52d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf52d4.TabIndex = 483
        Me.bf52d4.TabStop = False
        '
        'bf52d5
        '
        Me.bf52d5.Image = CType(resources.GetObject("bf52d5.Image"), System.Drawing.Image)
        Me.bf52d5.Location = New System.Drawing.Point(658, 244)
        Me.bf52d5.Name = "bf52d5"
        Me.bf52d5.Size = New System.Drawing.Size(28, 28)
        Me.bf52d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf52d5.TabIndex = 482
        Me.bf52d5.TabStop = False
        '
        'bf52d2
        '
        Me.bf52d2.Image = CType(resources.GetObject("bf52d2.Image"), System.Drawing.Image)
        Me.bf52d2.Location = New System.Drawing.Point(487, 244)
        Me.bf52d2.Name = "bf52d2"
        Me.bf52d2.Size = New System.Drawing.Size(28, 28)
        Me.bf52d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf52d2.TabIndex = 481
        Me.bf52d2.TabStop = False
        '
        'bf52d3
        '
        Me.bf52d3.Image = CType(resources.GetObject("bf52d3.Image"), System.Drawing.Image)
        Me.bf52d3.Location = New System.Drawing.Point(544, 244)
        Me.bf52d3.Name = "bf52d3"
        Me.bf52d3.Size = New System.Drawing.Size(28, 28)
        Me.bf52d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf52d3.TabIndex = 480
        Me.bf52d3.TabStop = False
        '
        'LF51d
        '
        Me.LF51d.AutoSize = True
        Me.LF51d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF51d.Location = New System.Drawing.Point(715, 183)
        Me.LF51d.Name = "LF51d"
        Me.LF51d.Size = New System.Drawing.Size(13, 14)
        Me.LF51d.TabIndex = 478
        Me.LF51d.Text = "0"
        '
        'bf51d1
        '
        Me.bf51d1.Image = CType(resources.GetObject("bf51d1.Image"), System.Drawing.Image)
        Me.bf51d1.Location = New System.Drawing.Point(430, 175)
        Me.bf51d1.Name = "bf51d1"
        Me.bf51d1.Size = New System.Drawing.Size(28, 28)
        Me.bf51d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf51d1.TabIndex = 472
        Me.bf51d1.TabStop = False
        '
        'bf51d0
        '
        Me.bf51d0.Image = CType(resources.GetObject("bf51d0.Image"), System.Drawing.Image)
        Me.bf51d0.Location = New System.Drawing.Point(373, 175)
        Me.bf51d0.Name = "bf51d0"
        Me.bf51d0.Size = New System.Drawing.Size(28, 28)
        Me.bf51d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf51d0.TabIndex = 477
        Me.bf51d0.TabStop = False
        '
        'bf51d4
        '
        Me.bf51d4.Image = CType(resources.GetObject("bf51d4.Image"), System.Drawing.Image)
        Me.bf51d4.Location = New System.Drawing.Point(601, 175)
        Me.bf51d4.Name = "bf51d4"
        Me.bf51d4.Size = New System.Drawing.Size(28, 28)
        Me.bf51d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf51d4.TabIndex = 476
        Me.bf51d4.TabStop = False
        '
        'bf51d5
        '
        Me.bf51d5.Image = CType(resources.GetObject("bf51d5.Image"), System.Drawing.Image)
        Me.bf51d5.Location = New System.Drawing.Point(658, 175)
        Me.bf51d5.Name = "bf51d5"
        Me.bf51d5.Size = New System.Drawing.Size(28, 28)
        Me.bf51d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf51d5.TabIndex = 475
        Me.bf51d5.TabStop = False
        '
        'bf51d2
        '
        Me.bf51d2.Image = CType(resources.GetObject("bf51d2.Image"), System.Drawing.Image)
        Me.bf51d2.Location = New System.Drawing.Point(487, 175)
        Me.bf51d2.Name = "bf51d2"
        Me.bf51d2.Size = New System.Drawing.Size(28, 28)
        Me.bf51d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf51d2.TabIndex = 474
        Me.bf51d2.TabStop = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(764, 179)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(36, 18)
        Me.Label93.TabIndex = 417
        Me.Label93.Text = "F51"
        '
        'bf51d3
        '
        Me.bf51d3.Image = CType(resources.GetObject("bf51d3.Image"), System.Drawing.Image)
        Me.bf51d3.Location = New System.Drawing.Point(544, 175)
        Me.bf51d3.Name = "bf51d3"
        Me.bf51d3.Size = New System.Drawing.Size(28, 28)
        Me.bf51d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf51d3.TabIndex = 473
        Me.bf51d3.TabStop = False
        '
        'LF50d
        '
        Me.LF50d.AutoSize = True
        Me.LF50d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF50d.Location = New System.Drawing.Point(715, 119)
        Me.LF50d.Name = "LF50d"
        Me.LF50d.Size = New System.Drawing.Size(13, 14)
        Me.LF50d.TabIndex = 471
        Me.LF50d.Text = "0"
        '
        'bf50d1
        '
        Me.bf50d1.Image = CType(resources.GetObject("bf50d1.Image"), System.Drawing.Image)
        Me.bf50d1.Location = New System.Drawing.Point(430, 111)
        Me.bf50d1.Name = "bf50d1"
        Me.bf50d1.Size = New System.Drawing.Size(28, 28)
        Me.bf50d1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf50d1.TabIndex = 465
        Me.bf50d1.TabStop = False
        '
        'bf50d0
        '
        Me.bf50d0.Image = CType(resources.GetObject("bf50d0.Image"), System.Drawing.Image)
        Me.bf50d0.Location = New System.Drawing.Point(373, 111)
        Me.bf50d0.Name = "bf50d0"
        Me.bf50d0.Size = New System.Drawing.Size(28, 28)
        Me.bf50d0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf50d0.TabIndex = 470
        Me.bf50d0.TabStop = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(764, 115)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(36, 18)
        Me.Label94.TabIndex = 416
        Me.Label94.Text = "F50"
        '
        'bf50d4
        '
        Me.bf50d4.Image = CType(resources.GetObject("bf50d4.Image"), System.Drawing.Image)
        Me.bf50d4.Location = New System.Drawing.Point(601, 111)
        Me.bf50d4.Name = "bf50d4"
        Me.bf50d4.Size = New System.Drawing.Size(28, 28)
        Me.bf50d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf50d4.TabIndex = 469
        Me.bf50d4.TabStop = False
        '
        'bf50d5
        '
        Me.bf50d5.Image = CType(resources.GetObject("bf50d5.Image"), System.Drawing.Image)
        Me.bf50d5.Location = New System.Drawing.Point(658, 111)
        Me.bf50d5.Name = "bf50d5"
        Me.bf50d5.Size = New System.Drawing.Size(28, 28)
        Me.bf50d5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf50d5.TabIndex = 468
        Me.bf50d5.TabStop = False
        '
        'bf50d2
        '
        Me.bf50d2.Image = CType(resources.GetObject("bf50d2.Image"), System.Drawing.Image)
        Me.bf50d2.Location = New System.Drawing.Point(487, 111)
        Me.bf50d2.Name = "bf50d2"
        Me.bf50d2.Size = New System.Drawing.Size(28, 28)
        Me.bf50d2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf50d2.TabIndex = 467
        Me.bf50d2.TabStop = False
        '
        'bf50d3
        '
        Me.bf50d3.Image = CType(resources.GetObject("bf50d3.Image"), System.Drawing.Image)
        Me.bf50d3.Location = New System.Drawing.Point(544, 111)
        Me.bf50d3.Name = "bf50d3"
        Me.bf50d3.Size = New System.Drawing.Size(28, 28)
        Me.bf50d3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bf50d3.TabIndex = 466
        Me.bf50d3.TabStop = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(28, 21)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(276, 29)
        Me.Label113.TabIndex = 464
        Me.Label113.Text = "SUMMARY and OTHER"
        '
        'tattentionother
        '
        Me.tattentionother.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tattentionother.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tattentionother.Location = New System.Drawing.Point(94, 359)
        Me.tattentionother.Multiline = True
        Me.tattentionother.Name = "tattentionother"
        Me.tattentionother.Size = New System.Drawing.Size(986, 128)
        Me.tattentionother.TabIndex = 463
        Me.tattentionother.Text = "Enter any relevant information about road attention here"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 362)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 19)
        Me.Label19.TabIndex = 451
        Me.Label19.Text = "OTHER:"
        '
        'labF50
        '
        Me.labF50.AutoSize = True
        Me.labF50.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.labF50.Location = New System.Drawing.Point(154, 115)
        Me.labF50.Name = "labF50"
        Me.labF50.Size = New System.Drawing.Size(178, 19)
        Me.labF50.TabIndex = 0
        Me.labF50.Text = "Intersection Condition"
        '
        'labF51
        '
        Me.labF51.AutoSize = True
        Me.labF51.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labF51.Location = New System.Drawing.Point(111, 184)
        Me.labF51.Name = "labF51"
        Me.labF51.Size = New System.Drawing.Size(221, 19)
        Me.labF51.TabIndex = 447
        Me.labF51.Text = "Overall Pavement Condition"
        '
        'labF52
        '
        Me.labF52.AutoSize = True
        Me.labF52.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.labF52.Location = New System.Drawing.Point(129, 253)
        Me.labF52.Name = "labF52"
        Me.labF52.Size = New System.Drawing.Size(203, 19)
        Me.labF52.TabIndex = 2
        Me.labF52.Text = "Road Markings Condition"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(764, 248)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(36, 18)
        Me.Label89.TabIndex = 421
        Me.Label89.Text = "F22"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Controls.Add(Me.lloginv)
        Me.TabPage6.Controls.Add(Me.loginvitem)
        Me.TabPage6.Controls.Add(Me.cInventory)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1101, 494)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "INVENTORY"
        Me.TabPage6.UseVisualStyleBackColor = True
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
        Me.lloginv.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lloginv.ItemHeight = 16
        Me.lloginv.Location = New System.Drawing.Point(8, 189)
        Me.lloginv.Name = "lloginv"
    End Sub
End Class
