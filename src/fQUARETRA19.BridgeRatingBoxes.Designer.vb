Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'tIR_417r
        '
        Me.tIR_417r.Name = "tIR_417r"
        Me.tIR_417r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_417r.TabIndex = 194
        Me.tIR_417r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_417e
        '
        Me.tIR_417e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_417e.Location = New System.Drawing.Point(721, 498)
        Me.tIR_417e.MaxLength = 1
        Me.tIR_417e.Name = "tIR_417e"
        Me.tIR_417e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_417e.TabIndex = 193
        Me.tIR_417e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_417d
        '
        Me.tIR_417d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_417d.Location = New System.Drawing.Point(683, 498)
        Me.tIR_417d.MaxLength = 1
        Me.tIR_417d.Name = "tIR_417d"
        Me.tIR_417d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_417d.TabIndex = 192
        Me.tIR_417d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_616r
        '
        Me.tIR_616r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_616r.Location = New System.Drawing.Point(646, 556)
        Me.tIR_616r.MaxLength = 1
        Me.tIR_616r.Name = "tIR_616r"
        Me.tIR_616r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_616r.TabIndex = 247
        Me.tIR_616r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_616e
        '
        Me.tIR_616e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_616e.Location = New System.Drawing.Point(608, 556)
        Me.tIR_616e.MaxLength = 1
        Me.tIR_616e.Name = "tIR_616e"
        Me.tIR_616e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_616e.TabIndex = 246
        Me.tIR_616e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_616d
        '
        Me.tIR_616d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_616d.Location = New System.Drawing.Point(571, 556)
        Me.tIR_616d.MaxLength = 1
        Me.tIR_616d.Name = "tIR_616d"
        Me.tIR_616d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_616d.TabIndex = 245
        Me.tIR_616d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_316r
        '
        Me.tIR_316r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_316r.Location = New System.Drawing.Point(646, 468)
        Me.tIR_316r.MaxLength = 1
        Me.tIR_316r.Name = "tIR_316r"
        Me.tIR_316r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_316r.TabIndex = 163
        Me.tIR_316r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_316e
        '
        Me.tIR_316e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_316e.Location = New System.Drawing.Point(608, 468)
        Me.tIR_316e.MaxLength = 1
        Me.tIR_316e.Name = "tIR_316e"
        Me.tIR_316e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_316e.TabIndex = 162
        Me.tIR_316e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_316d
        '
        Me.tIR_316d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_316d.Location = New System.Drawing.Point(571, 468)
        Me.tIR_316d.MaxLength = 1
        Me.tIR_316d.Name = "tIR_316d"
        Me.tIR_316d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_316d.TabIndex = 161
        Me.tIR_316d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_916r
        '
        Me.tIR_916r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_916r.Location = New System.Drawing.Point(646, 644)
        Me.tIR_916r.MaxLength = 1
        Me.tIR_916r.Name = "tIR_916r"
        Me.tIR_916r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_916r.TabIndex = 331
        Me.tIR_916r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_916e
        '
        Me.tIR_916e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_916e.Location = New System.Drawing.Point(608, 644)
        Me.tIR_916e.MaxLength = 1
        Me.tIR_916e.Name = "tIR_916e"
        Me.tIR_916e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_916e.TabIndex = 330
        Me.tIR_916e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_916d
        '
        Me.tIR_916d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_916d.Location = New System.Drawing.Point(571, 644)
        Me.tIR_916d.MaxLength = 1
        Me.tIR_916d.Name = "tIR_916d"
        Me.tIR_916d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_916d.TabIndex = 329
        Me.tIR_916d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_816r
        '
        Me.tIR_816r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_816r.Location = New System.Drawing.Point(646, 614)
        Me.tIR_816r.MaxLength = 1
        Me.tIR_816r.Name = "tIR_816r"
        Me.tIR_816r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_816r.TabIndex = 303
        Me.tIR_816r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_816e
        '
        Me.tIR_816e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_816e.Location = New System.Drawing.Point(608, 614)
        Me.tIR_816e.MaxLength = 1
        Me.tIR_816e.Name = "tIR_816e"
        Me.tIR_816e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_816e.TabIndex = 302
        Me.tIR_816e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_816d
        '
        Me.tIR_816d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_816d.Location = New System.Drawing.Point(571, 614)
        Me.tIR_816d.MaxLength = 1
        Me.tIR_816d.Name = "tIR_816d"
        Me.tIR_816d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_816d.TabIndex = 301
        Me.tIR_816d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_716r
        '
        Me.tIR_716r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_716r.Location = New System.Drawing.Point(646, 585)
        Me.tIR_716r.MaxLength = 1
        Me.tIR_716r.Name = "tIR_716r"
        Me.tIR_716r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_716r.TabIndex = 275
        Me.tIR_716r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_716e
        '
        Me.tIR_716e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_716e.Location = New System.Drawing.Point(608, 585)
        Me.tIR_716e.MaxLength = 1
        Me.tIR_716e.Name = "tIR_716e"
        Me.tIR_716e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_716e.TabIndex = 274
        Me.tIR_716e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_716d
        '
        Me.tIR_716d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_716d.Location = New System.Drawing.Point(571, 585)
        Me.tIR_716d.MaxLength = 1
        Me.tIR_716d.Name = "tIR_716d"
        Me.tIR_716d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_716d.TabIndex = 273
        Me.tIR_716d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_516r
        '
        Me.tIR_516r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_516r.Location = New System.Drawing.Point(646, 527)
        Me.tIR_516r.MaxLength = 1
        Me.tIR_516r.Name = "tIR_516r"
        Me.tIR_516r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_516r.TabIndex = 219
        Me.tIR_516r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_516e
        '
        Me.tIR_516e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_516e.Location = New System.Drawing.Point(608, 527)
        Me.tIR_516e.MaxLength = 1
        Me.tIR_516e.Name = "tIR_516e"
        Me.tIR_516e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_516e.TabIndex = 218
        Me.tIR_516e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_516d
        '
        Me.tIR_516d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_516d.Location = New System.Drawing.Point(571, 527)
        Me.tIR_516d.MaxLength = 1
        Me.tIR_516d.Name = "tIR_516d"
        Me.tIR_516d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_516d.TabIndex = 217
        Me.tIR_516d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_416r
        '
        Me.tIR_416r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_416r.Location = New System.Drawing.Point(646, 498)
        Me.tIR_416r.MaxLength = 1
        Me.tIR_416r.Name = "tIR_416r"
        Me.tIR_416r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_416r.TabIndex = 191
        Me.tIR_416r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_416e
        '
        Me.tIR_416e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_416e.Location = New System.Drawing.Point(608, 498)
        Me.tIR_416e.MaxLength = 1
        Me.tIR_416e.Name = "tIR_416e"
        Me.tIR_416e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_416e.TabIndex = 190
        Me.tIR_416e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_416d
        '
        Me.tIR_416d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_416d.Location = New System.Drawing.Point(571, 498)
        Me.tIR_416d.MaxLength = 1
        Me.tIR_416d.Name = "tIR_416d"
        Me.tIR_416d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_416d.TabIndex = 189
        Me.tIR_416d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_615r
        '
        Me.tIR_615r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_615r.Location = New System.Drawing.Point(533, 556)
        Me.tIR_615r.MaxLength = 1
        Me.tIR_615r.Name = "tIR_615r"
        Me.tIR_615r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_615r.TabIndex = 244
        Me.tIR_615r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_615e
        '
        Me.tIR_615e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_615e.Location = New System.Drawing.Point(495, 556)
        Me.tIR_615e.MaxLength = 1
        Me.tIR_615e.Name = "tIR_615e"
        Me.tIR_615e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_615e.TabIndex = 243
        Me.tIR_615e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_615d
        '
        Me.tIR_615d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_615d.Location = New System.Drawing.Point(457, 556)
        Me.tIR_615d.MaxLength = 1
        Me.tIR_615d.Name = "tIR_615d"
        Me.tIR_615d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_615d.TabIndex = 242
        Me.tIR_615d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_315r
        '
        Me.tIR_315r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_315r.Location = New System.Drawing.Point(533, 468)
        Me.tIR_315r.MaxLength = 1
        Me.tIR_315r.Name = "tIR_315r"
        Me.tIR_315r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_315r.TabIndex = 160
        Me.tIR_315r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_315e
        '
        Me.tIR_315e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_315e.Location = New System.Drawing.Point(495, 468)
        Me.tIR_315e.MaxLength = 1
        Me.tIR_315e.Name = "tIR_315e"
        Me.tIR_315e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_315e.TabIndex = 159
        Me.tIR_315e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_315d
        '
        Me.tIR_315d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_315d.Location = New System.Drawing.Point(457, 468)
        Me.tIR_315d.MaxLength = 1
        Me.tIR_315d.Name = "tIR_315d"
        Me.tIR_315d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_315d.TabIndex = 158
        Me.tIR_315d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_915r
        '
        Me.tIR_915r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_915r.Location = New System.Drawing.Point(533, 644)
        Me.tIR_915r.MaxLength = 1
        Me.tIR_915r.Name = "tIR_915r"
        Me.tIR_915r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_915r.TabIndex = 328
        Me.tIR_915r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_915e
        '
        Me.tIR_915e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_915e.Location = New System.Drawing.Point(495, 644)
        Me.tIR_915e.MaxLength = 1
        Me.tIR_915e.Name = "tIR_915e"
        Me.tIR_915e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_915e.TabIndex = 327
        Me.tIR_915e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_915d
        '
        Me.tIR_915d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_915d.Location = New System.Drawing.Point(457, 644)
        Me.tIR_915d.MaxLength = 1
        Me.tIR_915d.Name = "tIR_915d"
        Me.tIR_915d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_915d.TabIndex = 326
        Me.tIR_915d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_815r
        '
        Me.tIR_815r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_815r.Location = New System.Drawing.Point(533, 614)
        Me.tIR_815r.MaxLength = 1
        Me.tIR_815r.Name = "tIR_815r"
        Me.tIR_815r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_815r.TabIndex = 300
        Me.tIR_815r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_815e
        '
        Me.tIR_815e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_815e.Location = New System.Drawing.Point(495, 614)
        Me.tIR_815e.MaxLength = 1
        Me.tIR_815e.Name = "tIR_815e"
        Me.tIR_815e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_815e.TabIndex = 299
        Me.tIR_815e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_815d
        '
        Me.tIR_815d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_815d.Location = New System.Drawing.Point(457, 614)
        Me.tIR_815d.MaxLength = 1
        Me.tIR_815d.Name = "tIR_815d"
        Me.tIR_815d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_815d.TabIndex = 298
        Me.tIR_815d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_715r
        '
        Me.tIR_715r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_715r.Location = New System.Drawing.Point(533, 585)
        Me.tIR_715r.MaxLength = 1
        Me.tIR_715r.Name = "tIR_715r"
        Me.tIR_715r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_715r.TabIndex = 272
        Me.tIR_715r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_715e
        '
        Me.tIR_715e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_715e.Location = New System.Drawing.Point(495, 585)
        Me.tIR_715e.MaxLength = 1
        Me.tIR_715e.Name = "tIR_715e"
        Me.tIR_715e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_715e.TabIndex = 271
        Me.tIR_715e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_715d
        '
        Me.tIR_715d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_715d.Location = New System.Drawing.Point(457, 585)
        Me.tIR_715d.MaxLength = 1
        Me.tIR_715d.Name = "tIR_715d"
        Me.tIR_715d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_715d.TabIndex = 270
        Me.tIR_715d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_515r
        '
        Me.tIR_515r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_515r.Location = New System.Drawing.Point(533, 527)
        Me.tIR_515r.MaxLength = 1
        Me.tIR_515r.Name = "tIR_515r"
        Me.tIR_515r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_515r.TabIndex = 216
        Me.tIR_515r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_515e
        '
        Me.tIR_515e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_515e.Location = New System.Drawing.Point(495, 527)
        Me.tIR_515e.MaxLength = 1
        Me.tIR_515e.Name = "tIR_515e"
        Me.tIR_515e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_515e.TabIndex = 215
        Me.tIR_515e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_515d
        '
        Me.tIR_515d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_515d.Location = New System.Drawing.Point(457, 527)
        Me.tIR_515d.MaxLength = 1
        Me.tIR_515d.Name = "tIR_515d"
        Me.tIR_515d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_515d.TabIndex = 214
        Me.tIR_515d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_415r
        '
        Me.tIR_415r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_415r.Location = New System.Drawing.Point(533, 498)
        Me.tIR_415r.MaxLength = 1
        Me.tIR_415r.Name = "tIR_415r"
        Me.tIR_415r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_415r.TabIndex = 188
        Me.tIR_415r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_415e
        '
        Me.tIR_415e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_415e.Location = New System.Drawing.Point(495, 498)
        Me.tIR_415e.MaxLength = 1
        Me.tIR_415e.Name = "tIR_415e"
        Me.tIR_415e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_415e.TabIndex = 187
        Me.tIR_415e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_415d
        '
        Me.tIR_415d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_415d.Location = New System.Drawing.Point(457, 498)
        Me.tIR_415d.MaxLength = 1
        Me.tIR_415d.Name = "tIR_415d"
        Me.tIR_415d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_415d.TabIndex = 186
        Me.tIR_415d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_614r
        '
        Me.tIR_614r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_614r.Location = New System.Drawing.Point(420, 556)
        Me.tIR_614r.MaxLength = 1
        Me.tIR_614r.Name = "tIR_614r"
        Me.tIR_614r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_614r.TabIndex = 241
        Me.tIR_614r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_614e
        '
        Me.tIR_614e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_614e.Location = New System.Drawing.Point(383, 556)
        Me.tIR_614e.MaxLength = 1
        Me.tIR_614e.Name = "tIR_614e"
        Me.tIR_614e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_614e.TabIndex = 240
        Me.tIR_614e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_614d
        '
        Me.tIR_614d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_614d.Location = New System.Drawing.Point(345, 556)
        Me.tIR_614d.MaxLength = 1
        Me.tIR_614d.Name = "tIR_614d"
        Me.tIR_614d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_614d.TabIndex = 239
        Me.tIR_614d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_314r
        '
        Me.tIR_314r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_314r.Location = New System.Drawing.Point(420, 468)
        Me.tIR_314r.MaxLength = 1
        Me.tIR_314r.Name = "tIR_314r"
        Me.tIR_314r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_314r.TabIndex = 157
        Me.tIR_314r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_314e
        '
        Me.tIR_314e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_314e.Location = New System.Drawing.Point(383, 468)
        Me.tIR_314e.MaxLength = 1
        Me.tIR_314e.Name = "tIR_314e"
        Me.tIR_314e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_314e.TabIndex = 156
        Me.tIR_314e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_314d
        '
        Me.tIR_314d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_314d.Location = New System.Drawing.Point(345, 468)
        Me.tIR_314d.MaxLength = 1
        Me.tIR_314d.Name = "tIR_314d"
        Me.tIR_314d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_314d.TabIndex = 155
        Me.tIR_314d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_914r
        '
        Me.tIR_914r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_914r.Location = New System.Drawing.Point(420, 644)
        Me.tIR_914r.MaxLength = 1
        Me.tIR_914r.Name = "tIR_914r"
        Me.tIR_914r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_914r.TabIndex = 325
        Me.tIR_914r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_914e
        '
        Me.tIR_914e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_914e.Location = New System.Drawing.Point(383, 644)
        Me.tIR_914e.MaxLength = 1
        Me.tIR_914e.Name = "tIR_914e"
        Me.tIR_914e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_914e.TabIndex = 324
        Me.tIR_914e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_914d
        '
        Me.tIR_914d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_914d.Location = New System.Drawing.Point(345, 644)
        Me.tIR_914d.MaxLength = 1
        Me.tIR_914d.Name = "tIR_914d"
        Me.tIR_914d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_914d.TabIndex = 323
        Me.tIR_914d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_814r
        '
        Me.tIR_814r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_814r.Location = New System.Drawing.Point(420, 614)
        Me.tIR_814r.MaxLength = 1
        Me.tIR_814r.Name = "tIR_814r"
        Me.tIR_814r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_814r.TabIndex = 297
        Me.tIR_814r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_814e
        '
        Me.tIR_814e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_814e.Location = New System.Drawing.Point(383, 614)
        Me.tIR_814e.MaxLength = 1
        Me.tIR_814e.Name = "tIR_814e"
        Me.tIR_814e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_814e.TabIndex = 296
        Me.tIR_814e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_814d
        '
        Me.tIR_814d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_814d.Location = New System.Drawing.Point(345, 614)
        Me.tIR_814d.MaxLength = 1
        Me.tIR_814d.Name = "tIR_814d"
        Me.tIR_814d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_814d.TabIndex = 295
        Me.tIR_814d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_714r
        '
        Me.tIR_714r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_714r.Location = New System.Drawing.Point(420, 585)
        Me.tIR_714r.MaxLength = 1
        Me.tIR_714r.Name = "tIR_714r"
        Me.tIR_714r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_714r.TabIndex = 269
        Me.tIR_714r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_714e
        '
        Me.tIR_714e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_714e.Location = New System.Drawing.Point(383, 585)
        Me.tIR_714e.MaxLength = 1
        Me.tIR_714e.Name = "tIR_714e"
        Me.tIR_714e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_714e.TabIndex = 268
        Me.tIR_714e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_714d
        '
        Me.tIR_714d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_714d.Location = New System.Drawing.Point(345, 585)
        Me.tIR_714d.MaxLength = 1
        Me.tIR_714d.Name = "tIR_714d"
        Me.tIR_714d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_714d.TabIndex = 267
        Me.tIR_714d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_514r
        '
        Me.tIR_514r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_514r.Location = New System.Drawing.Point(420, 527)
        Me.tIR_514r.MaxLength = 1
        Me.tIR_514r.Name = "tIR_514r"
        Me.tIR_514r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_514r.TabIndex = 213
        Me.tIR_514r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_514e
        '
        Me.tIR_514e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_514e.Location = New System.Drawing.Point(383, 527)
        Me.tIR_514e.MaxLength = 1
        Me.tIR_514e.Name = "tIR_514e"
        Me.tIR_514e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_514e.TabIndex = 212
        Me.tIR_514e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_514d
        '
        Me.tIR_514d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_514d.Location = New System.Drawing.Point(345, 527)
        Me.tIR_514d.MaxLength = 1
        Me.tIR_514d.Name = "tIR_514d"
        Me.tIR_514d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_514d.TabIndex = 211
        Me.tIR_514d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_414r
        '
        Me.tIR_414r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_414r.Location = New System.Drawing.Point(420, 498)
        Me.tIR_414r.MaxLength = 1
        Me.tIR_414r.Name = "tIR_414r"
        Me.tIR_414r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_414r.TabIndex = 185
        Me.tIR_414r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_414e
        '
        Me.tIR_414e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_414e.Location = New System.Drawing.Point(383, 498)
        Me.tIR_414e.MaxLength = 1
        Me.tIR_414e.Name = "tIR_414e"
        Me.tIR_414e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_414e.TabIndex = 184
        Me.tIR_414e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_414d
        '
        Me.tIR_414d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_414d.Location = New System.Drawing.Point(345, 498)
        Me.tIR_414d.MaxLength = 1
        Me.tIR_414d.Name = "tIR_414d"
        Me.tIR_414d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_414d.TabIndex = 183
        Me.tIR_414d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_613r
        '
        Me.tIR_613r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_613r.Location = New System.Drawing.Point(307, 556)
        Me.tIR_613r.MaxLength = 1
        Me.tIR_613r.Name = "tIR_613r"
        Me.tIR_613r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_613r.TabIndex = 238
        Me.tIR_613r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_613e
        '
        Me.tIR_613e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_613e.Location = New System.Drawing.Point(270, 556)
        Me.tIR_613e.MaxLength = 1
        Me.tIR_613e.Name = "tIR_613e"
        Me.tIR_613e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_613e.TabIndex = 237
        Me.tIR_613e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_613d
        '
        Me.tIR_613d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_613d.Location = New System.Drawing.Point(232, 556)
        Me.tIR_613d.MaxLength = 1
        Me.tIR_613d.Name = "tIR_613d"
        Me.tIR_613d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_613d.TabIndex = 236
        Me.tIR_613d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_313r
        '
        Me.tIR_313r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_313r.Location = New System.Drawing.Point(307, 468)
        Me.tIR_313r.MaxLength = 1
        Me.tIR_313r.Name = "tIR_313r"
        Me.tIR_313r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_313r.TabIndex = 154
        Me.tIR_313r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_313e
        '
        Me.tIR_313e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_313e.Location = New System.Drawing.Point(270, 468)
        Me.tIR_313e.MaxLength = 1
        Me.tIR_313e.Name = "tIR_313e"
        Me.tIR_313e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_313e.TabIndex = 153
        Me.tIR_313e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_313d
        '
        Me.tIR_313d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_313d.Location = New System.Drawing.Point(232, 468)
        Me.tIR_313d.MaxLength = 1
        Me.tIR_313d.Name = "tIR_313d"
        Me.tIR_313d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_313d.TabIndex = 152
        Me.tIR_313d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_913r
        '
        Me.tIR_913r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_913r.Location = New System.Drawing.Point(307, 644)
        Me.tIR_913r.MaxLength = 1
        Me.tIR_913r.Name = "tIR_913r"
        Me.tIR_913r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_913r.TabIndex = 322
        Me.tIR_913r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_913e
        '
        Me.tIR_913e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_913e.Location = New System.Drawing.Point(270, 644)
        Me.tIR_913e.MaxLength = 1
        Me.tIR_913e.Name = "tIR_913e"
        Me.tIR_913e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_913e.TabIndex = 321
        Me.tIR_913e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_913d
        '
        Me.tIR_913d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_913d.Location = New System.Drawing.Point(232, 644)
        Me.tIR_913d.MaxLength = 1
        Me.tIR_913d.Name = "tIR_913d"
        Me.tIR_913d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_913d.TabIndex = 320
        Me.tIR_913d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_813r
        '
        Me.tIR_813r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_813r.Location = New System.Drawing.Point(307, 614)
        Me.tIR_813r.MaxLength = 1
        Me.tIR_813r.Name = "tIR_813r"
        Me.tIR_813r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_813r.TabIndex = 294
        Me.tIR_813r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_813e
        '
        Me.tIR_813e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_813e.Location = New System.Drawing.Point(270, 614)
        Me.tIR_813e.MaxLength = 1
        Me.tIR_813e.Name = "tIR_813e"
        Me.tIR_813e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_813e.TabIndex = 293
        Me.tIR_813e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_813d
        '
        Me.tIR_813d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_813d.Location = New System.Drawing.Point(232, 614)
        Me.tIR_813d.MaxLength = 1
        Me.tIR_813d.Name = "tIR_813d"
        Me.tIR_813d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_813d.TabIndex = 292
        Me.tIR_813d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_713r
        '
        Me.tIR_713r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_713r.Location = New System.Drawing.Point(307, 585)
        Me.tIR_713r.MaxLength = 1
        Me.tIR_713r.Name = "tIR_713r"
        Me.tIR_713r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_713r.TabIndex = 266
        Me.tIR_713r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_713e
        '
        Me.tIR_713e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_713e.Location = New System.Drawing.Point(270, 585)
        Me.tIR_713e.MaxLength = 1
        Me.tIR_713e.Name = "tIR_713e"
        Me.tIR_713e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_713e.TabIndex = 265
        Me.tIR_713e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_713d
        '
        Me.tIR_713d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_713d.Location = New System.Drawing.Point(232, 585)
        Me.tIR_713d.MaxLength = 1
        Me.tIR_713d.Name = "tIR_713d"
        Me.tIR_713d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_713d.TabIndex = 264
        Me.tIR_713d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_513r
        '
        Me.tIR_513r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_513r.Location = New System.Drawing.Point(307, 527)
        Me.tIR_513r.MaxLength = 1
        Me.tIR_513r.Name = "tIR_513r"
        Me.tIR_513r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_513r.TabIndex = 210
        Me.tIR_513r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_513e
        '
        Me.tIR_513e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_513e.Location = New System.Drawing.Point(270, 527)
        Me.tIR_513e.MaxLength = 1
        Me.tIR_513e.Name = "tIR_513e"
        Me.tIR_513e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_513e.TabIndex = 209
        Me.tIR_513e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_513d
        '
        Me.tIR_513d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_513d.Location = New System.Drawing.Point(232, 527)
        Me.tIR_513d.MaxLength = 1
        Me.tIR_513d.Name = "tIR_513d"
        Me.tIR_513d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_513d.TabIndex = 208
        Me.tIR_513d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_413r
        '
        Me.tIR_413r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_413r.Location = New System.Drawing.Point(307, 498)
        Me.tIR_413r.MaxLength = 1
        Me.tIR_413r.Name = "tIR_413r"
        Me.tIR_413r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_413r.TabIndex = 182
        Me.tIR_413r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_413e
        '
        Me.tIR_413e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_413e.Location = New System.Drawing.Point(270, 498)
        Me.tIR_413e.MaxLength = 1
        Me.tIR_413e.Name = "tIR_413e"
        Me.tIR_413e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_413e.TabIndex = 181
        Me.tIR_413e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_413d
        '
        Me.tIR_413d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_413d.Location = New System.Drawing.Point(232, 498)
        Me.tIR_413d.MaxLength = 1
        Me.tIR_413d.Name = "tIR_413d"
        Me.tIR_413d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_413d.TabIndex = 180
        Me.tIR_413d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_612r
        '
        Me.tIR_612r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_612r.Location = New System.Drawing.Point(194, 556)
        Me.tIR_612r.MaxLength = 1
        Me.tIR_612r.Name = "tIR_612r"
        Me.tIR_612r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_612r.TabIndex = 235
        Me.tIR_612r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_612e
        '
        Me.tIR_612e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_612e.Location = New System.Drawing.Point(156, 556)
        Me.tIR_612e.MaxLength = 1
        Me.tIR_612e.Name = "tIR_612e"
        Me.tIR_612e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_612e.TabIndex = 234
        Me.tIR_612e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_612d
        '
        Me.tIR_612d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_612d.Location = New System.Drawing.Point(118, 556)
        Me.tIR_612d.MaxLength = 1
        Me.tIR_612d.Name = "tIR_612d"
        Me.tIR_612d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_612d.TabIndex = 233
        Me.tIR_612d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_312r
        '
        Me.tIR_312r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_312r.Location = New System.Drawing.Point(194, 468)
        Me.tIR_312r.MaxLength = 1
        Me.tIR_312r.Name = "tIR_312r"
        Me.tIR_312r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_312r.TabIndex = 151
        Me.tIR_312r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_312e
        '
        Me.tIR_312e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_312e.Location = New System.Drawing.Point(156, 468)
        Me.tIR_312e.MaxLength = 1
        Me.tIR_312e.Name = "tIR_312e"
        Me.tIR_312e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_312e.TabIndex = 150
        Me.tIR_312e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_312d
        '
        Me.tIR_312d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_312d.Location = New System.Drawing.Point(118, 468)
        Me.tIR_312d.MaxLength = 1
        Me.tIR_312d.Name = "tIR_312d"
        Me.tIR_312d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_312d.TabIndex = 149
        Me.tIR_312d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_912r
        '
        Me.tIR_912r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_912r.Location = New System.Drawing.Point(194, 644)
        Me.tIR_912r.MaxLength = 1
        Me.tIR_912r.Name = "tIR_912r"
        Me.tIR_912r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_912r.TabIndex = 319
        Me.tIR_912r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_912e
        '
        Me.tIR_912e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_912e.Location = New System.Drawing.Point(156, 644)
        Me.tIR_912e.MaxLength = 1
        Me.tIR_912e.Name = "tIR_912e"
        Me.tIR_912e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_912e.TabIndex = 318
        Me.tIR_912e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_912d
        '
        Me.tIR_912d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_912d.Location = New System.Drawing.Point(118, 644)
        Me.tIR_912d.MaxLength = 1
        Me.tIR_912d.Name = "tIR_912d"
        Me.tIR_912d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_912d.TabIndex = 317
        Me.tIR_912d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_812r
        '
        Me.tIR_812r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_812r.Location = New System.Drawing.Point(194, 614)
        Me.tIR_812r.MaxLength = 1
        Me.tIR_812r.Name = "tIR_812r"
        Me.tIR_812r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_812r.TabIndex = 291
        Me.tIR_812r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_812e
        '
        Me.tIR_812e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_812e.Location = New System.Drawing.Point(156, 614)
        Me.tIR_812e.MaxLength = 1
        Me.tIR_812e.Name = "tIR_812e"
        Me.tIR_812e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_812e.TabIndex = 290
        Me.tIR_812e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_812d
        '
        Me.tIR_812d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_812d.Location = New System.Drawing.Point(118, 614)
        Me.tIR_812d.MaxLength = 1
        Me.tIR_812d.Name = "tIR_812d"
        Me.tIR_812d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_812d.TabIndex = 289
        Me.tIR_812d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_712r
        '
        Me.tIR_712r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_712r.Location = New System.Drawing.Point(194, 585)
        Me.tIR_712r.MaxLength = 1
        Me.tIR_712r.Name = "tIR_712r"
        Me.tIR_712r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_712r.TabIndex = 263
        Me.tIR_712r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_712e
        '
        Me.tIR_712e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_712e.Location = New System.Drawing.Point(156, 585)
        Me.tIR_712e.MaxLength = 1
        Me.tIR_712e.Name = "tIR_712e"
        Me.tIR_712e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_712e.TabIndex = 262
        Me.tIR_712e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_712d
        '
        Me.tIR_712d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_712d.Location = New System.Drawing.Point(118, 585)
        Me.tIR_712d.MaxLength = 1
        Me.tIR_712d.Name = "tIR_712d"
        Me.tIR_712d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_712d.TabIndex = 261
        Me.tIR_712d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_512r
        '
        Me.tIR_512r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_512r.Location = New System.Drawing.Point(194, 527)
        Me.tIR_512r.MaxLength = 1
        Me.tIR_512r.Name = "tIR_512r"
        Me.tIR_512r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_512r.TabIndex = 207
        Me.tIR_512r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_512e
        '
        Me.tIR_512e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_512e.Location = New System.Drawing.Point(156, 527)
        Me.tIR_512e.MaxLength = 1
        Me.tIR_512e.Name = "tIR_512e"
        Me.tIR_512e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_512e.TabIndex = 206
        Me.tIR_512e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_512d
        '
        Me.tIR_512d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_512d.Location = New System.Drawing.Point(118, 527)
        Me.tIR_512d.MaxLength = 1
        Me.tIR_512d.Name = "tIR_512d"
        Me.tIR_512d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_512d.TabIndex = 205
        Me.tIR_512d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_412r
        '
        Me.tIR_412r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_412r.Location = New System.Drawing.Point(194, 498)
        Me.tIR_412r.MaxLength = 1
        Me.tIR_412r.Name = "tIR_412r"
        Me.tIR_412r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_412r.TabIndex = 179
        Me.tIR_412r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_412e
        '
        Me.tIR_412e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_412e.Location = New System.Drawing.Point(156, 498)
        Me.tIR_412e.MaxLength = 1
        Me.tIR_412e.Name = "tIR_412e"
        Me.tIR_412e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_412e.TabIndex = 178
        Me.tIR_412e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_412d
        '
        Me.tIR_412d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_412d.Location = New System.Drawing.Point(118, 498)
        Me.tIR_412d.MaxLength = 1
        Me.tIR_412d.Name = "tIR_412d"
        Me.tIR_412d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_412d.TabIndex = 177
        Me.tIR_412d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_220r
        '
        Me.tIR_220r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_220r.Location = New System.Drawing.Point(1192, 439)
        Me.tIR_220r.MaxLength = 1
        Me.tIR_220r.Name = "tIR_220r"
        Me.tIR_220r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_220r.TabIndex = 147
        Me.tIR_220r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_220e
        '
        Me.tIR_220e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_220e.Location = New System.Drawing.Point(1154, 439)
        Me.tIR_220e.MaxLength = 1
        Me.tIR_220e.Name = "tIR_220e"
        Me.tIR_220e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_220e.TabIndex = 146
        Me.tIR_220e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_220d
        '
        Me.tIR_220d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_220d.Location = New System.Drawing.Point(1117, 439)
        Me.tIR_220d.MaxLength = 1
        Me.tIR_220d.Name = "tIR_220d"
        Me.tIR_220d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_220d.TabIndex = 145
        Me.tIR_220d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_120r
        '
        Me.tIR_120r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_120r.Location = New System.Drawing.Point(1192, 409)
        Me.tIR_120r.MaxLength = 1
        Me.tIR_120r.Name = "tIR_120r"
        Me.tIR_120r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_120r.TabIndex = 119
        Me.tIR_120r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_120e
        '
        Me.tIR_120e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_120e.Location = New System.Drawing.Point(1154, 409)
        Me.tIR_120e.MaxLength = 1
        Me.tIR_120e.Name = "tIR_120e"
        Me.tIR_120e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_120e.TabIndex = 118
        Me.tIR_120e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_120d
        '
        Me.tIR_120d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_120d.Location = New System.Drawing.Point(1117, 409)
        Me.tIR_120d.MaxLength = 1
        Me.tIR_120d.Name = "tIR_120d"
        Me.tIR_120d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_120d.TabIndex = 117
        Me.tIR_120d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_219r
        '
        Me.tIR_219r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_219r.Location = New System.Drawing.Point(1079, 439)
        Me.tIR_219r.MaxLength = 1
        Me.tIR_219r.Name = "tIR_219r"
        Me.tIR_219r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_219r.TabIndex = 144
        Me.tIR_219r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_219e
        '
        Me.tIR_219e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_219e.Location = New System.Drawing.Point(1042, 439)
        Me.tIR_219e.MaxLength = 1
        Me.tIR_219e.Name = "tIR_219e"
        Me.tIR_219e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_219e.TabIndex = 143
        Me.tIR_219e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_219d
        '
        Me.tIR_219d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_219d.Location = New System.Drawing.Point(1004, 439)
        Me.tIR_219d.MaxLength = 1
        Me.tIR_219d.Name = "tIR_219d"
        Me.tIR_219d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_219d.TabIndex = 142
        Me.tIR_219d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_119r
        '
        Me.tIR_119r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_119r.Location = New System.Drawing.Point(1079, 409)
        Me.tIR_119r.MaxLength = 1
        Me.tIR_119r.Name = "tIR_119r"
        Me.tIR_119r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_119r.TabIndex = 116
        Me.tIR_119r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_119e
        '
        Me.tIR_119e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_119e.Location = New System.Drawing.Point(1042, 409)
        Me.tIR_119e.MaxLength = 1
        Me.tIR_119e.Name = "tIR_119e"
        Me.tIR_119e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_119e.TabIndex = 115
        Me.tIR_119e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_119d
        '
        Me.tIR_119d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_119d.Location = New System.Drawing.Point(1004, 409)
        Me.tIR_119d.MaxLength = 1
        Me.tIR_119d.Name = "tIR_119d"
        Me.tIR_119d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_119d.TabIndex = 114
        Me.tIR_119d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_218r
        '
        Me.tIR_218r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_218r.Location = New System.Drawing.Point(966, 439)
        Me.tIR_218r.MaxLength = 1
        Me.tIR_218r.Name = "tIR_218r"
        Me.tIR_218r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_218r.TabIndex = 141
        Me.tIR_218r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_218e
        '
        Me.tIR_218e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_218e.Location = New System.Drawing.Point(928, 439)
        Me.tIR_218e.MaxLength = 1
        Me.tIR_218e.Name = "tIR_218e"
        Me.tIR_218e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_218e.TabIndex = 140
        Me.tIR_218e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_218d
        '
        Me.tIR_218d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_218d.Location = New System.Drawing.Point(890, 439)
        Me.tIR_218d.MaxLength = 1
        Me.tIR_218d.Name = "tIR_218d"
        Me.tIR_218d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_218d.TabIndex = 102
        Me.tIR_218d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_118r
        '
        Me.tIR_118r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_118r.Location = New System.Drawing.Point(966, 409)
        Me.tIR_118r.MaxLength = 1
        Me.tIR_118r.Name = "tIR_118r"
        Me.tIR_118r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_118r.TabIndex = 113
        Me.tIR_118r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_118e
        '
        Me.tIR_118e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_118e.Location = New System.Drawing.Point(928, 409)
        Me.tIR_118e.MaxLength = 1
        Me.tIR_118e.Name = "tIR_118e"
        Me.tIR_118e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_118e.TabIndex = 112
        Me.tIR_118e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_118d
        '
        Me.tIR_118d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_118d.Location = New System.Drawing.Point(890, 409)
        Me.tIR_118d.MaxLength = 1
        Me.tIR_118d.Name = "tIR_118d"
        Me.tIR_118d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_118d.TabIndex = 99
        Me.tIR_118d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_217r
        '
        Me.tIR_217r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_217r.Location = New System.Drawing.Point(760, 439)
        Me.tIR_217r.MaxLength = 1
        Me.tIR_217r.Name = "tIR_217r"
        Me.tIR_217r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_217r.TabIndex = 138
        Me.tIR_217r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_217e
        '
        Me.tIR_217e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_217e.Location = New System.Drawing.Point(722, 439)
        Me.tIR_217e.MaxLength = 1
        Me.tIR_217e.Name = "tIR_217e"
        Me.tIR_217e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_217e.TabIndex = 137
        Me.tIR_217e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_217d
        '
        Me.tIR_217d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_217d.Location = New System.Drawing.Point(684, 439)
        Me.tIR_217d.MaxLength = 1
        Me.tIR_217d.Name = "tIR_217d"
        Me.tIR_217d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_217d.TabIndex = 136
        Me.tIR_217d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_117r
        '
        Me.tIR_117r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_117r.Location = New System.Drawing.Point(760, 409)
        Me.tIR_117r.MaxLength = 1
        Me.tIR_117r.Name = "tIR_117r"
        Me.tIR_117r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_117r.TabIndex = 110
        Me.tIR_117r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_117e
        '
        Me.tIR_117e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_117e.Location = New System.Drawing.Point(722, 409)
        Me.tIR_117e.MaxLength = 1
        Me.tIR_117e.Name = "tIR_117e"
        Me.tIR_117e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_117e.TabIndex = 109
        Me.tIR_117e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_117d
        '
        Me.tIR_117d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_117d.Location = New System.Drawing.Point(684, 409)
        Me.tIR_117d.MaxLength = 1
        Me.tIR_117d.Name = "tIR_117d"
        Me.tIR_117d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_117d.TabIndex = 108
        Me.tIR_117d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_216r
        '
        Me.tIR_216r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_216r.Location = New System.Drawing.Point(647, 439)
        Me.tIR_216r.MaxLength = 1
        Me.tIR_216r.Name = "tIR_216r"
        Me.tIR_216r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_216r.TabIndex = 135
        Me.tIR_216r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_216e
        '
        Me.tIR_216e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_216e.Location = New System.Drawing.Point(609, 439)
        Me.tIR_216e.MaxLength = 1
        Me.tIR_216e.Name = "tIR_216e"
        Me.tIR_216e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_216e.TabIndex = 134
        Me.tIR_216e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_216d
        '
        Me.tIR_216d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_216d.Location = New System.Drawing.Point(572, 439)
        Me.tIR_216d.MaxLength = 1
        Me.tIR_216d.Name = "tIR_216d"
        Me.tIR_216d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_216d.TabIndex = 133
        Me.tIR_216d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_116r
        '
        Me.tIR_116r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_116r.Location = New System.Drawing.Point(647, 409)
        Me.tIR_116r.MaxLength = 1
        Me.tIR_116r.Name = "tIR_116r"
        Me.tIR_116r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_116r.TabIndex = 107
        Me.tIR_116r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_116e
        '
        Me.tIR_116e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_116e.Location = New System.Drawing.Point(609, 409)
        Me.tIR_116e.MaxLength = 1
        Me.tIR_116e.Name = "tIR_116e"
        Me.tIR_116e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_116e.TabIndex = 106
        Me.tIR_116e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_116d
        '
        Me.tIR_116d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_116d.Location = New System.Drawing.Point(572, 409)
        Me.tIR_116d.MaxLength = 1
        Me.tIR_116d.Name = "tIR_116d"
        Me.tIR_116d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_116d.TabIndex = 105
        Me.tIR_116d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_215r
        '
        Me.tIR_215r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_215r.Location = New System.Drawing.Point(534, 439)
        Me.tIR_215r.MaxLength = 1
        Me.tIR_215r.Name = "tIR_215r"
        Me.tIR_215r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_215r.TabIndex = 132
        Me.tIR_215r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_215e
        '
        Me.tIR_215e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_215e.Location = New System.Drawing.Point(496, 439)
        Me.tIR_215e.MaxLength = 1
        Me.tIR_215e.Name = "tIR_215e"
        Me.tIR_215e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_215e.TabIndex = 131
        Me.tIR_215e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_215d
        '
        Me.tIR_215d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_215d.Location = New System.Drawing.Point(458, 439)
        Me.tIR_215d.MaxLength = 1
        Me.tIR_215d.Name = "tIR_215d"
        Me.tIR_215d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_215d.TabIndex = 130
        Me.tIR_215d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_115r
        '
        Me.tIR_115r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_115r.Location = New System.Drawing.Point(534, 409)
        Me.tIR_115r.MaxLength = 1
        Me.tIR_115r.Name = "tIR_115r"
        Me.tIR_115r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_115r.TabIndex = 104
        Me.tIR_115r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_115e
        '
        Me.tIR_115e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_115e.Location = New System.Drawing.Point(496, 409)
        Me.tIR_115e.MaxLength = 1
        Me.tIR_115e.Name = "tIR_115e"
        Me.tIR_115e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_115e.TabIndex = 103
        Me.tIR_115e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_115d
        '
        Me.tIR_115d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_115d.Location = New System.Drawing.Point(458, 409)
        Me.tIR_115d.MaxLength = 1
        Me.tIR_115d.Name = "tIR_115d"
        Me.tIR_115d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_115d.TabIndex = 102
        Me.tIR_115d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_214r
        '
        Me.tIR_214r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_214r.Location = New System.Drawing.Point(421, 439)
        Me.tIR_214r.MaxLength = 1
        Me.tIR_214r.Name = "tIR_214r"
        Me.tIR_214r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_214r.TabIndex = 129
        Me.tIR_214r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_214e
        '
        Me.tIR_214e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_214e.Location = New System.Drawing.Point(384, 439)
        Me.tIR_214e.MaxLength = 1
        Me.tIR_214e.Name = "tIR_214e"
        Me.tIR_214e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_214e.TabIndex = 128
        Me.tIR_214e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_214d
        '
        Me.tIR_214d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_214d.Location = New System.Drawing.Point(346, 439)
        Me.tIR_214d.MaxLength = 1
        Me.tIR_214d.Name = "tIR_214d"
        Me.tIR_214d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_214d.TabIndex = 127
        Me.tIR_214d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_114r
        '
        Me.tIR_114r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_114r.Location = New System.Drawing.Point(421, 409)
        Me.tIR_114r.MaxLength = 1
        Me.tIR_114r.Name = "tIR_114r"
        Me.tIR_114r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_114r.TabIndex = 101
        Me.tIR_114r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_114e
        '
        Me.tIR_114e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_114e.Location = New System.Drawing.Point(384, 409)
        Me.tIR_114e.MaxLength = 1
        Me.tIR_114e.Name = "tIR_114e"
        Me.tIR_114e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_114e.TabIndex = 100
        Me.tIR_114e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_114d
        '
        Me.tIR_114d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_114d.Location = New System.Drawing.Point(346, 409)
        Me.tIR_114d.MaxLength = 1
        Me.tIR_114d.Name = "tIR_114d"
        Me.tIR_114d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_114d.TabIndex = 99
        Me.tIR_114d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_213r
        '
        Me.tIR_213r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_213r.Location = New System.Drawing.Point(308, 439)
        Me.tIR_213r.MaxLength = 1
        Me.tIR_213r.Name = "tIR_213r"
        Me.tIR_213r.Size = New System.Drawing.Size(32, 23)
        Me.tIR_213r.TabIndex = 126
        Me.tIR_213r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_213e
        '
        Me.tIR_213e.BackColor = System.Drawing.Color.MintCream
        Me.tIR_213e.Location = New System.Drawing.Point(271, 439)
        Me.tIR_213e.MaxLength = 1
        Me.tIR_213e.Name = "tIR_213e"
        Me.tIR_213e.Size = New System.Drawing.Size(32, 23)
        Me.tIR_213e.TabIndex = 125
        Me.tIR_213e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_213d
        '
        Me.tIR_213d.BackColor = System.Drawing.Color.MintCream
        Me.tIR_213d.Location = New System.Drawing.Point(233, 439)
        Me.tIR_213d.MaxLength = 1
        Me.tIR_213d.Name = "tIR_213d"
        Me.tIR_213d.Size = New System.Drawing.Size(32, 23)
        Me.tIR_213d.TabIndex = 124
        Me.tIR_213d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tIR_113r
        '
        Me.tIR_113r.BackColor = System.Drawing.Color.MintCream
        Me.tIR_113r.Location = New System.Drawing.Point(308, 409)
        Me.tIR_113r.MaxLength = 1
        Me.tIR_113r.Name = "tIR_113r"

    End Sub

End Class
