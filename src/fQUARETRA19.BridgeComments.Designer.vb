Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA19))
        Me.tIR_113r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_113r.TabIndex = 98
        Me.tIR_113r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_113e
        '
        Me.tIR_113e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_113e.Location = New System.Drawing.Point(271, 409)
        Me.tIR_113e.MaxLength = 1
        Me.tIR_113e.Name = "tIR_113e"
        Me.tIR_113e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_113e.TabIndex = 97
        Me.tIR_113e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_113d
        '
        Me.tIR_113d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_113d.Location = New System.Drawing.Point(233, 409)
        Me.tIR_113d.MaxLength = 1
        Me.tIR_113d.Name = "tIR_113d"
        Me.tIR_113d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_113d.TabIndex = 96
        Me.tIR_113d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_212r
        '
        Me.tIR_212r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_212r.Location = New System.Drawing.Point(195, 439)
        Me.tIR_212r.MaxLength = 1
        Me.tIR_212r.Name = "tIR_212r"
        Me.tIR_212r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_212r.TabIndex = 123
        Me.tIR_212r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_212e
        '
        Me.tIR_212e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_212e.Location = New System.Drawing.Point(157, 439)
        Me.tIR_212e.MaxLength = 1
        Me.tIR_212e.Name = "tIR_212e"
        Me.tIR_212e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_212e.TabIndex = 122
        Me.tIR_212e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_212d
        '
        Me.tIR_212d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_212d.Location = New System.Drawing.Point(119, 439)
        Me.tIR_212d.MaxLength = 1
        Me.tIR_212d.Name = "tIR_212d"
        Me.tIR_212d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_212d.TabIndex = 121
        Me.tIR_212d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_112r
        '
        Me.tIR_112r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_112r.Location = New System.Drawing.Point(195, 409)
        Me.tIR_112r.MaxLength = 1
        Me.tIR_112r.Name = "tIR_112r"
        Me.tIR_112r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_112r.TabIndex = 95
        Me.tIR_112r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_112e
        '
        Me.tIR_112e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_112e.Location = New System.Drawing.Point(157, 409)
        Me.tIR_112e.MaxLength = 1
        Me.tIR_112e.Name = "tIR_112e"
        Me.tIR_112e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_112e.TabIndex = 94
        Me.tIR_112e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_112d
        '
        Me.tIR_112d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_112d.Location = New System.Drawing.Point(119, 409)
        Me.tIR_112d.MaxLength = 1
        Me.tIR_112d.Name = "tIR_112d"
        Me.tIR_112d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_112d.TabIndex = 93
        Me.tIR_112d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_209r
        '
        Me.tIR_209r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_209r.Location = New System.Drawing.Point(1098, 151)
        Me.tIR_209r.MaxLength = 1
        Me.tIR_209r.Name = "tIR_209r"
        Me.tIR_209r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_209r.TabIndex = 55
        Me.tIR_209r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_209e
        '
        Me.tIR_209e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_209e.Location = New System.Drawing.Point(1060, 151)
        Me.tIR_209e.MaxLength = 1
        Me.tIR_209e.Name = "tIR_209e"
        Me.tIR_209e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_209e.TabIndex = 54
        Me.tIR_209e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_209d
        '
        Me.tIR_209d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_209d.Location = New System.Drawing.Point(1022, 151)
        Me.tIR_209d.MaxLength = 1
        Me.tIR_209d.Name = "tIR_209d"
        Me.tIR_209d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_209d.TabIndex = 53
        Me.tIR_209d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_109r
        '
        Me.tIR_109r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_109r.Location = New System.Drawing.Point(1098, 122)
        Me.tIR_109r.MaxLength = 1
        Me.tIR_109r.Name = "tIR_109r"
        Me.tIR_109r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_109r.TabIndex = 27
        Me.tIR_109r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_109e
        '
        Me.tIR_109e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_109e.Location = New System.Drawing.Point(1060, 122)
        Me.tIR_109e.MaxLength = 1
        Me.tIR_109e.Name = "tIR_109e"
        Me.tIR_109e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_109e.TabIndex = 26
        Me.tIR_109e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_109d
        '
        Me.tIR_109d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_109d.Location = New System.Drawing.Point(1022, 122)
        Me.tIR_109d.MaxLength = 1
        Me.tIR_109d.Name = "tIR_109d"
        Me.tIR_109d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_109d.TabIndex = 25
        Me.tIR_109d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_208r
        '
        Me.tIR_208r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_208r.Location = New System.Drawing.Point(985, 151)
        Me.tIR_208r.MaxLength = 1
        Me.tIR_208r.Name = "tIR_208r"
        Me.tIR_208r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_208r.TabIndex = 52
        Me.tIR_208r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_208e
        '
        Me.tIR_208e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_208e.Location = New System.Drawing.Point(947, 151)
        Me.tIR_208e.MaxLength = 1
        Me.tIR_208e.Name = "tIR_208e"
        Me.tIR_208e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_208e.TabIndex = 51
        Me.tIR_208e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_208d
        '
        Me.tIR_208d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_208d.Location = New System.Drawing.Point(909, 151)
        Me.tIR_208d.MaxLength = 1
        Me.tIR_208d.Name = "tIR_208d"
        Me.tIR_208d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_208d.TabIndex = 50
        Me.tIR_208d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_108r
        '
        Me.tIR_108r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_108r.Location = New System.Drawing.Point(985, 122)
        Me.tIR_108r.MaxLength = 1
        Me.tIR_108r.Name = "tIR_108r"
        Me.tIR_108r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_108r.TabIndex = 24
        Me.tIR_108r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_108e
        '
        Me.tIR_108e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_108e.Location = New System.Drawing.Point(947, 122)
        Me.tIR_108e.MaxLength = 1
        Me.tIR_108e.Name = "tIR_108e"
        Me.tIR_108e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_108e.TabIndex = 23
        Me.tIR_108e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_108d
        '
        Me.tIR_108d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_108d.Location = New System.Drawing.Point(909, 122)
        Me.tIR_108d.MaxLength = 1
        Me.tIR_108d.Name = "tIR_108d"
        Me.tIR_108d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_108d.TabIndex = 22
        Me.tIR_108d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_203r
        '
        Me.tIR_203r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_203r.Location = New System.Drawing.Point(421, 151)
        Me.tIR_203r.MaxLength = 1
        Me.tIR_203r.Name = "tIR_203r"
        Me.tIR_203r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_203r.TabIndex = 37
        Me.tIR_203r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_203e
        '
        Me.tIR_203e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_203e.Location = New System.Drawing.Point(384, 151)
        Me.tIR_203e.MaxLength = 1
        Me.tIR_203e.Name = "tIR_203e"
        Me.tIR_203e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_203e.TabIndex = 36
        Me.tIR_203e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_203d
        '
        Me.tIR_203d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_203d.Location = New System.Drawing.Point(346, 151)
        Me.tIR_203d.MaxLength = 1
        Me.tIR_203d.Name = "tIR_203d"
        Me.tIR_203d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_203d.TabIndex = 35
        Me.tIR_203d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_103r
        '
        Me.tIR_103r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_103r.Location = New System.Drawing.Point(421, 122)
        Me.tIR_103r.MaxLength = 1
        Me.tIR_103r.Name = "tIR_103r"
        Me.tIR_103r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_103r.TabIndex = 9
        Me.tIR_103r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_103e
        '
        Me.tIR_103e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_103e.Location = New System.Drawing.Point(384, 122)
        Me.tIR_103e.MaxLength = 1
        Me.tIR_103e.Name = "tIR_103e"
        Me.tIR_103e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_103e.TabIndex = 8
        Me.tIR_103e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_103d
        '
        Me.tIR_103d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_103d.Location = New System.Drawing.Point(346, 122)
        Me.tIR_103d.MaxLength = 1
        Me.tIR_103d.Name = "tIR_103d"
        Me.tIR_103d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_103d.TabIndex = 7
        Me.tIR_103d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_202r
        '
        Me.tIR_202r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_202r.Location = New System.Drawing.Point(308, 151)
        Me.tIR_202r.MaxLength = 1
        Me.tIR_202r.Name = "tIR_202r"
        Me.tIR_202r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_202r.TabIndex = 34
        Me.tIR_202r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_202e
        '
        Me.tIR_202e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_202e.Location = New System.Drawing.Point(270, 151)
        Me.tIR_202e.MaxLength = 1
        Me.tIR_202e.Name = "tIR_202e"
        Me.tIR_202e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_202e.TabIndex = 33
        Me.tIR_202e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_202d
        '
        Me.tIR_202d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_202d.Location = New System.Drawing.Point(232, 151)
        Me.tIR_202d.MaxLength = 1
        Me.tIR_202d.Name = "tIR_202d"
        Me.tIR_202d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_202d.TabIndex = 32
        Me.tIR_202d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_102r
        '
        Me.tIR_102r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_102r.Location = New System.Drawing.Point(308, 122)
        Me.tIR_102r.MaxLength = 1
        Me.tIR_102r.Name = "tIR_102r"
        Me.tIR_102r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_102r.TabIndex = 6
        Me.tIR_102r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_102e
        '
        Me.tIR_102e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_102e.Location = New System.Drawing.Point(270, 122)
        Me.tIR_102e.MaxLength = 1
        Me.tIR_102e.Name = "tIR_102e"
        Me.tIR_102e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_102e.TabIndex = 5
        Me.tIR_102e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_102d
        '
        Me.tIR_102d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_102d.Location = New System.Drawing.Point(232, 122)
        Me.tIR_102d.MaxLength = 1
        Me.tIR_102d.Name = "tIR_102d"
        Me.tIR_102d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_102d.TabIndex = 4
        Me.tIR_102d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_207r
        '
        Me.tIR_207r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_207r.Location = New System.Drawing.Point(873, 151)
        Me.tIR_207r.MaxLength = 1
        Me.tIR_207r.Name = "tIR_207r"
        Me.tIR_207r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_207r.TabIndex = 49
        Me.tIR_207r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_207e
        '
        Me.tIR_207e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_207e.Location = New System.Drawing.Point(835, 151)
        Me.tIR_207e.MaxLength = 1
        Me.tIR_207e.Name = "tIR_207e"
        Me.tIR_207e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_207e.TabIndex = 48
        Me.tIR_207e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_207d
        '
        Me.tIR_207d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_207d.Location = New System.Drawing.Point(797, 151)
        Me.tIR_207d.MaxLength = 1
        Me.tIR_207d.Name = "tIR_207d"
        Me.tIR_207d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_207d.TabIndex = 47
        Me.tIR_207d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_107r
        '
        Me.tIR_107r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_107r.Location = New System.Drawing.Point(873, 122)
        Me.tIR_107r.MaxLength = 1
        Me.tIR_107r.Name = "tIR_107r"
        Me.tIR_107r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_107r.TabIndex = 21
        Me.tIR_107r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_107e
        '
        Me.tIR_107e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_107e.Location = New System.Drawing.Point(835, 122)
        Me.tIR_107e.MaxLength = 1
        Me.tIR_107e.Name = "tIR_107e"
        Me.tIR_107e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_107e.TabIndex = 20
        Me.tIR_107e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_107d
        '
        Me.tIR_107d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_107d.Location = New System.Drawing.Point(797, 122)
        Me.tIR_107d.MaxLength = 1
        Me.tIR_107d.Name = "tIR_107d"
        Me.tIR_107d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_107d.TabIndex = 19
        Me.tIR_107d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_206r
        '
        Me.tIR_206r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_206r.Location = New System.Drawing.Point(760, 151)
        Me.tIR_206r.MaxLength = 1
        Me.tIR_206r.Name = "tIR_206r"
        Me.tIR_206r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_206r.TabIndex = 46
        Me.tIR_206r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_206e
        '
        Me.tIR_206e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_206e.Location = New System.Drawing.Point(722, 151)
        Me.tIR_206e.MaxLength = 1
        Me.tIR_206e.Name = "tIR_206e"
        Me.tIR_206e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_206e.TabIndex = 45
        Me.tIR_206e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_206d
        '
        Me.tIR_206d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_206d.Location = New System.Drawing.Point(684, 151)
        Me.tIR_206d.MaxLength = 1
        Me.tIR_206d.Name = "tIR_206d"
        Me.tIR_206d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_206d.TabIndex = 44
        Me.tIR_206d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_106r
        '
        Me.tIR_106r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_106r.Location = New System.Drawing.Point(760, 122)
        Me.tIR_106r.MaxLength = 1
        Me.tIR_106r.Name = "tIR_106r"
        Me.tIR_106r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_106r.TabIndex = 18
        Me.tIR_106r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_106e
        '
        Me.tIR_106e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_106e.Location = New System.Drawing.Point(722, 122)
        Me.tIR_106e.MaxLength = 1
        Me.tIR_106e.Name = "tIR_106e"
        Me.tIR_106e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_106e.TabIndex = 17
        Me.tIR_106e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_106d
        '
        Me.tIR_106d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_106d.Location = New System.Drawing.Point(684, 122)
        Me.tIR_106d.MaxLength = 1
        Me.tIR_106d.Name = "tIR_106d"
        Me.tIR_106d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_106d.TabIndex = 16
        Me.tIR_106d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_205r
        '
        Me.tIR_205r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_205r.Location = New System.Drawing.Point(647, 151)
        Me.tIR_205r.MaxLength = 1
        Me.tIR_205r.Name = "tIR_205r"
        Me.tIR_205r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_205r.TabIndex = 43
        Me.tIR_205r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_205e
        '
        Me.tIR_205e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_205e.Location = New System.Drawing.Point(609, 151)
        Me.tIR_205e.MaxLength = 1
        Me.tIR_205e.Name = "tIR_205e"
        Me.tIR_205e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_205e.TabIndex = 42
        Me.tIR_205e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_205d
        '
        Me.tIR_205d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_205d.Location = New System.Drawing.Point(572, 151)
        Me.tIR_205d.MaxLength = 1
        Me.tIR_205d.Name = "tIR_205d"
        Me.tIR_205d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_205d.TabIndex = 41
        Me.tIR_205d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_105r
        '
        Me.tIR_105r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_105r.Location = New System.Drawing.Point(647, 122)
        Me.tIR_105r.MaxLength = 1
        Me.tIR_105r.Name = "tIR_105r"
        Me.tIR_105r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_105r.TabIndex = 15
        Me.tIR_105r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_105e
        '
        Me.tIR_105e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_105e.Location = New System.Drawing.Point(609, 122)
        Me.tIR_105e.MaxLength = 1
        Me.tIR_105e.Name = "tIR_105e"
        Me.tIR_105e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_105e.TabIndex = 14
        Me.tIR_105e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_105d
        '
        Me.tIR_105d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_105d.Location = New System.Drawing.Point(572, 122)
        Me.tIR_105d.MaxLength = 1
        Me.tIR_105d.Name = "tIR_105d"
        Me.tIR_105d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_105d.TabIndex = 13
        Me.tIR_105d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_204r
        '
        Me.tIR_204r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_204r.Location = New System.Drawing.Point(534, 151)
        Me.tIR_204r.MaxLength = 1
        Me.tIR_204r.Name = "tIR_204r"
        Me.tIR_204r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_204r.TabIndex = 40
        Me.tIR_204r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_204e
        '
        Me.tIR_204e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_204e.Location = New System.Drawing.Point(496, 151)
        Me.tIR_204e.MaxLength = 1
        Me.tIR_204e.Name = "tIR_204e"
        Me.tIR_204e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_204e.TabIndex = 39
        Me.tIR_204e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_204d
        '
        Me.tIR_204d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_204d.Location = New System.Drawing.Point(458, 151)
        Me.tIR_204d.MaxLength = 1
        Me.tIR_204d.Name = "tIR_204d"
        Me.tIR_204d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_204d.TabIndex = 38
        Me.tIR_204d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_104r
        '
        Me.tIR_104r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_104r.Location = New System.Drawing.Point(534, 122)
        Me.tIR_104r.MaxLength = 1
        Me.tIR_104r.Name = "tIR_104r"
        Me.tIR_104r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_104r.TabIndex = 12
        Me.tIR_104r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_104e
        '
        Me.tIR_104e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_104e.Location = New System.Drawing.Point(496, 122)
        Me.tIR_104e.MaxLength = 1
        Me.tIR_104e.Name = "tIR_104e"
        Me.tIR_104e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_104e.TabIndex = 11
        Me.tIR_104e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_104d
        '
        Me.tIR_104d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_104d.Location = New System.Drawing.Point(458, 122)
        Me.tIR_104d.MaxLength = 1
        Me.tIR_104d.Name = "tIR_104d"
        Me.tIR_104d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_104d.TabIndex = 10
        Me.tIR_104d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_201r
        '
        Me.tIR_201r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_201r.Location = New System.Drawing.Point(195, 151)
        Me.tIR_201r.MaxLength = 1
        Me.tIR_201r.Name = "tIR_201r"
        Me.tIR_201r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_201r.TabIndex = 31
        Me.tIR_201r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_201e
        '
        Me.tIR_201e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_201e.Location = New System.Drawing.Point(157, 151)
        Me.tIR_201e.MaxLength = 1
        Me.tIR_201e.Name = "tIR_201e"
        Me.tIR_201e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_201e.TabIndex = 30
        Me.tIR_201e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_201d
        '
        Me.tIR_201d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_201d.Location = New System.Drawing.Point(119, 151)
        Me.tIR_201d.MaxLength = 1
        Me.tIR_201d.Name = "tIR_201d"
        Me.tIR_201d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_201d.TabIndex = 29
        Me.tIR_201d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_101r
        '
        Me.tIR_101r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_101r.Location = New System.Drawing.Point(195, 122)
        Me.tIR_101r.MaxLength = 1
        Me.tIR_101r.Name = "tIR_101r"
        Me.tIR_101r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_101r.TabIndex = 3
        Me.tIR_101r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_101e
        '
        Me.tIR_101e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_101e.Location = New System.Drawing.Point(157, 122)
        Me.tIR_101e.MaxLength = 1
        Me.tIR_101e.Name = "tIR_101e"
        Me.tIR_101e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_101e.TabIndex = 2
        Me.tIR_101e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_101d
        '
        Me.tIR_101d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_101d.Location = New System.Drawing.Point(119, 122)
        Me.tIR_101d.MaxLength = 1
        Me.tIR_101d.Name = "tIR_101d"
        Me.tIR_101d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_101d.TabIndex = 1
        Me.tIR_101d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.cmbUBIUN)
        Me.TabPage3.Controls.Add(Me.cmbUBIU)
        Me.TabPage3.Controls.Add(Me.cmbFI)
        Me.TabPage3.Controls.Add(Me.CmbU)
        Me.TabPage3.Controls.Add(Me.tCP_Comments)
        Me.TabPage3.Controls.Add(Me.tCP_FIR)
        Me.TabPage3.Controls.Add(Me.tCP_UBIUN)
        Me.TabPage3.Controls.Add(Me.tCP_UBIU)
        Me.TabPage3.Controls.Add(Me.tCP_FI)
        Me.TabPage3.Controls.Add(Me.tCP_R12)
        Me.TabPage3.Controls.Add(Me.tCP_R11)
        Me.TabPage3.Controls.Add(Me.tCP_R10)
        Me.TabPage3.Controls.Add(Me.tCP_R09)
        Me.TabPage3.Controls.Add(Me.tCP_R08)
        Me.TabPage3.Controls.Add(Me.tCP_R07)
        Me.TabPage3.Controls.Add(Me.tCP_R06)
        Me.TabPage3.Controls.Add(Me.tCP_R05)
        Me.TabPage3.Controls.Add(Me.tCP_R04)
        Me.TabPage3.Controls.Add(Me.tCP_R03)
        Me.TabPage3.Controls.Add(Me.tCP_R02)
        Me.TabPage3.Controls.Add(Me.tCP_R01)
        Me.TabPage3.Controls.Add(Me.tCP_A12)
        Me.TabPage3.Controls.Add(Me.tCP_A11)
        Me.TabPage3.Controls.Add(Me.tCP_A10)
        Me.TabPage3.Controls.Add(Me.tCP_A09)
        Me.TabPage3.Controls.Add(Me.tCP_A08)
        Me.TabPage3.Controls.Add(Me.tCP_A07)
        Me.TabPage3.Controls.Add(Me.tCP_A06)
        Me.TabPage3.Controls.Add(Me.tCP_A05)
        Me.TabPage3.Controls.Add(Me.tCP_A04)
        Me.TabPage3.Controls.Add(Me.tCP_A03)
        Me.TabPage3.Controls.Add(Me.tCP_A02)
        Me.TabPage3.Controls.Add(Me.tCP_A01)
        Me.TabPage3.Controls.Add(Me.tCP_P12)
        Me.TabPage3.Controls.Add(Me.tCP_P11)
        Me.TabPage3.Controls.Add(Me.tCP_P10)
        Me.TabPage3.Controls.Add(Me.tCP_P09)
        Me.TabPage3.Controls.Add(Me.tCP_P08)
        Me.TabPage3.Controls.Add(Me.tCP_P07)
        Me.TabPage3.Controls.Add(Me.tCP_P06)
        Me.TabPage3.Controls.Add(Me.tCP_P05)
        Me.TabPage3.Controls.Add(Me.tCP_P04)
        Me.TabPage3.Controls.Add(Me.tCP_P03)
        Me.TabPage3.Controls.Add(Me.tCP_P02)
        Me.TabPage3.Controls.Add(Me.tCP_P01)
        Me.TabPage3.Controls.Add(Me.tCP_U12)
        Me.TabPage3.Controls.Add(Me.tCP_U11)
        Me.TabPage3.Controls.Add(Me.tCP_U10)
        Me.TabPage3.Controls.Add(Me.tCP_U09)
        Me.TabPage3.Controls.Add(Me.tCP_U08)
        Me.TabPage3.Controls.Add(Me.tCP_U07)
        Me.TabPage3.Controls.Add(Me.tCP_U06)
        Me.TabPage3.Controls.Add(Me.tCP_U05)
        Me.TabPage3.Controls.Add(Me.tCP_U04)
        Me.TabPage3.Controls.Add(Me.tCP_U03)
        Me.TabPage3.Controls.Add(Me.tCP_U02)
        Me.TabPage3.Controls.Add(Me.tCP_U01)
        Me.TabPage3.Controls.Add(Me.tCP_M12)
        Me.TabPage3.Controls.Add(Me.tCP_MF11)
        Me.TabPage3.Controls.Add(Me.tCP_MF10)
        Me.TabPage3.Controls.Add(Me.tCP_MF09)
        Me.TabPage3.Controls.Add(Me.tCP_MF08)
        Me.TabPage3.Controls.Add(Me.tCP_MF07)
        Me.TabPage3.Controls.Add(Me.tCP_MF06)
        Me.TabPage3.Controls.Add(Me.tCP_MF05)
        Me.TabPage3.Controls.Add(Me.tCP_MF04)
        Me.TabPage3.Controls.Add(Me.tCP_MF03)
        Me.TabPage3.Controls.Add(Me.tCP_MF02)
        Me.TabPage3.Controls.Add(Me.tCP_MF01)
        Me.TabPage3.Controls.Add(Me.tCP_Ph12)
        Me.TabPage3.Controls.Add(Me.tCP_Ph11)
        Me.TabPage3.Controls.Add(Me.tCP_Ph10)
        Me.TabPage3.Controls.Add(Me.tCP_Ph09)
        Me.TabPage3.Controls.Add(Me.tCP_Ph08)
        Me.TabPage3.Controls.Add(Me.tCP_Ph07)
        Me.TabPage3.Controls.Add(Me.tCP_Ph06)
        Me.TabPage3.Controls.Add(Me.tCP_Ph05)
        Me.TabPage3.Controls.Add(Me.tCP_Ph04)
        Me.TabPage3.Controls.Add(Me.tCP_Ph03)
        Me.TabPage3.Controls.Add(Me.tCP_Ph02)
        Me.TabPage3.Controls.Add(Me.tCP_Ph01)
        Me.TabPage3.Controls.Add(Me.tCP_MS12)
        Me.TabPage3.Controls.Add(Me.tCP_MS11)
        Me.TabPage3.Controls.Add(Me.tCP_MS10)
        Me.TabPage3.Controls.Add(Me.tCP_MS09)
        Me.TabPage3.Controls.Add(Me.tCP_MS08)
        Me.TabPage3.Controls.Add(Me.tCP_MS07)
        Me.TabPage3.Controls.Add(Me.tCP_MS06)
        Me.TabPage3.Controls.Add(Me.tCP_MS05)
        Me.TabPage3.Controls.Add(Me.tCP_MS04)
        Me.TabPage3.Controls.Add(Me.tCP_MS03)
        Me.TabPage3.Controls.Add(Me.tCP_MS02)
        Me.TabPage3.Controls.Add(Me.tCP_MS01)
        Me.TabPage3.Controls.Add(Me.tCP_UN012)
        Me.TabPage3.Controls.Add(Me.tCP_UN011)
        Me.TabPage3.Controls.Add(Me.tCP_UN010)
        Me.TabPage3.Controls.Add(Me.tCP_UN09)
        Me.TabPage3.Controls.Add(Me.tCP_UN08)
        Me.TabPage3.Controls.Add(Me.tCP_UN07)
        Me.TabPage3.Controls.Add(Me.tCP_UN06)
        Me.TabPage3.Controls.Add(Me.tCP_UN05)
        Me.TabPage3.Controls.Add(Me.tCP_UN04)
        Me.TabPage3.Controls.Add(Me.tCP_UN03)
        Me.TabPage3.Controls.Add(Me.tCP_UN02)
        Me.TabPage3.Controls.Add(Me.tCP_UN01)
        Me.TabPage3.Controls.Add(Me.tCP_Q012)
        Me.TabPage3.Controls.Add(Me.tCP_Q011)
        Me.TabPage3.Controls.Add(Me.tCP_Q010)
        Me.TabPage3.Controls.Add(Me.tCP_Q09)
        Me.TabPage3.Controls.Add(Me.tCP_Q08)
        Me.TabPage3.Controls.Add(Me.tCP_Q07)
        Me.TabPage3.Controls.Add(Me.tCP_Q06)
        Me.TabPage3.Controls.Add(Me.tCP_Q05)
        Me.TabPage3.Controls.Add(Me.tCP_Q04)
        Me.TabPage3.Controls.Add(Me.tCP_Q03)
        Me.TabPage3.Controls.Add(Me.tCP_Q02)
        Me.TabPage3.Controls.Add(Me.tCP_Q01)
        Me.TabPage3.Controls.Add(Me.tCP_I12)
        Me.TabPage3.Controls.Add(Me.tCP_I11)
        Me.TabPage3.Controls.Add(Me.tCP_I10)
        Me.TabPage3.Controls.Add(Me.tCP_I09)
        Me.TabPage3.Controls.Add(Me.tCP_I08)
        Me.TabPage3.Controls.Add(Me.tCP_I07)
        Me.TabPage3.Controls.Add(Me.tCP_I06)
        Me.TabPage3.Controls.Add(Me.tCP_I05)
        Me.TabPage3.Controls.Add(Me.tCP_I04)
        Me.TabPage3.Controls.Add(Me.tCP_I03)
        Me.TabPage3.Controls.Add(Me.tCP_I02)
        Me.TabPage3.Controls.Add(Me.tCP_I01)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1232, 672)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Comments and Photographs"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmbUBIUN
        '
        Me.cmbUBIUN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbUBIUN.FormattingEnabled = True
        Me.cmbUBIUN.ItemHeight = 17
        Me.cmbUBIUN.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbUBIUN.Location = New System.Drawing.Point(1070, 376)
        Me.cmbUBIUN.Name = "cmbUBIUN"
        Me.cmbUBIUN.Size = New System.Drawing.Size(36, 38)
        Me.cmbUBIUN.TabIndex = 361
        Me.cmbUBIUN.Visible = False
        '
        'cmbUBIU
        '
        Me.cmbUBIU.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbUBIU.FormattingEnabled = True
        Me.cmbUBIU.ItemHeight = 17
        Me.cmbUBIU.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbUBIU.Location = New System.Drawing.Point(1005, 376)
        Me.cmbUBIU.Name = "cmbUBIU"
        Me.cmbUBIU.Size = New System.Drawing.Size(36, 38)
        Me.cmbUBIU.TabIndex = 360
        Me.cmbUBIU.Visible = False
        '
        'cmbFI
        '
        Me.cmbFI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbFI.FormattingEnabled = True
        Me.cmbFI.ItemHeight = 17
        Me.cmbFI.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbFI.Location = New System.Drawing.Point(941, 376)
        Me.cmbFI.Name = "cmbFI"
        Me.cmbFI.Size = New System.Drawing.Size(36, 38)
        Me.cmbFI.TabIndex = 359
        Me.cmbFI.Visible = False
        '
        'CmbU
        '
        Me.CmbU.FormattingEnabled = True
        Me.CmbU.Items.AddRange(New Object() {"R", "0", "1", "2", "3", "4"})
        Me.CmbU.Location = New System.Drawing.Point(862, 376)
        Me.CmbU.Name = "CmbU"
        Me.CmbU.Size = New System.Drawing.Size(39, 25)
        Me.CmbU.TabIndex = 351
        Me.CmbU.Visible = False
        '
        'tCP_Comments
        '
        Me.tCP_Comments.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Comments.Location = New System.Drawing.Point(13, 405)
        Me.tCP_Comments.Multiline = True
        Me.tCP_Comments.Name = "tCP_Comments"
        Me.tCP_Comments.Size = New System.Drawing.Size(1202, 68)
        Me.tCP_Comments.TabIndex = 124
        '
        'tCP_FIR
        '
        Me.tCP_FIR.BackColor = System.Drawing.Color.MintCream
        Me.tCP_FIR.Location = New System.Drawing.Point(837, 487)
        Me.tCP_FIR.Multiline = True
        Me.tCP_FIR.Name = "tCP_FIR"
        Me.tCP_FIR.Size = New System.Drawing.Size(379, 71)
        Me.tCP_FIR.TabIndex = 121
        '
        'tCP_UBIUN
        '
        Me.tCP_UBIUN.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UBIUN.Location = New System.Drawing.Point(388, 539)
        Me.tCP_UBIUN.Name = "tCP_UBIUN"
        Me.tCP_UBIUN.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UBIUN.TabIndex = 123
        Me.tCP_UBIUN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_UBIU
        '
        Me.tCP_UBIU.BackColor = System.Drawing.Color.MintCream
        Me.tCP_UBIU.Location = New System.Drawing.Point(388, 512)
        Me.tCP_UBIU.Name = "tCP_UBIU"
        Me.tCP_UBIU.Size = New System.Drawing.Size(43, 23)
        Me.tCP_UBIU.TabIndex = 122
        Me.tCP_UBIU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_FI
        '
        Me.tCP_FI.BackColor = System.Drawing.Color.MintCream
        Me.tCP_FI.Location = New System.Drawing.Point(388, 485)
        Me.tCP_FI.Name = "tCP_FI"
        Me.tCP_FI.Size = New System.Drawing.Size(43, 23)
        Me.tCP_FI.TabIndex = 120
        Me.tCP_FI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_R12
        '
        Me.tCP_R12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R12.Location = New System.Drawing.Point(728, 347)
        Me.tCP_R12.Name = "tCP_R12"
        Me.tCP_R12.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R12.TabIndex = 117
        '
        'tCP_R11
        '
        Me.tCP_R11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R11.Location = New System.Drawing.Point(728, 319)
        Me.tCP_R11.Name = "tCP_R11"
        Me.tCP_R11.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R11.TabIndex = 107
        '
        'tCP_R10
        '
        Me.tCP_R10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R10.Location = New System.Drawing.Point(728, 293)
        Me.tCP_R10.Name = "tCP_R10"
        Me.tCP_R10.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R10.TabIndex = 97
        '
        'tCP_R09
        '
        Me.tCP_R09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R09.Location = New System.Drawing.Point(728, 265)
        Me.tCP_R09.Name = "tCP_R09"
        Me.tCP_R09.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R09.TabIndex = 87
        '
        'tCP_R08
        '
        Me.tCP_R08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R08.Location = New System.Drawing.Point(728, 237)
        Me.tCP_R08.Name = "tCP_R08"
        Me.tCP_R08.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R08.TabIndex = 77
        '
        'tCP_R07
        '
        Me.tCP_R07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R07.Location = New System.Drawing.Point(728, 210)
        Me.tCP_R07.Name = "tCP_R07"
        Me.tCP_R07.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R07.TabIndex = 67
        '
        'tCP_R06
        '
        Me.tCP_R06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R06.Location = New System.Drawing.Point(728, 183)
        Me.tCP_R06.Name = "tCP_R06"
        Me.tCP_R06.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R06.TabIndex = 57
        '
        'tCP_R05
        '
        Me.tCP_R05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R05.Location = New System.Drawing.Point(728, 155)
        Me.tCP_R05.Name = "tCP_R05"
        Me.tCP_R05.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R05.TabIndex = 47
        '
        'tCP_R04
        '
        Me.tCP_R04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R04.Location = New System.Drawing.Point(728, 127)
        Me.tCP_R04.Name = "tCP_R04"
        Me.tCP_R04.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R04.TabIndex = 37
        '
        'tCP_R03
        '
        Me.tCP_R03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R03.Location = New System.Drawing.Point(728, 100)
        Me.tCP_R03.Name = "tCP_R03"
        Me.tCP_R03.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R03.TabIndex = 27
        '
        'tCP_R02
        '
        Me.tCP_R02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R02.Location = New System.Drawing.Point(728, 72)
        Me.tCP_R02.Name = "tCP_R02"
        Me.tCP_R02.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R02.TabIndex = 17
        '
        'tCP_R01
        '
        Me.tCP_R01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_R01.Location = New System.Drawing.Point(728, 45)
        Me.tCP_R01.Name = "tCP_R01"
        Me.tCP_R01.Size = New System.Drawing.Size(378, 23)
        Me.tCP_R01.TabIndex = 7
        '
        'tCP_A12
        '
        Me.tCP_A12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A12.Location = New System.Drawing.Point(163, 347)
        Me.tCP_A12.Name = "tCP_A12"
        Me.tCP_A12.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A12.TabIndex = 112
        '
        'tCP_A11
        '
        Me.tCP_A11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A11.Location = New System.Drawing.Point(163, 319)
        Me.tCP_A11.Name = "tCP_A11"
        Me.tCP_A11.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A11.TabIndex = 102
        '
        'tCP_A10
        '
        Me.tCP_A10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A10.Location = New System.Drawing.Point(163, 293)
        Me.tCP_A10.Name = "tCP_A10"
        Me.tCP_A10.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A10.TabIndex = 92
        '
        'tCP_A09
        '
        Me.tCP_A09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A09.Location = New System.Drawing.Point(163, 265)
        Me.tCP_A09.Name = "tCP_A09"
        Me.tCP_A09.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A09.TabIndex = 82
        '
        'tCP_A08
        '
        Me.tCP_A08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A08.Location = New System.Drawing.Point(163, 237)
        Me.tCP_A08.Name = "tCP_A08"
        Me.tCP_A08.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A08.TabIndex = 72
        '
        'tCP_A07
        '
        Me.tCP_A07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A07.Location = New System.Drawing.Point(163, 210)
        Me.tCP_A07.Name = "tCP_A07"
        Me.tCP_A07.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A07.TabIndex = 62
        '
        'tCP_A06
        '
        Me.tCP_A06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A06.Location = New System.Drawing.Point(163, 183)
        Me.tCP_A06.Name = "tCP_A06"
        Me.tCP_A06.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A06.TabIndex = 52
        '
        'tCP_A05
        '
        Me.tCP_A05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A05.Location = New System.Drawing.Point(163, 155)
        Me.tCP_A05.Name = "tCP_A05"
        Me.tCP_A05.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A05.TabIndex = 42
        '
        'tCP_A04
        '
        Me.tCP_A04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A04.Location = New System.Drawing.Point(163, 127)
        Me.tCP_A04.Name = "tCP_A04"
        Me.tCP_A04.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A04.TabIndex = 32
        '
        'tCP_A03
        '
        Me.tCP_A03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A03.Location = New System.Drawing.Point(163, 100)
        Me.tCP_A03.Name = "tCP_A03"
        Me.tCP_A03.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A03.TabIndex = 22
        '
        'tCP_A02
        '
        Me.tCP_A02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A02.Location = New System.Drawing.Point(163, 72)
        Me.tCP_A02.Name = "tCP_A02"
        Me.tCP_A02.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A02.TabIndex = 12
        '
        'tCP_A01
        '
        Me.tCP_A01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_A01.Location = New System.Drawing.Point(163, 45)
        Me.tCP_A01.Name = "tCP_A01"
        Me.tCP_A01.Size = New System.Drawing.Size(325, 23)
        Me.tCP_A01.TabIndex = 2
        '
        'tCP_P12
        '
        Me.tCP_P12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P12.Location = New System.Drawing.Point(66, 347)
        Me.tCP_P12.Name = "tCP_P12"
        Me.tCP_P12.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P12.TabIndex = 111
        Me.tCP_P12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P11
        '
        Me.tCP_P11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P11.Location = New System.Drawing.Point(66, 319)
        Me.tCP_P11.Name = "tCP_P11"
        Me.tCP_P11.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P11.TabIndex = 101
        Me.tCP_P11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P10
        '
        Me.tCP_P10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P10.Location = New System.Drawing.Point(66, 293)
        Me.tCP_P10.Name = "tCP_P10"
        Me.tCP_P10.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P10.TabIndex = 91
        Me.tCP_P10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P09
        '
        Me.tCP_P09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P09.Location = New System.Drawing.Point(66, 265)
        Me.tCP_P09.Name = "tCP_P09"
        Me.tCP_P09.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P09.TabIndex = 81
        Me.tCP_P09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P08
        '
        Me.tCP_P08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P08.Location = New System.Drawing.Point(66, 237)
        Me.tCP_P08.Name = "tCP_P08"
        Me.tCP_P08.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P08.TabIndex = 71
        Me.tCP_P08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P07
        '
        Me.tCP_P07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P07.Location = New System.Drawing.Point(66, 210)
        Me.tCP_P07.Name = "tCP_P07"
        Me.tCP_P07.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P07.TabIndex = 61
        Me.tCP_P07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P06
        '
        Me.tCP_P06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P06.Location = New System.Drawing.Point(66, 183)
        Me.tCP_P06.Name = "tCP_P06"
        Me.tCP_P06.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P06.TabIndex = 51
        Me.tCP_P06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P05
        '
        Me.tCP_P05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P05.Location = New System.Drawing.Point(66, 155)
        Me.tCP_P05.Name = "tCP_P05"
        Me.tCP_P05.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P05.TabIndex = 41
        Me.tCP_P05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P04
        '
        Me.tCP_P04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P04.Location = New System.Drawing.Point(66, 127)
        Me.tCP_P04.Name = "tCP_P04"
        Me.tCP_P04.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P04.TabIndex = 31
        Me.tCP_P04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P03
        '
        Me.tCP_P03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P03.Location = New System.Drawing.Point(66, 100)
        Me.tCP_P03.Name = "tCP_P03"
        Me.tCP_P03.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P03.TabIndex = 21
        Me.tCP_P03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P02
        '
        Me.tCP_P02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P02.Location = New System.Drawing.Point(66, 72)
        Me.tCP_P02.Name = "tCP_P02"
        Me.tCP_P02.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P02.TabIndex = 11
        Me.tCP_P02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_P01
        '
        Me.tCP_P01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_P01.Location = New System.Drawing.Point(66, 45)
        Me.tCP_P01.Name = "tCP_P01"
        Me.tCP_P01.Size = New System.Drawing.Size(86, 23)
        Me.tCP_P01.TabIndex = 1
        Me.tCP_P01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U12
        '
        Me.tCP_U12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U12.Location = New System.Drawing.Point(630, 347)
        Me.tCP_U12.Name = "tCP_U12"
        Me.tCP_U12.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U12.TabIndex = 115
        Me.tCP_U12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U11
        '
        Me.tCP_U11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U11.Location = New System.Drawing.Point(630, 319)
        Me.tCP_U11.Name = "tCP_U11"
        Me.tCP_U11.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U11.TabIndex = 105
        Me.tCP_U11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U10
        '
        Me.tCP_U10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U10.Location = New System.Drawing.Point(630, 293)
        Me.tCP_U10.Name = "tCP_U10"
        Me.tCP_U10.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U10.TabIndex = 95
        Me.tCP_U10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U09
        '
        Me.tCP_U09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U09.Location = New System.Drawing.Point(630, 265)
        Me.tCP_U09.Name = "tCP_U09"
        Me.tCP_U09.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U09.TabIndex = 85
        Me.tCP_U09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U08
        '
        Me.tCP_U08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U08.Location = New System.Drawing.Point(630, 237)
        Me.tCP_U08.Name = "tCP_U08"
        Me.tCP_U08.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U08.TabIndex = 75
        Me.tCP_U08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U07
        '
        Me.tCP_U07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U07.Location = New System.Drawing.Point(630, 210)
        Me.tCP_U07.Name = "tCP_U07"
        Me.tCP_U07.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U07.TabIndex = 65
        Me.tCP_U07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U06
        '
        Me.tCP_U06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U06.Location = New System.Drawing.Point(630, 183)
        Me.tCP_U06.Name = "tCP_U06"
        Me.tCP_U06.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U06.TabIndex = 55
        Me.tCP_U06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U05
        '
        Me.tCP_U05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U05.Location = New System.Drawing.Point(630, 155)
        Me.tCP_U05.Name = "tCP_U05"
        Me.tCP_U05.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U05.TabIndex = 45
        Me.tCP_U05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U04
        '
        Me.tCP_U04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U04.Location = New System.Drawing.Point(630, 127)
        Me.tCP_U04.Name = "tCP_U04"
        Me.tCP_U04.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U04.TabIndex = 35
        Me.tCP_U04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U03
        '
        Me.tCP_U03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U03.Location = New System.Drawing.Point(630, 100)
        Me.tCP_U03.Name = "tCP_U03"
        Me.tCP_U03.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U03.TabIndex = 25
        Me.tCP_U03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U02
        '
        Me.tCP_U02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U02.Location = New System.Drawing.Point(630, 72)
        Me.tCP_U02.Name = "tCP_U02"
        Me.tCP_U02.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U02.TabIndex = 15
        Me.tCP_U02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_U01
        '
        Me.tCP_U01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_U01.Location = New System.Drawing.Point(630, 45)
        Me.tCP_U01.Name = "tCP_U01"
        Me.tCP_U01.Size = New System.Drawing.Size(30, 23)
        Me.tCP_U01.TabIndex = 5
        Me.tCP_U01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_M12
        '
        Me.tCP_M12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_M12.Location = New System.Drawing.Point(1183, 347)
        Me.tCP_M12.Name = "tCP_M12"
        Me.tCP_M12.Size = New System.Drawing.Size(34, 23)
        Me.tCP_M12.TabIndex = 119
        Me.tCP_M12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF11
        '
        Me.tCP_MF11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF11.Location = New System.Drawing.Point(1183, 319)
        Me.tCP_MF11.Name = "tCP_MF11"
        Me.tCP_MF11.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF11.TabIndex = 109
        Me.tCP_MF11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF10
        '
        Me.tCP_MF10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF10.Location = New System.Drawing.Point(1183, 293)
        Me.tCP_MF10.Name = "tCP_MF10"
        Me.tCP_MF10.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF10.TabIndex = 99
        Me.tCP_MF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF09
        '
        Me.tCP_MF09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF09.Location = New System.Drawing.Point(1183, 265)
        Me.tCP_MF09.Name = "tCP_MF09"
        Me.tCP_MF09.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF09.TabIndex = 89
        Me.tCP_MF09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF08
        '
        Me.tCP_MF08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF08.Location = New System.Drawing.Point(1183, 237)
        Me.tCP_MF08.Name = "tCP_MF08"
        Me.tCP_MF08.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF08.TabIndex = 79
        Me.tCP_MF08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF07
        '
        Me.tCP_MF07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF07.Location = New System.Drawing.Point(1183, 210)
        Me.tCP_MF07.Name = "tCP_MF07"
        Me.tCP_MF07.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF07.TabIndex = 69
        Me.tCP_MF07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF06
        '
        Me.tCP_MF06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF06.Location = New System.Drawing.Point(1183, 183)
        Me.tCP_MF06.Name = "tCP_MF06"
        Me.tCP_MF06.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF06.TabIndex = 59
        Me.tCP_MF06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF05
        '
        Me.tCP_MF05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF05.Location = New System.Drawing.Point(1183, 155)
        Me.tCP_MF05.Name = "tCP_MF05"
        Me.tCP_MF05.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF05.TabIndex = 49
        Me.tCP_MF05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF04
        '
        Me.tCP_MF04.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF04.Location = New System.Drawing.Point(1183, 127)
        Me.tCP_MF04.Name = "tCP_MF04"
        Me.tCP_MF04.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF04.TabIndex = 39
        Me.tCP_MF04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF03
        '
        Me.tCP_MF03.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF03.Location = New System.Drawing.Point(1183, 100)
        Me.tCP_MF03.Name = "tCP_MF03"
        Me.tCP_MF03.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF03.TabIndex = 29
        Me.tCP_MF03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF02
        '
        Me.tCP_MF02.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF02.Location = New System.Drawing.Point(1183, 72)
        Me.tCP_MF02.Name = "tCP_MF02"
        Me.tCP_MF02.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF02.TabIndex = 19
        Me.tCP_MF02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_MF01
        '
        Me.tCP_MF01.BackColor = System.Drawing.Color.MintCream
        Me.tCP_MF01.Location = New System.Drawing.Point(1183, 45)
        Me.tCP_MF01.Name = "tCP_MF01"
        Me.tCP_MF01.Size = New System.Drawing.Size(34, 23)
        Me.tCP_MF01.TabIndex = 9
        Me.tCP_MF01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph12
        '
        Me.tCP_Ph12.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph12.Location = New System.Drawing.Point(1122, 347)
        Me.tCP_Ph12.Name = "tCP_Ph12"
        Me.tCP_Ph12.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph12.TabIndex = 118
        Me.tCP_Ph12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph11
        '
        Me.tCP_Ph11.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph11.Location = New System.Drawing.Point(1122, 319)
        Me.tCP_Ph11.Name = "tCP_Ph11"
        Me.tCP_Ph11.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph11.TabIndex = 108
        Me.tCP_Ph11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph10
        '
        Me.tCP_Ph10.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph10.Location = New System.Drawing.Point(1122, 293)
        Me.tCP_Ph10.Name = "tCP_Ph10"
        Me.tCP_Ph10.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph10.TabIndex = 98
        Me.tCP_Ph10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph09
        '
        Me.tCP_Ph09.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph09.Location = New System.Drawing.Point(1122, 265)
        Me.tCP_Ph09.Name = "tCP_Ph09"
        Me.tCP_Ph09.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph09.TabIndex = 88
        Me.tCP_Ph09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph08
        '
        Me.tCP_Ph08.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph08.Location = New System.Drawing.Point(1122, 237)
        Me.tCP_Ph08.Name = "tCP_Ph08"
        Me.tCP_Ph08.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph08.TabIndex = 78
        Me.tCP_Ph08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph07
        '
        Me.tCP_Ph07.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph07.Location = New System.Drawing.Point(1122, 210)
        Me.tCP_Ph07.Name = "tCP_Ph07"
        Me.tCP_Ph07.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph07.TabIndex = 68
        Me.tCP_Ph07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph06
        '
        Me.tCP_Ph06.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph06.Location = New System.Drawing.Point(1122, 183)
        Me.tCP_Ph06.Name = "tCP_Ph06"
        Me.tCP_Ph06.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph06.TabIndex = 58
        Me.tCP_Ph06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph05
        '
        Me.tCP_Ph05.BackColor = System.Drawing.Color.MintCream
        Me.tCP_Ph05.Location = New System.Drawing.Point(1122, 155)
        Me.tCP_Ph05.Name = "tCP_Ph05"
        Me.tCP_Ph05.Size = New System.Drawing.Size(43, 23)
        Me.tCP_Ph05.TabIndex = 48
        Me.tCP_Ph05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCP_Ph04
        '
        Me.tCP_Ph04.BackColor = System.Drawing.Color.MintCream
    End Sub
End Class
