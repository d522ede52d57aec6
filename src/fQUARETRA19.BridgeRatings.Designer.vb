Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.TabPage2.Controls.Add(Me.tIR_203e)
        Me.TabPage2.Controls.Add(Me.tIR_203d)
        Me.TabPage2.Controls.Add(Me.tIR_103r)
        Me.TabPage2.Controls.Add(Me.tIR_103e)
        Me.TabPage2.Controls.Add(Me.tIR_103d)
        Me.TabPage2.Controls.Add(Me.tIR_202r)
        Me.TabPage2.Controls.Add(Me.tIR_202e)
        Me.TabPage2.Controls.Add(Me.tIR_202d)
        Me.TabPage2.Controls.Add(Me.tIR_102r)
        Me.TabPage2.Controls.Add(Me.tIR_102e)
        Me.TabPage2.Controls.Add(Me.tIR_102d)
        Me.TabPage2.Controls.Add(Me.tIR_207r)
        Me.TabPage2.Controls.Add(Me.tIR_207e)
        Me.TabPage2.Controls.Add(Me.tIR_207d)
        Me.TabPage2.Controls.Add(Me.tIR_107r)
        Me.TabPage2.Controls.Add(Me.tIR_107e)
        Me.TabPage2.Controls.Add(Me.tIR_107d)
        Me.TabPage2.Controls.Add(Me.tIR_206r)
        Me.TabPage2.Controls.Add(Me.tIR_206e)
        Me.TabPage2.Controls.Add(Me.tIR_206d)
        Me.TabPage2.Controls.Add(Me.tIR_106r)
        Me.TabPage2.Controls.Add(Me.tIR_106e)
        Me.TabPage2.Controls.Add(Me.tIR_106d)
        Me.TabPage2.Controls.Add(Me.tIR_205r)
        Me.TabPage2.Controls.Add(Me.tIR_205e)
        Me.TabPage2.Controls.Add(Me.tIR_205d)
        Me.TabPage2.Controls.Add(Me.tIR_105r)
        Me.TabPage2.Controls.Add(Me.tIR_105e)
        Me.TabPage2.Controls.Add(Me.tIR_105d)
        Me.TabPage2.Controls.Add(Me.tIR_204r)
        Me.TabPage2.Controls.Add(Me.tIR_204e)
        Me.TabPage2.Controls.Add(Me.tIR_204d)
        Me.TabPage2.Controls.Add(Me.tIR_104r)
        Me.TabPage2.Controls.Add(Me.tIR_104e)
        Me.TabPage2.Controls.Add(Me.tIR_104d)
        Me.TabPage2.Controls.Add(Me.tIR_201r)
        Me.TabPage2.Controls.Add(Me.tIR_201e)
        Me.TabPage2.Controls.Add(Me.tIR_201d)
        Me.TabPage2.Controls.Add(Me.tIR_101r)
        Me.TabPage2.Controls.Add(Me.tIR_101e)
        Me.TabPage2.Controls.Add(Me.tIR_101d)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1232, 672)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Inspection Ratings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmbPos
        '
        Me.cmbPos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbPos.FormattingEnabled = True
        Me.cmbPos.ItemHeight = 17
        Me.cmbPos.Items.AddRange(New Object() {"L", "R"})
        Me.cmbPos.Location = New System.Drawing.Point(1150, 284)
        Me.cmbPos.Name = "cmbPos"
        Me.cmbPos.Size = New System.Drawing.Size(36, 38)
        Me.cmbPos.TabIndex = 358
        Me.cmbPos.Visible = False
        '
        'cmbR
        '
        Me.cmbR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbR.FormattingEnabled = True
        Me.cmbR.ItemHeight = 17
        Me.cmbR.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbR.Location = New System.Drawing.Point(1150, 206)
        Me.cmbR.Name = "cmbR"
        Me.cmbR.Size = New System.Drawing.Size(36, 72)
        Me.cmbR.TabIndex = 357
        Me.cmbR.Visible = False
        '
        'cmbD
        '
        Me.cmbD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbD.FormattingEnabled = True
        Me.cmbD.ItemHeight = 17
        Me.cmbD.Items.AddRange(New Object() {"X", "U", "0", "1", "2", "3", "4"})
        Me.cmbD.Location = New System.Drawing.Point(1150, -4)
        Me.cmbD.Name = "cmbD"
        Me.cmbD.Size = New System.Drawing.Size(36, 123)
        Me.cmbD.TabIndex = 356
        Me.cmbD.Visible = False
        '
        'cmbE
        '
        Me.cmbE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbE.FormattingEnabled = True
        Me.cmbE.ItemHeight = 17
        Me.cmbE.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbE.Location = New System.Drawing.Point(1150, 128)
        Me.cmbE.Name = "cmbE"
        Me.cmbE.Size = New System.Drawing.Size(36, 72)
        Me.cmbE.TabIndex = 355
        Me.cmbE.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.LansaZo.My.Resources.Resources.DER
        Me.PictureBox2.Location = New System.Drawing.Point(497, 218)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(698, 85)
        Me.PictureBox2.TabIndex = 354
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(602, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 30)
        Me.Button1.TabIndex = 346
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 17
        Me.ListBox2.Location = New System.Drawing.Point(722, 88)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(201, 72)
        Me.ListBox2.TabIndex = 345
        Me.ListBox2.Visible = False
        '
        'tFocussedTextBox
        '
        Me.tFocussedTextBox.Location = New System.Drawing.Point(959, 96)
        Me.tFocussedTextBox.Name = "tFocussedTextBox"
        Me.tFocussedTextBox.Size = New System.Drawing.Size(236, 23)
        Me.tFocussedTextBox.TabIndex = 344
        Me.tFocussedTextBox.Visible = False
        '
        'tIR_200
        '
        Me.tIR_200.BackColor = System.Drawing.Color.MintCream
        Me.tIR_200.Location = New System.Drawing.Point(82, 151)
        Me.tIR_200.Name = "tIR_200"
        Me.tIR_200.Size = New System.Drawing.Size(32, 23)
        Me.tIR_200.TabIndex = 28
        Me.tIR_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_100
        '
        Me.tIR_100.BackColor = System.Drawing.Color.MintCream
        Me.tIR_100.Location = New System.Drawing.Point(82, 122)
        Me.tIR_100.Name = "tIR_100"
        Me.tIR_100.Size = New System.Drawing.Size(32, 23)
        Me.tIR_100.TabIndex = 0
        Me.tIR_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_121r
        '
        Me.tIR_121r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_121r.Location = New System.Drawing.Point(421, 297)
        Me.tIR_121r.MaxLength = 1
        Me.tIR_121r.Name = "tIR_121r"
        Me.tIR_121r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_121r.TabIndex = 91
        Me.tIR_121r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_121e
        '
        Me.tIR_121e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_121e.Location = New System.Drawing.Point(384, 297)
        Me.tIR_121e.MaxLength = 1
        Me.tIR_121e.Name = "tIR_121e"
        Me.tIR_121e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_121e.TabIndex = 90
        Me.tIR_121e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_121d
        '
        Me.tIR_121d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_121d.Location = New System.Drawing.Point(346, 297)
        Me.tIR_121d.MaxLength = 1
        Me.tIR_121d.Name = "tIR_121d"
        Me.tIR_121d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_121d.TabIndex = 89
        Me.tIR_121d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_111r
        '
        Me.tIR_111r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_111r.Location = New System.Drawing.Point(308, 297)
        Me.tIR_111r.MaxLength = 1
        Me.tIR_111r.Name = "tIR_111r"
        Me.tIR_111r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_111r.TabIndex = 88
        Me.tIR_111r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_111e
        '
        Me.tIR_111e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_111e.Location = New System.Drawing.Point(270, 297)
        Me.tIR_111e.MaxLength = 1
        Me.tIR_111e.Name = "tIR_111e"
        Me.tIR_111e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_111e.TabIndex = 87
        Me.tIR_111e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_111d
        '
        Me.tIR_111d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_111d.Location = New System.Drawing.Point(232, 297)
        Me.tIR_111d.MaxLength = 1
        Me.tIR_111d.Name = "tIR_111d"
        Me.tIR_111d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_111d.TabIndex = 86
        Me.tIR_111d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_110r
        '
        Me.tIR_110r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_110r.Location = New System.Drawing.Point(195, 297)
        Me.tIR_110r.MaxLength = 1
        Me.tIR_110r.Name = "tIR_110r"
        Me.tIR_110r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_110r.TabIndex = 85
        Me.tIR_110r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_110e
        '
        Me.tIR_110e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_110e.Location = New System.Drawing.Point(157, 297)
        Me.tIR_110e.MaxLength = 1
        Me.tIR_110e.Name = "tIR_110e"
        Me.tIR_110e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_110e.TabIndex = 84
        Me.tIR_110e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_110d
        '
        Me.tIR_110d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_110d.Location = New System.Drawing.Point(119, 297)
        Me.tIR_110d.MaxLength = 1
        Me.tIR_110d.Name = "tIR_110d"
        Me.tIR_110d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_110d.TabIndex = 83
        Me.tIR_110d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_309r
        '
        Me.tIR_309r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_309r.Location = New System.Drawing.Point(1098, 180)
        Me.tIR_309r.MaxLength = 1
        Me.tIR_309r.Name = "tIR_309r"
        Me.tIR_309r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_309r.TabIndex = 82
        Me.tIR_309r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_309e
        '
        Me.tIR_309e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_309e.Location = New System.Drawing.Point(1060, 180)
        Me.tIR_309e.MaxLength = 1
        Me.tIR_309e.Name = "tIR_309e"
        Me.tIR_309e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_309e.TabIndex = 81
        Me.tIR_309e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_309d
        '
        Me.tIR_309d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_309d.Location = New System.Drawing.Point(1022, 180)
        Me.tIR_309d.MaxLength = 1
        Me.tIR_309d.Name = "tIR_309d"
        Me.tIR_309d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_309d.TabIndex = 80
        Me.tIR_309d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_308r
        '
        Me.tIR_308r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_308r.Location = New System.Drawing.Point(985, 180)
        Me.tIR_308r.MaxLength = 1
        Me.tIR_308r.Name = "tIR_308r"
        Me.tIR_308r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_308r.TabIndex = 79
        Me.tIR_308r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_308e
        '
        Me.tIR_308e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_308e.Location = New System.Drawing.Point(947, 180)
        Me.tIR_308e.MaxLength = 1
        Me.tIR_308e.Name = "tIR_308e"
        Me.tIR_308e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_308e.TabIndex = 78
        Me.tIR_308e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_308d
        '
        Me.tIR_308d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_308d.Location = New System.Drawing.Point(909, 180)
        Me.tIR_308d.MaxLength = 1
        Me.tIR_308d.Name = "tIR_308d"
        Me.tIR_308d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_308d.TabIndex = 77
        Me.tIR_308d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_303r
        '
        Me.tIR_303r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_303r.Location = New System.Drawing.Point(421, 180)
        Me.tIR_303r.MaxLength = 1
        Me.tIR_303r.Name = "tIR_303r"
        Me.tIR_303r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_303r.TabIndex = 64
        Me.tIR_303r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_303e
        '
        Me.tIR_303e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_303e.Location = New System.Drawing.Point(384, 180)
        Me.tIR_303e.MaxLength = 1
        Me.tIR_303e.Name = "tIR_303e"
        Me.tIR_303e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_303e.TabIndex = 63
        Me.tIR_303e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_303d
        '
        Me.tIR_303d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_303d.Location = New System.Drawing.Point(346, 180)
        Me.tIR_303d.MaxLength = 1
        Me.tIR_303d.Name = "tIR_303d"
        Me.tIR_303d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_303d.TabIndex = 62
        Me.tIR_303d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_302r
        '
        Me.tIR_302r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_302r.Location = New System.Drawing.Point(308, 180)
        Me.tIR_302r.MaxLength = 1
        Me.tIR_302r.Name = "tIR_302r"
        Me.tIR_302r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_302r.TabIndex = 61
        Me.tIR_302r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_302e
        '
        Me.tIR_302e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_302e.Location = New System.Drawing.Point(270, 180)
        Me.tIR_302e.MaxLength = 1
        Me.tIR_302e.Name = "tIR_302e"
        Me.tIR_302e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_302e.TabIndex = 60
        Me.tIR_302e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_302d
        '
        Me.tIR_302d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_302d.Location = New System.Drawing.Point(232, 180)
        Me.tIR_302d.MaxLength = 1
        Me.tIR_302d.Name = "tIR_302d"
        Me.tIR_302d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_302d.TabIndex = 59
        Me.tIR_302d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_307r
        '
        Me.tIR_307r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_307r.Location = New System.Drawing.Point(873, 180)
        Me.tIR_307r.MaxLength = 1
        Me.tIR_307r.Name = "tIR_307r"
        Me.tIR_307r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_307r.TabIndex = 76
        Me.tIR_307r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_307e
        '
        Me.tIR_307e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_307e.Location = New System.Drawing.Point(835, 180)
        Me.tIR_307e.MaxLength = 1
        Me.tIR_307e.Name = "tIR_307e"
        Me.tIR_307e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_307e.TabIndex = 75
        Me.tIR_307e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_307d
        '
        Me.tIR_307d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_307d.Location = New System.Drawing.Point(797, 180)
        Me.tIR_307d.MaxLength = 1
        Me.tIR_307d.Name = "tIR_307d"
        Me.tIR_307d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_307d.TabIndex = 74
        Me.tIR_307d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_306r
        '
        Me.tIR_306r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_306r.Location = New System.Drawing.Point(760, 180)
        Me.tIR_306r.MaxLength = 1
        Me.tIR_306r.Name = "tIR_306r"
        Me.tIR_306r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_306r.TabIndex = 73
        Me.tIR_306r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_306e
        '
        Me.tIR_306e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_306e.Location = New System.Drawing.Point(722, 180)
        Me.tIR_306e.MaxLength = 1
        Me.tIR_306e.Name = "tIR_306e"
        Me.tIR_306e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_306e.TabIndex = 72
        Me.tIR_306e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_306d
        '
        Me.tIR_306d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_306d.Location = New System.Drawing.Point(684, 180)
        Me.tIR_306d.MaxLength = 1
        Me.tIR_306d.Name = "tIR_306d"
        Me.tIR_306d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_306d.TabIndex = 71
        Me.tIR_306d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_305r
        '
        Me.tIR_305r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_305r.Location = New System.Drawing.Point(647, 180)
        Me.tIR_305r.MaxLength = 1
        Me.tIR_305r.Name = "tIR_305r"
        Me.tIR_305r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_305r.TabIndex = 70
        Me.tIR_305r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_305e
        '
        Me.tIR_305e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_305e.Location = New System.Drawing.Point(609, 180)
        Me.tIR_305e.MaxLength = 1
        Me.tIR_305e.Name = "tIR_305e"
        Me.tIR_305e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_305e.TabIndex = 69
        Me.tIR_305e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_305d
        '
        Me.tIR_305d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_305d.Location = New System.Drawing.Point(572, 180)
        Me.tIR_305d.MaxLength = 1
        Me.tIR_305d.Name = "tIR_305d"
        Me.tIR_305d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_305d.TabIndex = 68
        Me.tIR_305d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_304r
        '
        Me.tIR_304r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_304r.Location = New System.Drawing.Point(534, 180)
        Me.tIR_304r.MaxLength = 1
        Me.tIR_304r.Name = "tIR_304r"
        Me.tIR_304r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_304r.TabIndex = 67
        Me.tIR_304r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_304e
        '
        Me.tIR_304e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_304e.Location = New System.Drawing.Point(496, 180)
        Me.tIR_304e.MaxLength = 1
        Me.tIR_304e.Name = "tIR_304e"
        Me.tIR_304e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_304e.TabIndex = 66
        Me.tIR_304e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_304d
        '
        Me.tIR_304d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_304d.Location = New System.Drawing.Point(458, 180)
        Me.tIR_304d.MaxLength = 1
        Me.tIR_304d.Name = "tIR_304d"
        Me.tIR_304d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_304d.TabIndex = 65
        Me.tIR_304d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_301r
        '
        Me.tIR_301r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_301r.Location = New System.Drawing.Point(195, 180)
        Me.tIR_301r.MaxLength = 1
        Me.tIR_301r.Name = "tIR_301r"
        Me.tIR_301r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_301r.TabIndex = 58
        Me.tIR_301r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_301e
        '
        Me.tIR_301e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_301e.Location = New System.Drawing.Point(157, 180)
        Me.tIR_301e.MaxLength = 1
        Me.tIR_301e.Name = "tIR_301e"
        Me.tIR_301e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_301e.TabIndex = 57
        Me.tIR_301e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_301d
        '
        Me.tIR_301d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_301d.Location = New System.Drawing.Point(119, 180)
        Me.tIR_301d.MaxLength = 1
        Me.tIR_301d.Name = "tIR_301d"
        Me.tIR_301d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_301d.TabIndex = 56
        Me.tIR_301d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_612p
        '
        Me.tIR_612p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_612p.Location = New System.Drawing.Point(82, 556)
        Me.tIR_612p.Name = "tIR_612p"
        Me.tIR_612p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_612p.TabIndex = 232
        Me.tIR_612p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_312p
        '
        Me.tIR_312p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_312p.Location = New System.Drawing.Point(82, 468)
        Me.tIR_312p.Name = "tIR_312p"
        Me.tIR_312p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_312p.TabIndex = 148
        Me.tIR_312p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_912p
        '
        Me.tIR_912p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_912p.Location = New System.Drawing.Point(82, 644)
        Me.tIR_912p.Name = "tIR_912p"
        Me.tIR_912p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_912p.TabIndex = 316
        Me.tIR_912p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_812p
        '
        Me.tIR_812p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_812p.Location = New System.Drawing.Point(82, 614)
        Me.tIR_812p.Name = "tIR_812p"
        Me.tIR_812p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_812p.TabIndex = 288
        Me.tIR_812p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_712p
        '
        Me.tIR_712p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_712p.Location = New System.Drawing.Point(82, 585)
        Me.tIR_712p.Name = "tIR_712p"
        Me.tIR_712p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_712p.TabIndex = 260
        Me.tIR_712p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_512p
        '
        Me.tIR_512p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_512p.Location = New System.Drawing.Point(82, 527)
        Me.tIR_512p.Name = "tIR_512p"
        Me.tIR_512p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_512p.TabIndex = 204
        Me.tIR_512p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_412p
        '
        Me.tIR_412p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_412p.Location = New System.Drawing.Point(82, 498)
        Me.tIR_412p.Name = "tIR_412p"
        Me.tIR_412p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_412p.TabIndex = 176
        Me.tIR_412p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_212p
        '
        Me.tIR_212p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_212p.Location = New System.Drawing.Point(83, 439)
        Me.tIR_212p.Name = "tIR_212p"
        Me.tIR_212p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_212p.TabIndex = 120
        Me.tIR_212p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_112p
        '
        Me.tIR_112p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_112p.Location = New System.Drawing.Point(83, 409)
        Me.tIR_112p.Name = "tIR_112p"
        Me.tIR_112p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_112p.TabIndex = 92
        Me.tIR_112p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_618p
        '
        Me.tIR_618p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_618p.Location = New System.Drawing.Point(852, 556)
        Me.tIR_618p.MaxLength = 1
        Me.tIR_618p.Name = "tIR_618p"
        Me.tIR_618p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_618p.TabIndex = 251
        Me.tIR_618p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_318p
        '
        Me.tIR_318p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_318p.Location = New System.Drawing.Point(852, 468)
        Me.tIR_318p.MaxLength = 1
        Me.tIR_318p.Name = "tIR_318p"
        Me.tIR_318p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_318p.TabIndex = 167
        Me.tIR_318p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_918p
        '
        Me.tIR_918p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_918p.Location = New System.Drawing.Point(852, 644)
        Me.tIR_918p.MaxLength = 1
        Me.tIR_918p.Name = "tIR_918p"
        Me.tIR_918p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_918p.TabIndex = 335
        Me.tIR_918p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_818p
        '
        Me.tIR_818p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_818p.Location = New System.Drawing.Point(852, 614)
        Me.tIR_818p.MaxLength = 1
        Me.tIR_818p.Name = "tIR_818p"
        Me.tIR_818p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_818p.TabIndex = 307
        Me.tIR_818p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_718p
        '
        Me.tIR_718p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_718p.Location = New System.Drawing.Point(852, 585)
        Me.tIR_718p.MaxLength = 1
        Me.tIR_718p.Name = "tIR_718p"
        Me.tIR_718p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_718p.TabIndex = 279
        Me.tIR_718p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_518p
        '
        Me.tIR_518p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_518p.Location = New System.Drawing.Point(852, 527)
        Me.tIR_518p.MaxLength = 1
        Me.tIR_518p.Name = "tIR_518p"
        Me.tIR_518p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_518p.TabIndex = 223
        Me.tIR_518p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_418p
        '
        Me.tIR_418p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_418p.Location = New System.Drawing.Point(852, 498)
        Me.tIR_418p.MaxLength = 1
        Me.tIR_418p.Name = "tIR_418p"
        Me.tIR_418p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_418p.TabIndex = 195
        Me.tIR_418p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_218p
        '
        Me.tIR_218p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_218p.Location = New System.Drawing.Point(853, 439)
        Me.tIR_218p.MaxLength = 1
        Me.tIR_218p.Name = "tIR_218p"
        Me.tIR_218p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_218p.TabIndex = 139
        Me.tIR_218p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_118p
        '
        Me.tIR_118p.BackColor = System.Drawing.Color.MintCream
        Me.tIR_118p.Location = New System.Drawing.Point(853, 409)
        Me.tIR_118p.MaxLength = 1
        Me.tIR_118p.Name = "tIR_118p"
        Me.tIR_118p.Size = New System.Drawing.Size(32, 23)
        Me.tIR_118p.TabIndex = 111
        Me.tIR_118p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_620r
        '
        Me.tIR_620r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_620r.Location = New System.Drawing.Point(1192, 556)
        Me.tIR_620r.MaxLength = 1
        Me.tIR_620r.Name = "tIR_620r"
        Me.tIR_620r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_620r.TabIndex = 259
        Me.tIR_620r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_620e
        '
        Me.tIR_620e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_620e.Location = New System.Drawing.Point(1154, 556)
        Me.tIR_620e.MaxLength = 1
        Me.tIR_620e.Name = "tIR_620e"
        Me.tIR_620e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_620e.TabIndex = 258
        Me.tIR_620e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_620d
        '
        Me.tIR_620d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_620d.Location = New System.Drawing.Point(1117, 556)
        Me.tIR_620d.MaxLength = 1
        Me.tIR_620d.Name = "tIR_620d"
        Me.tIR_620d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_620d.TabIndex = 257
        Me.tIR_620d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_320r
        '
        Me.tIR_320r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_320r.Location = New System.Drawing.Point(1192, 468)
        Me.tIR_320r.MaxLength = 1
        Me.tIR_320r.Name = "tIR_320r"
        Me.tIR_320r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_320r.TabIndex = 175
        Me.tIR_320r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_320e
        '
        Me.tIR_320e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_320e.Location = New System.Drawing.Point(1154, 468)
        Me.tIR_320e.MaxLength = 1
        Me.tIR_320e.Name = "tIR_320e"
        Me.tIR_320e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_320e.TabIndex = 174
        Me.tIR_320e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_320d
        '
        Me.tIR_320d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_320d.Location = New System.Drawing.Point(1117, 468)
        Me.tIR_320d.MaxLength = 1
        Me.tIR_320d.Name = "tIR_320d"
        Me.tIR_320d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_320d.TabIndex = 173
        Me.tIR_320d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_920r
        '
        Me.tIR_920r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_920r.Location = New System.Drawing.Point(1192, 644)
        Me.tIR_920r.MaxLength = 1
        Me.tIR_920r.Name = "tIR_920r"
        Me.tIR_920r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_920r.TabIndex = 343
        Me.tIR_920r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_920e
        '
        Me.tIR_920e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_920e.Location = New System.Drawing.Point(1154, 644)
        Me.tIR_920e.MaxLength = 1
        Me.tIR_920e.Name = "tIR_920e"
        Me.tIR_920e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_920e.TabIndex = 342
        Me.tIR_920e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_920d
        '
        Me.tIR_920d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_920d.Location = New System.Drawing.Point(1117, 644)
        Me.tIR_920d.MaxLength = 1
        Me.tIR_920d.Name = "tIR_920d"
        Me.tIR_920d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_920d.TabIndex = 341
        Me.tIR_920d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_820r
        '
        Me.tIR_820r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_820r.Location = New System.Drawing.Point(1192, 614)
        Me.tIR_820r.MaxLength = 1
        Me.tIR_820r.Name = "tIR_820r"
        Me.tIR_820r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_820r.TabIndex = 315
        Me.tIR_820r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_820e
        '
        Me.tIR_820e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_820e.Location = New System.Drawing.Point(1154, 614)
        Me.tIR_820e.MaxLength = 1
        Me.tIR_820e.Name = "tIR_820e"
        Me.tIR_820e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_820e.TabIndex = 314
        Me.tIR_820e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_820d
        '
        Me.tIR_820d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_820d.Location = New System.Drawing.Point(1117, 614)
        Me.tIR_820d.MaxLength = 1
        Me.tIR_820d.Name = "tIR_820d"
        Me.tIR_820d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_820d.TabIndex = 313
        Me.tIR_820d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_720r
        '
        Me.tIR_720r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_720r.Location = New System.Drawing.Point(1192, 585)
        Me.tIR_720r.MaxLength = 1
        Me.tIR_720r.Name = "tIR_720r"
        Me.tIR_720r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_720r.TabIndex = 287
        Me.tIR_720r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_720e
        '
        Me.tIR_720e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_720e.Location = New System.Drawing.Point(1154, 585)
        Me.tIR_720e.MaxLength = 1
        Me.tIR_720e.Name = "tIR_720e"
        Me.tIR_720e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_720e.TabIndex = 286
        Me.tIR_720e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_720d
        '
        Me.tIR_720d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_720d.Location = New System.Drawing.Point(1117, 585)
        Me.tIR_720d.MaxLength = 1
        Me.tIR_720d.Name = "tIR_720d"
        Me.tIR_720d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_720d.TabIndex = 285
        Me.tIR_720d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_520r
        '
        Me.tIR_520r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_520r.Location = New System.Drawing.Point(1192, 527)
        Me.tIR_520r.MaxLength = 1
        Me.tIR_520r.Name = "tIR_520r"
        Me.tIR_520r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_520r.TabIndex = 231
        Me.tIR_520r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_520e
        '
        Me.tIR_520e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_520e.Location = New System.Drawing.Point(1154, 527)
        Me.tIR_520e.MaxLength = 1
        Me.tIR_520e.Name = "tIR_520e"
        Me.tIR_520e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_520e.TabIndex = 230
        Me.tIR_520e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_520d
        '
        Me.tIR_520d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_520d.Location = New System.Drawing.Point(1117, 527)
        Me.tIR_520d.MaxLength = 1
        Me.tIR_520d.Name = "tIR_520d"
        Me.tIR_520d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_520d.TabIndex = 229
        Me.tIR_520d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_420r
        '
        Me.tIR_420r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_420r.Location = New System.Drawing.Point(1192, 498)
        Me.tIR_420r.MaxLength = 1
        Me.tIR_420r.Name = "tIR_420r"
        Me.tIR_420r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_420r.TabIndex = 203
        Me.tIR_420r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_420e
        '
        Me.tIR_420e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_420e.Location = New System.Drawing.Point(1154, 498)
        Me.tIR_420e.MaxLength = 1
        Me.tIR_420e.Name = "tIR_420e"
        Me.tIR_420e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_420e.TabIndex = 202
        Me.tIR_420e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_420d
        '
        Me.tIR_420d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_420d.Location = New System.Drawing.Point(1117, 498)
        Me.tIR_420d.MaxLength = 1
        Me.tIR_420d.Name = "tIR_420d"
        Me.tIR_420d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_420d.TabIndex = 201
        Me.tIR_420d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_619r
        '
        Me.tIR_619r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_619r.Location = New System.Drawing.Point(1078, 556)
        Me.tIR_619r.MaxLength = 1
        Me.tIR_619r.Name = "tIR_619r"
        Me.tIR_619r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_619r.TabIndex = 256
        Me.tIR_619r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_619e
        '
        Me.tIR_619e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_619e.Location = New System.Drawing.Point(1041, 556)
        Me.tIR_619e.MaxLength = 1
        Me.tIR_619e.Name = "tIR_619e"
        Me.tIR_619e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_619e.TabIndex = 255
        Me.tIR_619e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_619d
        '
        Me.tIR_619d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_619d.Location = New System.Drawing.Point(1003, 556)
        Me.tIR_619d.MaxLength = 1
        Me.tIR_619d.Name = "tIR_619d"
        Me.tIR_619d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_619d.TabIndex = 254
        Me.tIR_619d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_319r
        '
        Me.tIR_319r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_319r.Location = New System.Drawing.Point(1078, 468)
        Me.tIR_319r.MaxLength = 1
        Me.tIR_319r.Name = "tIR_319r"
        Me.tIR_319r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_319r.TabIndex = 172
        Me.tIR_319r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_319e
        '
        Me.tIR_319e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_319e.Location = New System.Drawing.Point(1041, 468)
        Me.tIR_319e.MaxLength = 1
        Me.tIR_319e.Name = "tIR_319e"
        Me.tIR_319e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_319e.TabIndex = 171
        Me.tIR_319e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_319d
        '
        Me.tIR_319d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_319d.Location = New System.Drawing.Point(1003, 468)
        Me.tIR_319d.MaxLength = 1
        Me.tIR_319d.Name = "tIR_319d"
        Me.tIR_319d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_319d.TabIndex = 170
        Me.tIR_319d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_919r
        '
        Me.tIR_919r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_919r.Location = New System.Drawing.Point(1078, 644)
        Me.tIR_919r.MaxLength = 1
        Me.tIR_919r.Name = "tIR_919r"
        Me.tIR_919r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_919r.TabIndex = 340
        Me.tIR_919r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_919e
        '
        Me.tIR_919e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_919e.Location = New System.Drawing.Point(1041, 644)
        Me.tIR_919e.MaxLength = 1
        Me.tIR_919e.Name = "tIR_919e"
        Me.tIR_919e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_919e.TabIndex = 339
        Me.tIR_919e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_919d
        '
        Me.tIR_919d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_919d.Location = New System.Drawing.Point(1003, 644)
        Me.tIR_919d.MaxLength = 1
        Me.tIR_919d.Name = "tIR_919d"
        Me.tIR_919d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_919d.TabIndex = 338
        Me.tIR_919d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_819r
        '
        Me.tIR_819r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_819r.Location = New System.Drawing.Point(1078, 614)
        Me.tIR_819r.MaxLength = 1
        Me.tIR_819r.Name = "tIR_819r"
        Me.tIR_819r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_819r.TabIndex = 312
        Me.tIR_819r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_819e
        '
        Me.tIR_819e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_819e.Location = New System.Drawing.Point(1041, 614)
        Me.tIR_819e.MaxLength = 1
        Me.tIR_819e.Name = "tIR_819e"
        Me.tIR_819e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_819e.TabIndex = 311
        Me.tIR_819e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_819d
        '
        Me.tIR_819d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_819d.Location = New System.Drawing.Point(1003, 614)
        Me.tIR_819d.MaxLength = 1
        Me.tIR_819d.Name = "tIR_819d"
        Me.tIR_819d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_819d.TabIndex = 310
        Me.tIR_819d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_719r
        '
        Me.tIR_719r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_719r.Location = New System.Drawing.Point(1078, 585)
        Me.tIR_719r.MaxLength = 1
        Me.tIR_719r.Name = "tIR_719r"
        Me.tIR_719r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_719r.TabIndex = 284
        Me.tIR_719r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_719e
        '
        Me.tIR_719e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_719e.Location = New System.Drawing.Point(1041, 585)
        Me.tIR_719e.MaxLength = 1
        Me.tIR_719e.Name = "tIR_719e"
        Me.tIR_719e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_719e.TabIndex = 283
        Me.tIR_719e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_719d
        '
        Me.tIR_719d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_719d.Location = New System.Drawing.Point(1003, 585)
        Me.tIR_719d.MaxLength = 1
        Me.tIR_719d.Name = "tIR_719d"
        Me.tIR_719d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_719d.TabIndex = 282
        Me.tIR_719d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_519r
        '
        Me.tIR_519r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_519r.Location = New System.Drawing.Point(1078, 527)
        Me.tIR_519r.MaxLength = 1
        Me.tIR_519r.Name = "tIR_519r"
        Me.tIR_519r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_519r.TabIndex = 228
        Me.tIR_519r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_519e
        '
        Me.tIR_519e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_519e.Location = New System.Drawing.Point(1041, 527)
        Me.tIR_519e.MaxLength = 1
        Me.tIR_519e.Name = "tIR_519e"
        Me.tIR_519e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_519e.TabIndex = 227
        Me.tIR_519e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_519d
        '
        Me.tIR_519d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_519d.Location = New System.Drawing.Point(1003, 527)
        Me.tIR_519d.MaxLength = 1
        Me.tIR_519d.Name = "tIR_519d"
        Me.tIR_519d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_519d.TabIndex = 226
        Me.tIR_519d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_419r
        '
        Me.tIR_419r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_419r.Location = New System.Drawing.Point(1078, 498)
        Me.tIR_419r.MaxLength = 1
        Me.tIR_419r.Name = "tIR_419r"
        Me.tIR_419r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_419r.TabIndex = 200
        Me.tIR_419r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_419e
        '
        Me.tIR_419e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_419e.Location = New System.Drawing.Point(1041, 498)
        Me.tIR_419e.MaxLength = 1
        Me.tIR_419e.Name = "tIR_419e"
        Me.tIR_419e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_419e.TabIndex = 199
        Me.tIR_419e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_419d
        '
        Me.tIR_419d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_419d.Location = New System.Drawing.Point(1003, 498)
        Me.tIR_419d.MaxLength = 1
        Me.tIR_419d.Name = "tIR_419d"
        Me.tIR_419d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_419d.TabIndex = 198
        Me.tIR_419d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_618r
        '
        Me.tIR_618r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_618r.Location = New System.Drawing.Point(965, 556)
        Me.tIR_618r.MaxLength = 1
        Me.tIR_618r.Name = "tIR_618r"
        Me.tIR_618r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_618r.TabIndex = 253
        Me.tIR_618r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_618e
        '
        Me.tIR_618e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_618e.Location = New System.Drawing.Point(927, 556)
        Me.tIR_618e.MaxLength = 1
        Me.tIR_618e.Name = "tIR_618e"
        Me.tIR_618e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_618e.TabIndex = 252
        Me.tIR_618e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_618d
        '
        Me.tIR_618d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_618d.Location = New System.Drawing.Point(889, 556)
        Me.tIR_618d.MaxLength = 1
        Me.tIR_618d.Name = "tIR_618d"
        Me.tIR_618d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_618d.TabIndex = 261
        Me.tIR_618d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_318r
        '
        Me.tIR_318r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_318r.Location = New System.Drawing.Point(965, 468)
        Me.tIR_318r.MaxLength = 1
        Me.tIR_318r.Name = "tIR_318r"
        Me.tIR_318r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_318r.TabIndex = 169
        Me.tIR_318r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_318e
        '
        Me.tIR_318e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_318e.Location = New System.Drawing.Point(927, 468)
        Me.tIR_318e.MaxLength = 1
        Me.tIR_318e.Name = "tIR_318e"
        Me.tIR_318e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_318e.TabIndex = 168
        Me.tIR_318e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_318d
        '
        Me.tIR_318d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_318d.Location = New System.Drawing.Point(889, 468)
        Me.tIR_318d.MaxLength = 1
        Me.tIR_318d.Name = "tIR_318d"
        Me.tIR_318d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_318d.TabIndex = 258
        Me.tIR_318d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_918r
        '
        Me.tIR_918r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_918r.Location = New System.Drawing.Point(965, 644)
        Me.tIR_918r.MaxLength = 1
        Me.tIR_918r.Name = "tIR_918r"
        Me.tIR_918r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_918r.TabIndex = 337
        Me.tIR_918r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_918e
        '
        Me.tIR_918e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_918e.Location = New System.Drawing.Point(927, 644)
        Me.tIR_918e.MaxLength = 1
        Me.tIR_918e.Name = "tIR_918e"
        Me.tIR_918e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_918e.TabIndex = 336
        Me.tIR_918e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_918d
        '
        Me.tIR_918d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_918d.Location = New System.Drawing.Point(889, 644)
        Me.tIR_918d.MaxLength = 1
        Me.tIR_918d.Name = "tIR_918d"
        Me.tIR_918d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_918d.TabIndex = 255
        Me.tIR_918d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_818r
        '
        Me.tIR_818r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_818r.Location = New System.Drawing.Point(965, 614)
        Me.tIR_818r.MaxLength = 1
        Me.tIR_818r.Name = "tIR_818r"
        Me.tIR_818r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_818r.TabIndex = 309
        Me.tIR_818r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_818e
        '
        Me.tIR_818e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_818e.Location = New System.Drawing.Point(927, 614)
        Me.tIR_818e.MaxLength = 1
        Me.tIR_818e.Name = "tIR_818e"
        Me.tIR_818e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_818e.TabIndex = 308
        Me.tIR_818e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_818d
        '
        Me.tIR_818d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_818d.Location = New System.Drawing.Point(889, 614)
        Me.tIR_818d.MaxLength = 1
        Me.tIR_818d.Name = "tIR_818d"
        Me.tIR_818d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_818d.TabIndex = 252
        Me.tIR_818d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_718r
        '
        Me.tIR_718r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_718r.Location = New System.Drawing.Point(965, 585)
        Me.tIR_718r.MaxLength = 1
        Me.tIR_718r.Name = "tIR_718r"
        Me.tIR_718r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_718r.TabIndex = 281
        Me.tIR_718r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_718e
        '
        Me.tIR_718e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_718e.Location = New System.Drawing.Point(927, 585)
        Me.tIR_718e.MaxLength = 1
        Me.tIR_718e.Name = "tIR_718e"
        Me.tIR_718e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_718e.TabIndex = 280
        Me.tIR_718e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_718d
        '
        Me.tIR_718d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_718d.Location = New System.Drawing.Point(889, 585)
        Me.tIR_718d.MaxLength = 1
        Me.tIR_718d.Name = "tIR_718d"
        Me.tIR_718d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_718d.TabIndex = 249
        Me.tIR_718d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_518r
        '
        Me.tIR_518r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_518r.Location = New System.Drawing.Point(965, 527)
        Me.tIR_518r.MaxLength = 1
        Me.tIR_518r.Name = "tIR_518r"
        Me.tIR_518r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_518r.TabIndex = 225
        Me.tIR_518r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_518e
        '
        Me.tIR_518e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_518e.Location = New System.Drawing.Point(927, 527)
        Me.tIR_518e.MaxLength = 1
        Me.tIR_518e.Name = "tIR_518e"
        Me.tIR_518e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_518e.TabIndex = 224
        Me.tIR_518e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_518d
        '
        Me.tIR_518d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_518d.Location = New System.Drawing.Point(889, 527)
        Me.tIR_518d.MaxLength = 1
        Me.tIR_518d.Name = "tIR_518d"
        Me.tIR_518d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_518d.TabIndex = 246
        Me.tIR_518d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_418r
        '
        Me.tIR_418r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_418r.Location = New System.Drawing.Point(965, 498)
        Me.tIR_418r.MaxLength = 1
        Me.tIR_418r.Name = "tIR_418r"
        Me.tIR_418r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_418r.TabIndex = 197
        Me.tIR_418r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_418e
        '
        Me.tIR_418e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_418e.Location = New System.Drawing.Point(927, 498)
        Me.tIR_418e.MaxLength = 1
        Me.tIR_418e.Name = "tIR_418e"
        Me.tIR_418e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_418e.TabIndex = 196
        Me.tIR_418e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_418d
        '
        Me.tIR_418d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_418d.Location = New System.Drawing.Point(889, 498)
        Me.tIR_418d.MaxLength = 1
        Me.tIR_418d.Name = "tIR_418d"
        Me.tIR_418d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_418d.TabIndex = 243
        Me.tIR_418d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_617r
        '
        Me.tIR_617r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_617r.Location = New System.Drawing.Point(759, 556)
        Me.tIR_617r.MaxLength = 1
        Me.tIR_617r.Name = "tIR_617r"
        Me.tIR_617r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_617r.TabIndex = 250
        Me.tIR_617r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_617e
        '
        Me.tIR_617e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_617e.Location = New System.Drawing.Point(721, 556)
        Me.tIR_617e.MaxLength = 1
        Me.tIR_617e.Name = "tIR_617e"
        Me.tIR_617e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_617e.TabIndex = 249
        Me.tIR_617e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_617d
        '
        Me.tIR_617d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_617d.Location = New System.Drawing.Point(683, 556)
        Me.tIR_617d.MaxLength = 1
        Me.tIR_617d.Name = "tIR_617d"
        Me.tIR_617d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_617d.TabIndex = 248
        Me.tIR_617d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_317r
        '
        Me.tIR_317r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_317r.Location = New System.Drawing.Point(759, 468)
        Me.tIR_317r.MaxLength = 1
        Me.tIR_317r.Name = "tIR_317r"
        Me.tIR_317r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_317r.TabIndex = 166
        Me.tIR_317r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_317e
        '
        Me.tIR_317e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_317e.Location = New System.Drawing.Point(721, 468)
        Me.tIR_317e.MaxLength = 1
        Me.tIR_317e.Name = "tIR_317e"
        Me.tIR_317e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_317e.TabIndex = 165
        Me.tIR_317e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_317d
        '
        Me.tIR_317d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_317d.Location = New System.Drawing.Point(683, 468)
        Me.tIR_317d.MaxLength = 1
        Me.tIR_317d.Name = "tIR_317d"
        Me.tIR_317d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_317d.TabIndex = 164
        Me.tIR_317d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_917r
        '
        Me.tIR_917r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_917r.Location = New System.Drawing.Point(759, 644)
        Me.tIR_917r.MaxLength = 1
        Me.tIR_917r.Name = "tIR_917r"
        Me.tIR_917r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_917r.TabIndex = 334
        Me.tIR_917r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_917e
        '
        Me.tIR_917e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_917e.Location = New System.Drawing.Point(721, 644)
        Me.tIR_917e.MaxLength = 1
        Me.tIR_917e.Name = "tIR_917e"
        Me.tIR_917e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_917e.TabIndex = 333
        Me.tIR_917e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_917d
        '
        Me.tIR_917d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_917d.Location = New System.Drawing.Point(683, 644)
        Me.tIR_917d.MaxLength = 1
        Me.tIR_917d.Name = "tIR_917d"
        Me.tIR_917d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_917d.TabIndex = 332
        Me.tIR_917d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_817r
        '
        Me.tIR_817r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_817r.Location = New System.Drawing.Point(759, 614)
        Me.tIR_817r.MaxLength = 1
        Me.tIR_817r.Name = "tIR_817r"
        Me.tIR_817r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_817r.TabIndex = 306
        Me.tIR_817r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_817e
        '
        Me.tIR_817e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_817e.Location = New System.Drawing.Point(721, 614)
        Me.tIR_817e.MaxLength = 1
        Me.tIR_817e.Name = "tIR_817e"
        Me.tIR_817e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_817e.TabIndex = 305
        Me.tIR_817e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_817d
        '
        Me.tIR_817d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_817d.Location = New System.Drawing.Point(683, 614)
        Me.tIR_817d.MaxLength = 1
        Me.tIR_817d.Name = "tIR_817d"
        Me.tIR_817d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_817d.TabIndex = 304
        Me.tIR_817d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_717r
        '
        Me.tIR_717r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_717r.Location = New System.Drawing.Point(759, 585)
        Me.tIR_717r.MaxLength = 1
        Me.tIR_717r.Name = "tIR_717r"
        Me.tIR_717r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_717r.TabIndex = 278
        Me.tIR_717r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_717e
        '
        Me.tIR_717e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_717e.Location = New System.Drawing.Point(721, 585)
        Me.tIR_717e.MaxLength = 1
        Me.tIR_717e.Name = "tIR_717e"
        Me.tIR_717e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_717e.TabIndex = 277
        Me.tIR_717e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_717d
        '
        Me.tIR_717d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_717d.Location = New System.Drawing.Point(683, 585)
        Me.tIR_717d.MaxLength = 1
        Me.tIR_717d.Name = "tIR_717d"
        Me.tIR_717d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_717d.TabIndex = 276
        Me.tIR_717d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_517r
        '
        Me.tIR_517r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_517r.Location = New System.Drawing.Point(759, 527)
        Me.tIR_517r.MaxLength = 1
        Me.tIR_517r.Name = "tIR_517r"
        Me.tIR_517r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_517r.TabIndex = 222
        Me.tIR_517r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_517e
        '
        Me.tIR_517e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_517e.Location = New System.Drawing.Point(721, 527)
        Me.tIR_517e.MaxLength = 1
        Me.tIR_517e.Name = "tIR_517e"
        Me.tIR_517e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_517e.TabIndex = 221
        Me.tIR_517e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_517d
        '
        Me.tIR_517d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_517d.Location = New System.Drawing.Point(683, 527)
        Me.tIR_517d.MaxLength = 1
        Me.tIR_517d.Name = "tIR_517d"
        Me.tIR_517d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_517d.TabIndex = 220
        Me.tIR_517d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_417r
        '
        Me.tIR_417r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_417r.Location = New System.Drawing.Point(759, 498)
        Me.tIR_417r.MaxLength = 1
    End Sub

End Class
