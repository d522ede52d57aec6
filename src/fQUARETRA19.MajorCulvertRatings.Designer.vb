Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.tMC_IR911d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR911d.Location = New System.Drawing.Point(233, 640)
        Me.tMC_IR911d.MaxLength = 1
        Me.tMC_IR911d.Name = "tMC_IR911d"
        Me.tMC_IR911d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR911d.TabIndex = 144
        Me.tMC_IR911d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR913r
        '
        Me.tMC_IR913r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR913r.Location = New System.Drawing.Point(536, 640)
        Me.tMC_IR913r.MaxLength = 1
        Me.tMC_IR913r.Name = "tMC_IR913r"
        Me.tMC_IR913r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR913r.TabIndex = 151
        Me.tMC_IR913r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR913e
        '
        Me.tMC_IR913e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR913e.Location = New System.Drawing.Point(498, 640)
        Me.tMC_IR913e.MaxLength = 1
        Me.tMC_IR913e.Name = "tMC_IR913e"
        Me.tMC_IR913e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR913e.TabIndex = 150
        Me.tMC_IR913e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR913d
        '
        Me.tMC_IR913d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR913d.Location = New System.Drawing.Point(459, 640)
        Me.tMC_IR913d.MaxLength = 1
        Me.tMC_IR913d.Name = "tMC_IR913d"
        Me.tMC_IR913d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR913d.TabIndex = 516
        Me.tMC_IR913d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR910r
        '
        Me.tMC_IR910r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR910r.Location = New System.Drawing.Point(196, 640)
        Me.tMC_IR910r.MaxLength = 1
        Me.tMC_IR910r.Name = "tMC_IR910r"
        Me.tMC_IR910r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR910r.TabIndex = 143
        Me.tMC_IR910r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR910e
        '
        Me.tMC_IR910e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR910e.Location = New System.Drawing.Point(158, 640)
        Me.tMC_IR910e.MaxLength = 1
        Me.tMC_IR910e.Name = "tMC_IR910e"
        Me.tMC_IR910e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR910e.TabIndex = 142
        Me.tMC_IR910e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR910d
        '
        Me.tMC_IR910d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR910d.Location = New System.Drawing.Point(120, 640)
        Me.tMC_IR910d.MaxLength = 1
        Me.tMC_IR910d.Name = "tMC_IR910d"
        Me.tMC_IR910d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR910d.TabIndex = 513
        Me.tMC_IR910d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp800
        '
        Me.tMC_IRCp800.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp800.Location = New System.Drawing.Point(82, 609)
        Me.tMC_IRCp800.Name = "tMC_IRCp800"
        Me.tMC_IRCp800.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp800.TabIndex = 130
        Me.tMC_IRCp800.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR812r
        '
        Me.tMC_IR812r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR812r.Location = New System.Drawing.Point(423, 609)
        Me.tMC_IR812r.MaxLength = 1
        Me.tMC_IR812r.Name = "tMC_IR812r"
        Me.tMC_IR812r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR812r.TabIndex = 138
        Me.tMC_IR812r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR812e
        '
        Me.tMC_IR812e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR812e.Location = New System.Drawing.Point(385, 609)
        Me.tMC_IR812e.MaxLength = 1
        Me.tMC_IR812e.Name = "tMC_IR812e"
        Me.tMC_IR812e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR812e.TabIndex = 137
        Me.tMC_IR812e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR812d
        '
        Me.tMC_IR812d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR812d.Location = New System.Drawing.Point(347, 609)
        Me.tMC_IR812d.MaxLength = 1
        Me.tMC_IR812d.Name = "tMC_IR812d"
        Me.tMC_IR812d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR812d.TabIndex = 136
        Me.tMC_IR812d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR811r
        '
        Me.tMC_IR811r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR811r.Location = New System.Drawing.Point(309, 609)
        Me.tMC_IR811r.MaxLength = 1
        Me.tMC_IR811r.Name = "tMC_IR811r"
        Me.tMC_IR811r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR811r.TabIndex = 135
        Me.tMC_IR811r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR811e
        '
        Me.tMC_IR811e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR811e.Location = New System.Drawing.Point(271, 609)
        Me.tMC_IR811e.MaxLength = 1
        Me.tMC_IR811e.Name = "tMC_IR811e"
        Me.tMC_IR811e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR811e.TabIndex = 134
        Me.tMC_IR811e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR811d
        '
        Me.tMC_IR811d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR811d.Location = New System.Drawing.Point(233, 609)
        Me.tMC_IR811d.MaxLength = 1
        Me.tMC_IR811d.Name = "tMC_IR811d"
        Me.tMC_IR811d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR811d.TabIndex = 133
        Me.tMC_IR811d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR813r
        '
        Me.tMC_IR813r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR813r.Location = New System.Drawing.Point(536, 609)
        Me.tMC_IR813r.MaxLength = 1
        Me.tMC_IR813r.Name = "tMC_IR813r"
        Me.tMC_IR813r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR813r.TabIndex = 140
        Me.tMC_IR813r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR813e
        '
        Me.tMC_IR813e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR813e.Location = New System.Drawing.Point(498, 609)
        Me.tMC_IR813e.MaxLength = 1
        Me.tMC_IR813e.Name = "tMC_IR813e"
        Me.tMC_IR813e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR813e.TabIndex = 139
        Me.tMC_IR813e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR813d
        '
        Me.tMC_IR813d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR813d.Location = New System.Drawing.Point(460, 609)
        Me.tMC_IR813d.MaxLength = 1
        Me.tMC_IR813d.Name = "tMC_IR813d"
        Me.tMC_IR813d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR813d.TabIndex = 503
        Me.tMC_IR813d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR810r
        '
        Me.tMC_IR810r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR810r.Location = New System.Drawing.Point(196, 609)
        Me.tMC_IR810r.MaxLength = 1
        Me.tMC_IR810r.Name = "tMC_IR810r"
        Me.tMC_IR810r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR810r.TabIndex = 132
        Me.tMC_IR810r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR810e
        '
        Me.tMC_IR810e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR810e.Location = New System.Drawing.Point(158, 609)
        Me.tMC_IR810e.MaxLength = 1
        Me.tMC_IR810e.Name = "tMC_IR810e"
        Me.tMC_IR810e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR810e.TabIndex = 131
        Me.tMC_IR810e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR810d
        '
        Me.tMC_IR810d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR810d.Location = New System.Drawing.Point(120, 609)
        Me.tMC_IR810d.MaxLength = 1
        Me.tMC_IR810d.Name = "tMC_IR810d"
        Me.tMC_IR810d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR810d.TabIndex = 500
        Me.tMC_IR810d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp700
        '
        Me.tMC_IRCp700.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp700.Location = New System.Drawing.Point(82, 579)
        Me.tMC_IRCp700.Name = "tMC_IRCp700"
        Me.tMC_IRCp700.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp700.TabIndex = 119
        Me.tMC_IRCp700.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR712r
        '
        Me.tMC_IR712r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR712r.Location = New System.Drawing.Point(423, 579)
        Me.tMC_IR712r.MaxLength = 1
        Me.tMC_IR712r.Name = "tMC_IR712r"
        Me.tMC_IR712r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR712r.TabIndex = 127
        Me.tMC_IR712r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR712e
        '
        Me.tMC_IR712e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR712e.Location = New System.Drawing.Point(385, 579)
        Me.tMC_IR712e.MaxLength = 1
        Me.tMC_IR712e.Name = "tMC_IR712e"
        Me.tMC_IR712e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR712e.TabIndex = 126
        Me.tMC_IR712e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR712d
        '
        Me.tMC_IR712d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR712d.Location = New System.Drawing.Point(347, 579)
        Me.tMC_IR712d.MaxLength = 1
        Me.tMC_IR712d.Name = "tMC_IR712d"
        Me.tMC_IR712d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR712d.TabIndex = 125
        Me.tMC_IR712d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR711r
        '
        Me.tMC_IR711r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR711r.Location = New System.Drawing.Point(309, 579)
        Me.tMC_IR711r.MaxLength = 1
        Me.tMC_IR711r.Name = "tMC_IR711r"
        Me.tMC_IR711r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR711r.TabIndex = 124
        Me.tMC_IR711r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR711e
        '
        Me.tMC_IR711e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR711e.Location = New System.Drawing.Point(271, 579)
        Me.tMC_IR711e.MaxLength = 1
        Me.tMC_IR711e.Name = "tMC_IR711e"
        Me.tMC_IR711e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR711e.TabIndex = 123
        Me.tMC_IR711e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR711d
        '
        Me.tMC_IR711d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR711d.Location = New System.Drawing.Point(233, 579)
        Me.tMC_IR711d.MaxLength = 1
        Me.tMC_IR711d.Name = "tMC_IR711d"
        Me.tMC_IR711d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR711d.TabIndex = 122
        Me.tMC_IR711d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR713r
        '
        Me.tMC_IR713r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR713r.Location = New System.Drawing.Point(536, 579)
        Me.tMC_IR713r.MaxLength = 1
        Me.tMC_IR713r.Name = "tMC_IR713r"
        Me.tMC_IR713r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR713r.TabIndex = 129
        Me.tMC_IR713r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR713e
        '
        Me.tMC_IR713e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR713e.Location = New System.Drawing.Point(498, 579)
        Me.tMC_IR713e.MaxLength = 1
        Me.tMC_IR713e.Name = "tMC_IR713e"
        Me.tMC_IR713e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR713e.TabIndex = 128
        Me.tMC_IR713e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR713d
        '
        Me.tMC_IR713d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR713d.Location = New System.Drawing.Point(460, 579)
        Me.tMC_IR713d.MaxLength = 1
        Me.tMC_IR713d.Name = "tMC_IR713d"
        Me.tMC_IR713d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR713d.TabIndex = 490
        Me.tMC_IR713d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR710r
        '
        Me.tMC_IR710r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR710r.Location = New System.Drawing.Point(196, 579)
        Me.tMC_IR710r.MaxLength = 1
        Me.tMC_IR710r.Name = "tMC_IR710r"
        Me.tMC_IR710r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR710r.TabIndex = 121
        Me.tMC_IR710r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR710e
        '
        Me.tMC_IR710e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR710e.Location = New System.Drawing.Point(158, 579)
        Me.tMC_IR710e.MaxLength = 1
        Me.tMC_IR710e.Name = "tMC_IR710e"
        Me.tMC_IR710e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR710e.TabIndex = 120
        Me.tMC_IR710e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR710d
        '
        Me.tMC_IR710d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR710d.Location = New System.Drawing.Point(120, 579)
        Me.tMC_IR710d.MaxLength = 1
        Me.tMC_IR710d.Name = "tMC_IR710d"
        Me.tMC_IR710d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR710d.TabIndex = 487
        Me.tMC_IR710d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp600
        '
        Me.tMC_IRCp600.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp600.Location = New System.Drawing.Point(82, 550)
        Me.tMC_IRCp600.Name = "tMC_IRCp600"
        Me.tMC_IRCp600.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp600.TabIndex = 108
        Me.tMC_IRCp600.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR612r
        '
        Me.tMC_IR612r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR612r.Location = New System.Drawing.Point(423, 550)
        Me.tMC_IR612r.MaxLength = 1
        Me.tMC_IR612r.Name = "tMC_IR612r"
        Me.tMC_IR612r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR612r.TabIndex = 116
        Me.tMC_IR612r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR612e
        '
        Me.tMC_IR612e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR612e.Location = New System.Drawing.Point(385, 550)
        Me.tMC_IR612e.MaxLength = 1
        Me.tMC_IR612e.Name = "tMC_IR612e"
        Me.tMC_IR612e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR612e.TabIndex = 115
        Me.tMC_IR612e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR612d
        '
        Me.tMC_IR612d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR612d.Location = New System.Drawing.Point(347, 550)
        Me.tMC_IR612d.MaxLength = 1
        Me.tMC_IR612d.Name = "tMC_IR612d"
        Me.tMC_IR612d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR612d.TabIndex = 114
        Me.tMC_IR612d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR611r
        '
        Me.tMC_IR611r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR611r.Location = New System.Drawing.Point(309, 550)
        Me.tMC_IR611r.MaxLength = 1
        Me.tMC_IR611r.Name = "tMC_IR611r"
        Me.tMC_IR611r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR611r.TabIndex = 113
        Me.tMC_IR611r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR611e
        '
        Me.tMC_IR611e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR611e.Location = New System.Drawing.Point(271, 550)
        Me.tMC_IR611e.MaxLength = 1
        Me.tMC_IR611e.Name = "tMC_IR611e"
        Me.tMC_IR611e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR611e.TabIndex = 112
        Me.tMC_IR611e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR611d
        '
        Me.tMC_IR611d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR611d.Location = New System.Drawing.Point(233, 550)
        Me.tMC_IR611d.MaxLength = 1
        Me.tMC_IR611d.Name = "tMC_IR611d"
        Me.tMC_IR611d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR611d.TabIndex = 111
        Me.tMC_IR611d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR613r
        '
        Me.tMC_IR613r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR613r.Location = New System.Drawing.Point(536, 550)
        Me.tMC_IR613r.MaxLength = 1
        Me.tMC_IR613r.Name = "tMC_IR613r"
        Me.tMC_IR613r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR613r.TabIndex = 118
        Me.tMC_IR613r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR613e
        '
        Me.tMC_IR613e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR613e.Location = New System.Drawing.Point(498, 550)
        Me.tMC_IR613e.MaxLength = 1
        Me.tMC_IR613e.Name = "tMC_IR613e"
        Me.tMC_IR613e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR613e.TabIndex = 117
        Me.tMC_IR613e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR613d
        '
        Me.tMC_IR613d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR613d.Location = New System.Drawing.Point(460, 550)
        Me.tMC_IR613d.MaxLength = 1
        Me.tMC_IR613d.Name = "tMC_IR613d"
        Me.tMC_IR613d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR613d.TabIndex = 477
        Me.tMC_IR613d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR610r
        '
        Me.tMC_IR610r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR610r.Location = New System.Drawing.Point(196, 550)
        Me.tMC_IR610r.MaxLength = 1
        Me.tMC_IR610r.Name = "tMC_IR610r"
        Me.tMC_IR610r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR610r.TabIndex = 110
        Me.tMC_IR610r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR610e
        '
        Me.tMC_IR610e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR610e.Location = New System.Drawing.Point(158, 550)
        Me.tMC_IR610e.MaxLength = 1
        Me.tMC_IR610e.Name = "tMC_IR610e"
        Me.tMC_IR610e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR610e.TabIndex = 109
        Me.tMC_IR610e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR610d
        '
        Me.tMC_IR610d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR610d.Location = New System.Drawing.Point(120, 550)
        Me.tMC_IR610d.MaxLength = 1
        Me.tMC_IR610d.Name = "tMC_IR610d"
        Me.tMC_IR610d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR610d.TabIndex = 474
        Me.tMC_IR610d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp500
        '
        Me.tMC_IRCp500.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp500.Location = New System.Drawing.Point(82, 521)
        Me.tMC_IRCp500.Name = "tMC_IRCp500"
        Me.tMC_IRCp500.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp500.TabIndex = 96
        Me.tMC_IRCp500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR512r
        '
        Me.tMC_IR512r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR512r.Location = New System.Drawing.Point(423, 521)
        Me.tMC_IR512r.MaxLength = 1
        Me.tMC_IR512r.Name = "tMC_IR512r"
        Me.tMC_IR512r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR512r.TabIndex = 105
        Me.tMC_IR512r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR512e
        '
        Me.tMC_IR512e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR512e.Location = New System.Drawing.Point(385, 521)
        Me.tMC_IR512e.MaxLength = 1
        Me.tMC_IR512e.Name = "tMC_IR512e"
        Me.tMC_IR512e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR512e.TabIndex = 104
        Me.tMC_IR512e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR512d
        '
        Me.tMC_IR512d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR512d.Location = New System.Drawing.Point(347, 521)
        Me.tMC_IR512d.MaxLength = 1
        Me.tMC_IR512d.Name = "tMC_IR512d"
        Me.tMC_IR512d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR512d.TabIndex = 103
        Me.tMC_IR512d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR511r
        '
        Me.tMC_IR511r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR511r.Location = New System.Drawing.Point(309, 521)
        Me.tMC_IR511r.MaxLength = 1
        Me.tMC_IR511r.Name = "tMC_IR511r"
        Me.tMC_IR511r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR511r.TabIndex = 102
        Me.tMC_IR511r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR511e
        '
        Me.tMC_IR511e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR511e.Location = New System.Drawing.Point(271, 521)
        Me.tMC_IR511e.MaxLength = 1
        Me.tMC_IR511e.Name = "tMC_IR511e"
        Me.tMC_IR511e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR511e.TabIndex = 101
        Me.tMC_IR511e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR511d
        '
        Me.tMC_IR511d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR511d.Location = New System.Drawing.Point(233, 521)
        Me.tMC_IR511d.MaxLength = 1
        Me.tMC_IR511d.Name = "tMC_IR511d"
        Me.tMC_IR511d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR511d.TabIndex = 100
        Me.tMC_IR511d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR513r
        '
        Me.tMC_IR513r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR513r.Location = New System.Drawing.Point(536, 521)
        Me.tMC_IR513r.MaxLength = 1
        Me.tMC_IR513r.Name = "tMC_IR513r"
        Me.tMC_IR513r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR513r.TabIndex = 107
        Me.tMC_IR513r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR513e
        '
        Me.tMC_IR513e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR513e.Location = New System.Drawing.Point(498, 521)
        Me.tMC_IR513e.MaxLength = 1
        Me.tMC_IR513e.Name = "tMC_IR513e"
        Me.tMC_IR513e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR513e.TabIndex = 106
        Me.tMC_IR513e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR513d
        '
        Me.tMC_IR513d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR513d.Location = New System.Drawing.Point(460, 521)
        Me.tMC_IR513d.MaxLength = 1
        Me.tMC_IR513d.Name = "tMC_IR513d"
        Me.tMC_IR513d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR513d.TabIndex = 464
        Me.tMC_IR513d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR510r
        '
        Me.tMC_IR510r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR510r.Location = New System.Drawing.Point(196, 521)
        Me.tMC_IR510r.MaxLength = 1
        Me.tMC_IR510r.Name = "tMC_IR510r"
        Me.tMC_IR510r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR510r.TabIndex = 99
        Me.tMC_IR510r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR510e
        '
        Me.tMC_IR510e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR510e.Location = New System.Drawing.Point(158, 521)
        Me.tMC_IR510e.MaxLength = 1
        Me.tMC_IR510e.Name = "tMC_IR510e"
        Me.tMC_IR510e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR510e.TabIndex = 98
        Me.tMC_IR510e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR510d
        '
        Me.tMC_IR510d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR510d.Location = New System.Drawing.Point(120, 521)
        Me.tMC_IR510d.MaxLength = 1
        Me.tMC_IR510d.Name = "tMC_IR510d"
        Me.tMC_IR510d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR510d.TabIndex = 97
        Me.tMC_IR510d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp400
        '
        Me.tMC_IRCp400.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp400.Location = New System.Drawing.Point(82, 490)
        Me.tMC_IRCp400.Name = "tMC_IRCp400"
        Me.tMC_IRCp400.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp400.TabIndex = 83
        Me.tMC_IRCp400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR412r
        '
        Me.tMC_IR412r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR412r.Location = New System.Drawing.Point(423, 490)
        Me.tMC_IR412r.MaxLength = 1
        Me.tMC_IR412r.Name = "tMC_IR412r"
        Me.tMC_IR412r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR412r.TabIndex = 92
        Me.tMC_IR412r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR412e
        '
        Me.tMC_IR412e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR412e.Location = New System.Drawing.Point(385, 490)
        Me.tMC_IR412e.MaxLength = 1
        Me.tMC_IR412e.Name = "tMC_IR412e"
        Me.tMC_IR412e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR412e.TabIndex = 91
        Me.tMC_IR412e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR412d
        '
        Me.tMC_IR412d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR412d.Location = New System.Drawing.Point(347, 490)
        Me.tMC_IR412d.MaxLength = 1
        Me.tMC_IR412d.Name = "tMC_IR412d"
        Me.tMC_IR412d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR412d.TabIndex = 90
        Me.tMC_IR412d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR411r
        '
        Me.tMC_IR411r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR411r.Location = New System.Drawing.Point(309, 490)
        Me.tMC_IR411r.MaxLength = 1
        Me.tMC_IR411r.Name = "tMC_IR411r"
        Me.tMC_IR411r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR411r.TabIndex = 89
        Me.tMC_IR411r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR411e
        '
        Me.tMC_IR411e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR411e.Location = New System.Drawing.Point(271, 490)
        Me.tMC_IR411e.MaxLength = 1
        Me.tMC_IR411e.Name = "tMC_IR411e"
        Me.tMC_IR411e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR411e.TabIndex = 88
        Me.tMC_IR411e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR411d
        '
        Me.tMC_IR411d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR411d.Location = New System.Drawing.Point(233, 490)
        Me.tMC_IR411d.MaxLength = 1
        Me.tMC_IR411d.Name = "tMC_IR411d"
        Me.tMC_IR411d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR411d.TabIndex = 87
        Me.tMC_IR411d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR413r
        '
        Me.tMC_IR413r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR413r.Location = New System.Drawing.Point(536, 490)
        Me.tMC_IR413r.MaxLength = 1
        Me.tMC_IR413r.Name = "tMC_IR413r"
        Me.tMC_IR413r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR413r.TabIndex = 95
        Me.tMC_IR413r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR413e
        '
        Me.tMC_IR413e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR413e.Location = New System.Drawing.Point(498, 490)
        Me.tMC_IR413e.MaxLength = 1
        Me.tMC_IR413e.Name = "tMC_IR413e"
        Me.tMC_IR413e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR413e.TabIndex = 94
        Me.tMC_IR413e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR413d
        '
        Me.tMC_IR413d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR413d.Location = New System.Drawing.Point(460, 490)
        Me.tMC_IR413d.MaxLength = 1
        Me.tMC_IR413d.Name = "tMC_IR413d"
        Me.tMC_IR413d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR413d.TabIndex = 93
        Me.tMC_IR413d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR410r
        '
        Me.tMC_IR410r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR410r.Location = New System.Drawing.Point(196, 490)
        Me.tMC_IR410r.MaxLength = 1
        Me.tMC_IR410r.Name = "tMC_IR410r"
        Me.tMC_IR410r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR410r.TabIndex = 86
        Me.tMC_IR410r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR410e
        '
        Me.tMC_IR410e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR410e.Location = New System.Drawing.Point(158, 490)
        Me.tMC_IR410e.MaxLength = 1
        Me.tMC_IR410e.Name = "tMC_IR410e"
        Me.tMC_IR410e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR410e.TabIndex = 85
        Me.tMC_IR410e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR410d
        '
        Me.tMC_IR410d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR410d.Location = New System.Drawing.Point(120, 490)
        Me.tMC_IR410d.MaxLength = 1
        Me.tMC_IR410d.Name = "tMC_IR410d"
        Me.tMC_IR410d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR410d.TabIndex = 84
        Me.tMC_IR410d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp300
        '
        Me.tMC_IRCp300.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp300.Location = New System.Drawing.Point(82, 460)
        Me.tMC_IRCp300.Name = "tMC_IRCp300"
        Me.tMC_IRCp300.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp300.TabIndex = 70
        Me.tMC_IRCp300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR312r
        '
        Me.tMC_IR312r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR312r.Location = New System.Drawing.Point(423, 460)
        Me.tMC_IR312r.MaxLength = 1
        Me.tMC_IR312r.Name = "tMC_IR312r"
        Me.tMC_IR312r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR312r.TabIndex = 79
        Me.tMC_IR312r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR312e
        '
        Me.tMC_IR312e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR312e.Location = New System.Drawing.Point(385, 460)
        Me.tMC_IR312e.MaxLength = 1
        Me.tMC_IR312e.Name = "tMC_IR312e"
        Me.tMC_IR312e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR312e.TabIndex = 78
        Me.tMC_IR312e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR312d
        '
        Me.tMC_IR312d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR312d.Location = New System.Drawing.Point(347, 460)
        Me.tMC_IR312d.MaxLength = 1
        Me.tMC_IR312d.Name = "tMC_IR312d"
        Me.tMC_IR312d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR312d.TabIndex = 77
        Me.tMC_IR312d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR311r
        '
        Me.tMC_IR311r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR311r.Location = New System.Drawing.Point(309, 460)
        Me.tMC_IR311r.MaxLength = 1
        Me.tMC_IR311r.Name = "tMC_IR311r"
        Me.tMC_IR311r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR311r.TabIndex = 76
        Me.tMC_IR311r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR311e
        '
        Me.tMC_IR311e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR311e.Location = New System.Drawing.Point(271, 460)
        Me.tMC_IR311e.MaxLength = 1
        Me.tMC_IR311e.Name = "tMC_IR311e"
        Me.tMC_IR311e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR311e.TabIndex = 75
        Me.tMC_IR311e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR311d
        '
        Me.tMC_IR311d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR311d.Location = New System.Drawing.Point(233, 460)
        Me.tMC_IR311d.MaxLength = 1
        Me.tMC_IR311d.Name = "tMC_IR311d"
        Me.tMC_IR311d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR311d.TabIndex = 74
        Me.tMC_IR311d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR313r
        '
        Me.tMC_IR313r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR313r.Location = New System.Drawing.Point(536, 460)
        Me.tMC_IR313r.MaxLength = 1
        Me.tMC_IR313r.Name = "tMC_IR313r"
        Me.tMC_IR313r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR313r.TabIndex = 82
        Me.tMC_IR313r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR313e
        '
        Me.tMC_IR313e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR313e.Location = New System.Drawing.Point(498, 460)
        Me.tMC_IR313e.MaxLength = 1
        Me.tMC_IR313e.Name = "tMC_IR313e"
        Me.tMC_IR313e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR313e.TabIndex = 80
        Me.tMC_IR313e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR313d
        '
        Me.tMC_IR313d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR313d.Location = New System.Drawing.Point(460, 460)
        Me.tMC_IR313d.MaxLength = 1
        Me.tMC_IR313d.Name = "tMC_IR313d"
        Me.tMC_IR313d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR313d.TabIndex = 81
        Me.tMC_IR313d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR310r
        '
        Me.tMC_IR310r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR310r.Location = New System.Drawing.Point(196, 460)
        Me.tMC_IR310r.MaxLength = 1
        Me.tMC_IR310r.Name = "tMC_IR310r"
        Me.tMC_IR310r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR310r.TabIndex = 73
        Me.tMC_IR310r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR310e
        '
        Me.tMC_IR310e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR310e.Location = New System.Drawing.Point(158, 460)
        Me.tMC_IR310e.MaxLength = 1
        Me.tMC_IR310e.Name = "tMC_IR310e"
        Me.tMC_IR310e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR310e.TabIndex = 72
        Me.tMC_IR310e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR310d
        '
        Me.tMC_IR310d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR310d.Location = New System.Drawing.Point(120, 460)
        Me.tMC_IR310d.MaxLength = 1
        Me.tMC_IR310d.Name = "tMC_IR310d"
        Me.tMC_IR310d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR310d.TabIndex = 71
        Me.tMC_IR310d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp200
        '
        Me.tMC_IRCp200.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp200.Location = New System.Drawing.Point(82, 430)
        Me.tMC_IRCp200.Name = "tMC_IRCp200"
        Me.tMC_IRCp200.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp200.TabIndex = 57
        Me.tMC_IRCp200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR212r
        '
        Me.tMC_IR212r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR212r.Location = New System.Drawing.Point(423, 430)
        Me.tMC_IR212r.MaxLength = 1
        Me.tMC_IR212r.Name = "tMC_IR212r"
        Me.tMC_IR212r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR212r.TabIndex = 66
        Me.tMC_IR212r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR212e
        '
        Me.tMC_IR212e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR212e.Location = New System.Drawing.Point(385, 430)
        Me.tMC_IR212e.MaxLength = 1
        Me.tMC_IR212e.Name = "tMC_IR212e"
        Me.tMC_IR212e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR212e.TabIndex = 65
        Me.tMC_IR212e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR212d
        '
        Me.tMC_IR212d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR212d.Location = New System.Drawing.Point(347, 430)
        Me.tMC_IR212d.MaxLength = 1
        Me.tMC_IR212d.Name = "tMC_IR212d"
        Me.tMC_IR212d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR212d.TabIndex = 64
        Me.tMC_IR212d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR211r
        '
        Me.tMC_IR211r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR211r.Location = New System.Drawing.Point(309, 430)
        Me.tMC_IR211r.MaxLength = 1
        Me.tMC_IR211r.Name = "tMC_IR211r"
        Me.tMC_IR211r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR211r.TabIndex = 63
        Me.tMC_IR211r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR211e
        '
        Me.tMC_IR211e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR211e.Location = New System.Drawing.Point(271, 430)
        Me.tMC_IR211e.MaxLength = 1
        Me.tMC_IR211e.Name = "tMC_IR211e"
        Me.tMC_IR211e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR211e.TabIndex = 62
        Me.tMC_IR211e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR211d
        '
        Me.tMC_IR211d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR211d.Location = New System.Drawing.Point(233, 430)
        Me.tMC_IR211d.MaxLength = 1
        Me.tMC_IR211d.Name = "tMC_IR211d"
        Me.tMC_IR211d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR211d.TabIndex = 61
        Me.tMC_IR211d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR213r
        '
        Me.tMC_IR213r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR213r.Location = New System.Drawing.Point(536, 430)
        Me.tMC_IR213r.MaxLength = 1
        Me.tMC_IR213r.Name = "tMC_IR213r"
        Me.tMC_IR213r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR213r.TabIndex = 69
        Me.tMC_IR213r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR213e
        '
        Me.tMC_IR213e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR213e.Location = New System.Drawing.Point(498, 430)
        Me.tMC_IR213e.MaxLength = 1
        Me.tMC_IR213e.Name = "tMC_IR213e"
        Me.tMC_IR213e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR213e.TabIndex = 68
        Me.tMC_IR213e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR213d
        '
        Me.tMC_IR213d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR213d.Location = New System.Drawing.Point(460, 430)
        Me.tMC_IR213d.MaxLength = 1
        Me.tMC_IR213d.Name = "tMC_IR213d"
        Me.tMC_IR213d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR213d.TabIndex = 67
        Me.tMC_IR213d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR210r
        '
        Me.tMC_IR210r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR210r.Location = New System.Drawing.Point(196, 430)
        Me.tMC_IR210r.MaxLength = 1
        Me.tMC_IR210r.Name = "tMC_IR210r"
        Me.tMC_IR210r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR210r.TabIndex = 60
        Me.tMC_IR210r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR210e
        '
        Me.tMC_IR210e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR210e.Location = New System.Drawing.Point(158, 430)
        Me.tMC_IR210e.MaxLength = 1
        Me.tMC_IR210e.Name = "tMC_IR210e"
        Me.tMC_IR210e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR210e.TabIndex = 59
        Me.tMC_IR210e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR210d
        '
        Me.tMC_IR210d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR210d.Location = New System.Drawing.Point(120, 430)
        Me.tMC_IR210d.MaxLength = 1
        Me.tMC_IR210d.Name = "tMC_IR210d"
        Me.tMC_IR210d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR210d.TabIndex = 58
        Me.tMC_IR210d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRp200
        '
        Me.tMC_IRp200.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRp200.Location = New System.Drawing.Point(82, 156)
        Me.tMC_IRp200.Name = "tMC_IRp200"
        Me.tMC_IRp200.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRp200.TabIndex = 13
        Me.tMC_IRp200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR203r
        '
        Me.tMC_IR203r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR203r.Location = New System.Drawing.Point(423, 156)
        Me.tMC_IR203r.MaxLength = 1
        Me.tMC_IR203r.Name = "tMC_IR203r"
        Me.tMC_IR203r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR203r.TabIndex = 22
        Me.tMC_IR203r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR203e
        '
        Me.tMC_IR203e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR203e.Location = New System.Drawing.Point(385, 156)
        Me.tMC_IR203e.MaxLength = 1
        Me.tMC_IR203e.Name = "tMC_IR203e"
        Me.tMC_IR203e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR203e.TabIndex = 21
        Me.tMC_IR203e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR203d
        '
        Me.tMC_IR203d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR203d.Location = New System.Drawing.Point(347, 156)
        Me.tMC_IR203d.MaxLength = 1
        Me.tMC_IR203d.Name = "tMC_IR203d"
        Me.tMC_IR203d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR203d.TabIndex = 20
        Me.tMC_IR203d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR202r
        '
        Me.tMC_IR202r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR202r.Location = New System.Drawing.Point(309, 156)
        Me.tMC_IR202r.MaxLength = 1
        Me.tMC_IR202r.Name = "tMC_IR202r"
        Me.tMC_IR202r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR202r.TabIndex = 19
        Me.tMC_IR202r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR202e
        '
        Me.tMC_IR202e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR202e.Location = New System.Drawing.Point(271, 156)
        Me.tMC_IR202e.MaxLength = 1
        Me.tMC_IR202e.Name = "tMC_IR202e"
        Me.tMC_IR202e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR202e.TabIndex = 18
        Me.tMC_IR202e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR202d
        '
        Me.tMC_IR202d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR202d.Location = New System.Drawing.Point(233, 156)
        Me.tMC_IR202d.MaxLength = 1
        Me.tMC_IR202d.Name = "tMC_IR202d"
        Me.tMC_IR202d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR202d.TabIndex = 17
        Me.tMC_IR202d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR204r
        '
        Me.tMC_IR204r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR204r.Location = New System.Drawing.Point(536, 156)
        Me.tMC_IR204r.MaxLength = 1
        Me.tMC_IR204r.Name = "tMC_IR204r"
        Me.tMC_IR204r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR204r.TabIndex = 25
        Me.tMC_IR204r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR204e
        '
        Me.tMC_IR204e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR204e.Location = New System.Drawing.Point(498, 156)
        Me.tMC_IR204e.MaxLength = 1
        Me.tMC_IR204e.Name = "tMC_IR204e"
        Me.tMC_IR204e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR204e.TabIndex = 24
        Me.tMC_IR204e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR204d
        '
        Me.tMC_IR204d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR204d.Location = New System.Drawing.Point(460, 156)
        Me.tMC_IR204d.MaxLength = 1
        Me.tMC_IR204d.Name = "tMC_IR204d"
        Me.tMC_IR204d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR204d.TabIndex = 23
        Me.tMC_IR204d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR201r
        '
        Me.tMC_IR201r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR201r.Location = New System.Drawing.Point(196, 156)
        Me.tMC_IR201r.MaxLength = 1
        Me.tMC_IR201r.Name = "tMC_IR201r"
        Me.tMC_IR201r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR201r.TabIndex = 16
        Me.tMC_IR201r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR201e
        '
        Me.tMC_IR201e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR201e.Location = New System.Drawing.Point(158, 156)
        Me.tMC_IR201e.MaxLength = 1
        Me.tMC_IR201e.Name = "tMC_IR201e"
        Me.tMC_IR201e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR201e.TabIndex = 15
        Me.tMC_IR201e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR201d
        '
        Me.tMC_IR201d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR201d.Location = New System.Drawing.Point(120, 156)
        Me.tMC_IR201d.MaxLength = 1
        Me.tMC_IR201d.Name = "tMC_IR201d"
        Me.tMC_IR201d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR201d.TabIndex = 14
        Me.tMC_IR201d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRCp100
        '
        Me.tMC_IRCp100.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRCp100.Location = New System.Drawing.Point(82, 400)
        Me.tMC_IRCp100.Name = "tMC_IRCp100"
        Me.tMC_IRCp100.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRCp100.TabIndex = 44
        Me.tMC_IRCp100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR112r
        '
        Me.tMC_IR112r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR112r.Location = New System.Drawing.Point(423, 400)
        Me.tMC_IR112r.MaxLength = 1
        Me.tMC_IR112r.Name = "tMC_IR112r"
        Me.tMC_IR112r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR112r.TabIndex = 53
        Me.tMC_IR112r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR112e
        '
        Me.tMC_IR112e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR112e.Location = New System.Drawing.Point(385, 400)
        Me.tMC_IR112e.MaxLength = 1
        Me.tMC_IR112e.Name = "tMC_IR112e"
        Me.tMC_IR112e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR112e.TabIndex = 52
        Me.tMC_IR112e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR112d
        '
        Me.tMC_IR112d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR112d.Location = New System.Drawing.Point(347, 400)
        Me.tMC_IR112d.MaxLength = 1
        Me.tMC_IR112d.Name = "tMC_IR112d"
        Me.tMC_IR112d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR112d.TabIndex = 51
        Me.tMC_IR112d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR111r
        '
        Me.tMC_IR111r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR111r.Location = New System.Drawing.Point(309, 400)
        Me.tMC_IR111r.MaxLength = 1
        Me.tMC_IR111r.Name = "tMC_IR111r"
        Me.tMC_IR111r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR111r.TabIndex = 50
        Me.tMC_IR111r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR111e
        '
        Me.tMC_IR111e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR111e.Location = New System.Drawing.Point(271, 400)
        Me.tMC_IR111e.MaxLength = 1
        Me.tMC_IR111e.Name = "tMC_IR111e"
        Me.tMC_IR111e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR111e.TabIndex = 49
        Me.tMC_IR111e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR111d
        '
        Me.tMC_IR111d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR111d.Location = New System.Drawing.Point(233, 400)
        Me.tMC_IR111d.MaxLength = 1
        Me.tMC_IR111d.Name = "tMC_IR111d"
        Me.tMC_IR111d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR111d.TabIndex = 48
        Me.tMC_IR111d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR113r
        '
        Me.tMC_IR113r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR113r.Location = New System.Drawing.Point(536, 400)
        Me.tMC_IR113r.MaxLength = 1
        Me.tMC_IR113r.Name = "tMC_IR113r"
        Me.tMC_IR113r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR113r.TabIndex = 56
        Me.tMC_IR113r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR113e
        '
        Me.tMC_IR113e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR113e.Location = New System.Drawing.Point(498, 400)
        Me.tMC_IR113e.MaxLength = 1
        Me.tMC_IR113e.Name = "tMC_IR113e"
        Me.tMC_IR113e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR113e.TabIndex = 55
        Me.tMC_IR113e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR113d
        '
        Me.tMC_IR113d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR113d.Location = New System.Drawing.Point(460, 400)
        Me.tMC_IR113d.MaxLength = 1
        Me.tMC_IR113d.Name = "tMC_IR113d"
        Me.tMC_IR113d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR113d.TabIndex = 54
        Me.tMC_IR113d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR110r
        '
        Me.tMC_IR110r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR110r.Location = New System.Drawing.Point(196, 400)
        Me.tMC_IR110r.MaxLength = 1
        Me.tMC_IR110r.Name = "tMC_IR110r"
        Me.tMC_IR110r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR110r.TabIndex = 47
        Me.tMC_IR110r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR110e
        '
        Me.tMC_IR110e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR110e.Location = New System.Drawing.Point(158, 400)
        Me.tMC_IR110e.MaxLength = 1
        Me.tMC_IR110e.Name = "tMC_IR110e"
        Me.tMC_IR110e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR110e.TabIndex = 46
        Me.tMC_IR110e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR110d
        '
        Me.tMC_IR110d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR110d.Location = New System.Drawing.Point(120, 400)
        Me.tMC_IR110d.MaxLength = 1
        Me.tMC_IR110d.Name = "tMC_IR110d"
        Me.tMC_IR110d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR110d.TabIndex = 45
        Me.tMC_IR110d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR105d
        '
        Me.tMC_IR105d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR105d.Location = New System.Drawing.Point(120, 281)
        Me.tMC_IR105d.MaxLength = 1
        Me.tMC_IR105d.Name = "tMC_IR105d"
        Me.tMC_IR105d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR105d.TabIndex = 26
        Me.tMC_IR105d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR108d
        '
        Me.tMC_IR108d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR108d.Location = New System.Drawing.Point(461, 281)
        Me.tMC_IR108d.MaxLength = 1
        Me.tMC_IR108d.Name = "tMC_IR108d"
        Me.tMC_IR108d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR108d.TabIndex = 35
        Me.tMC_IR108d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR107r
        '
        Me.tMC_IR107r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR107r.Location = New System.Drawing.Point(423, 281)
        Me.tMC_IR107r.MaxLength = 1
        Me.tMC_IR107r.Name = "tMC_IR107r"
        Me.tMC_IR107r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR107r.TabIndex = 34
        Me.tMC_IR107r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR107e
        '
        Me.tMC_IR107e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR107e.Location = New System.Drawing.Point(385, 281)
        Me.tMC_IR107e.MaxLength = 1
        Me.tMC_IR107e.Name = "tMC_IR107e"
        Me.tMC_IR107e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR107e.TabIndex = 33
        Me.tMC_IR107e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR107d
        '
        Me.tMC_IR107d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR107d.Location = New System.Drawing.Point(347, 281)
        Me.tMC_IR107d.MaxLength = 1
        Me.tMC_IR107d.Name = "tMC_IR107d"
        Me.tMC_IR107d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR107d.TabIndex = 32
        Me.tMC_IR107d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR106r
        '
        Me.tMC_IR106r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR106r.Location = New System.Drawing.Point(309, 281)
        Me.tMC_IR106r.MaxLength = 1
        Me.tMC_IR106r.Name = "tMC_IR106r"
        Me.tMC_IR106r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR106r.TabIndex = 31
        Me.tMC_IR106r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR106e
        '
        Me.tMC_IR106e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR106e.Location = New System.Drawing.Point(271, 281)
        Me.tMC_IR106e.MaxLength = 1
        Me.tMC_IR106e.Name = "tMC_IR106e"
        Me.tMC_IR106e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR106e.TabIndex = 30
        Me.tMC_IR106e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR114d
        '
        Me.tMC_IR114d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR114d.Location = New System.Drawing.Point(687, 281)
        Me.tMC_IR114d.MaxLength = 1
        Me.tMC_IR114d.Name = "tMC_IR114d"
        Me.tMC_IR114d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR114d.TabIndex = 41
        Me.tMC_IR114d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR109r
        '
        Me.tMC_IR109r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR109r.Location = New System.Drawing.Point(649, 281)
        Me.tMC_IR109r.MaxLength = 1
        Me.tMC_IR109r.Name = "tMC_IR109r"
        Me.tMC_IR109r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR109r.TabIndex = 40
        Me.tMC_IR109r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR109e
        '
        Me.tMC_IR109e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR109e.Location = New System.Drawing.Point(611, 281)
        Me.tMC_IR109e.MaxLength = 1
        Me.tMC_IR109e.Name = "tMC_IR109e"
        Me.tMC_IR109e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR109e.TabIndex = 39
        Me.tMC_IR109e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR109d
        '
        Me.tMC_IR109d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR109d.Location = New System.Drawing.Point(573, 281)
        Me.tMC_IR109d.MaxLength = 1
        Me.tMC_IR109d.Name = "tMC_IR109d"
        Me.tMC_IR109d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR109d.TabIndex = 38
        Me.tMC_IR109d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR108r
        '
        Me.tMC_IR108r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR108r.Location = New System.Drawing.Point(536, 281)
        Me.tMC_IR108r.MaxLength = 1
        Me.tMC_IR108r.Name = "tMC_IR108r"
        Me.tMC_IR108r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR108r.TabIndex = 37
        Me.tMC_IR108r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR108e
        '
        Me.tMC_IR108e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR108e.Location = New System.Drawing.Point(498, 281)
        Me.tMC_IR108e.MaxLength = 1
        Me.tMC_IR108e.Name = "tMC_IR108e"
        Me.tMC_IR108e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR108e.TabIndex = 36
        Me.tMC_IR108e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR106d
        '
        Me.tMC_IR106d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR106d.Location = New System.Drawing.Point(234, 281)
        Me.tMC_IR106d.MaxLength = 1
        Me.tMC_IR106d.Name = "tMC_IR106d"
        Me.tMC_IR106d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR106d.TabIndex = 29
        Me.tMC_IR106d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR105r
        '
        Me.tMC_IR105r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR105r.Location = New System.Drawing.Point(196, 281)
        Me.tMC_IR105r.MaxLength = 1
        Me.tMC_IR105r.Name = "tMC_IR105r"
        Me.tMC_IR105r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR105r.TabIndex = 28
        Me.tMC_IR105r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR105e
        '
        Me.tMC_IR105e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR105e.Location = New System.Drawing.Point(158, 281)
        Me.tMC_IR105e.MaxLength = 1
        Me.tMC_IR105e.Name = "tMC_IR105e"
        Me.tMC_IR105e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR105e.TabIndex = 27
        Me.tMC_IR105e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IRp100
        '
        Me.tMC_IRp100.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IRp100.Location = New System.Drawing.Point(82, 125)
        Me.tMC_IRp100.Name = "tMC_IRp100"
        Me.tMC_IRp100.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IRp100.TabIndex = 0
        Me.tMC_IRp100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR103r
        '
        Me.tMC_IR103r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR103r.Location = New System.Drawing.Point(423, 125)
        Me.tMC_IR103r.MaxLength = 1
        Me.tMC_IR103r.Name = "tMC_IR103r"
        Me.tMC_IR103r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR103r.TabIndex = 9
        Me.tMC_IR103r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR103e
        '
        Me.tMC_IR103e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR103e.Location = New System.Drawing.Point(385, 125)
        Me.tMC_IR103e.MaxLength = 1
        Me.tMC_IR103e.Name = "tMC_IR103e"
        Me.tMC_IR103e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR103e.TabIndex = 8
        Me.tMC_IR103e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR103d
        '
        Me.tMC_IR103d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR103d.Location = New System.Drawing.Point(347, 125)
        Me.tMC_IR103d.MaxLength = 1
        Me.tMC_IR103d.Name = "tMC_IR103d"
        Me.tMC_IR103d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR103d.TabIndex = 7
        Me.tMC_IR103d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR102r
        '
        Me.tMC_IR102r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR102r.Location = New System.Drawing.Point(309, 125)
        Me.tMC_IR102r.MaxLength = 1
        Me.tMC_IR102r.Name = "tMC_IR102r"
        Me.tMC_IR102r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR102r.TabIndex = 6
        Me.tMC_IR102r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR102e
        '
        Me.tMC_IR102e.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR102e.Location = New System.Drawing.Point(271, 125)
        Me.tMC_IR102e.MaxLength = 1
        Me.tMC_IR102e.Name = "tMC_IR102e"
        Me.tMC_IR102e.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR102e.TabIndex = 5
        Me.tMC_IR102e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR102d
        '
        Me.tMC_IR102d.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR102d.Location = New System.Drawing.Point(233, 125)
        Me.tMC_IR102d.MaxLength = 1
        Me.tMC_IR102d.Name = "tMC_IR102d"
        Me.tMC_IR102d.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR102d.TabIndex = 4
        Me.tMC_IR102d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR114r
        '
        Me.tMC_IR114r.BackColor = System.Drawing.Color.MintCream
        Me.tMC_IR114r.Location = New System.Drawing.Point(763, 281)
        Me.tMC_IR114r.MaxLength = 1
        Me.tMC_IR114r.Name = "tMC_IR114r"
        Me.tMC_IR114r.Size = New System.Drawing.Size(32, 23)
        Me.tMC_IR114r.TabIndex = 43
        Me.tMC_IR114r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_IR114e
        '
        Me.tMC_IR114e.BackColor = System.Drawing.Color.MintCream
    End Sub
End Class
