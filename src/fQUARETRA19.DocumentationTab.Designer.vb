Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA19))
        '
        'tLC_Q03
        '
        Me.tLC_Q03.Location = New System.Drawing.Point(509, 106)
        Me.tLC_Q03.Name = "tLC_Q03"
        Me.tLC_Q03.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q03.TabIndex = 126
        Me.tLC_Q03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I03
        '
        Me.tLC_I03.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I03.Location = New System.Drawing.Point(8, 106)
        Me.tLC_I03.Name = "tLC_I03"
        Me.tLC_I03.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I03.TabIndex = 123
        Me.tLC_I03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R02
        '
        Me.tLC_R02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R02.Location = New System.Drawing.Point(725, 79)
        Me.tLC_R02.Name = "tLC_R02"
        Me.tLC_R02.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R02.TabIndex = 120
        Me.tLC_R02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A02
        '
        Me.tLC_A02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A02.Location = New System.Drawing.Point(159, 79)
        Me.tLC_A02.Name = "tLC_A02"
        Me.tLC_A02.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A02.TabIndex = 115
        Me.tLC_A02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P02
        '
        Me.tLC_P02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P02.Location = New System.Drawing.Point(61, 79)
        Me.tLC_P02.Name = "tLC_P02"
        Me.tLC_P02.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P02.TabIndex = 114
        Me.tLC_P02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U02
        '
        Me.tLC_U02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U02.Location = New System.Drawing.Point(629, 79)
        Me.tLC_U02.Name = "tLC_U02"
        Me.tLC_U02.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U02.TabIndex = 118
        Me.tLC_U02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF02
        '
        Me.tLC_MF02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF02.Location = New System.Drawing.Point(1147, 79)
        Me.tLC_MF02.Name = "tLC_MF02"
        Me.tLC_MF02.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF02.TabIndex = 122
        Me.tLC_MF02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph02
        '
        Me.tLC_Ph02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph02.Location = New System.Drawing.Point(1089, 79)
        Me.tLC_Ph02.Name = "tLC_Ph02"
        Me.tLC_Ph02.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph02.TabIndex = 121
        Me.tLC_Ph02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS02
        '
        Me.tLC_MS02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS02.Location = New System.Drawing.Point(670, 79)
        Me.tLC_MS02.Name = "tLC_MS02"
        Me.tLC_MS02.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS02.TabIndex = 119
        Me.tLC_MS02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN02
        '
        Me.tLC_UN02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN02.Location = New System.Drawing.Point(575, 79)
        Me.tLC_UN02.Name = "tLC_UN02"
        Me.tLC_UN02.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN02.TabIndex = 117
        Me.tLC_UN02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q02
        '
        Me.tLC_Q02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q02.Location = New System.Drawing.Point(509, 79)
        Me.tLC_Q02.Name = "tLC_Q02"
        Me.tLC_Q02.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q02.TabIndex = 116
        Me.tLC_Q02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I02
        '
        Me.tLC_I02.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I02.Location = New System.Drawing.Point(8, 79)
        Me.tLC_I02.Name = "tLC_I02"
        Me.tLC_I02.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I02.TabIndex = 113
        Me.tLC_I02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Req
        '
        Me.tLC_Req.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Req.Location = New System.Drawing.Point(292, 509)
        Me.tLC_Req.Multiline = True
        Me.tLC_Req.Name = "tLC_Req"
        Me.tLC_Req.Size = New System.Drawing.Size(934, 36)
        Me.tLC_Req.TabIndex = 205
        Me.tLC_Req.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_IA
        '
        Me.tLC_IA.BackColor = System.Drawing.Color.MintCream
        Me.tLC_IA.Location = New System.Drawing.Point(8, 365)
        Me.tLC_IA.Multiline = True
        Me.tLC_IA.Name = "tLC_IA"
        Me.tLC_IA.Size = New System.Drawing.Size(1217, 120)
        Me.tLC_IA.TabIndex = 203
        Me.tLC_IA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_FI
        '
        Me.tLC_FI.BackColor = System.Drawing.Color.MintCream
        Me.tLC_FI.Location = New System.Drawing.Point(120, 522)
        Me.tLC_FI.MaxLength = 1
        Me.tLC_FI.Name = "tLC_FI"
        Me.tLC_FI.Size = New System.Drawing.Size(43, 23)
        Me.tLC_FI.TabIndex = 204
        Me.tLC_FI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_R01
        '
        Me.tLC_R01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_R01.Location = New System.Drawing.Point(725, 51)
        Me.tLC_R01.Name = "tLC_R01"
        Me.tLC_R01.Size = New System.Drawing.Size(349, 23)
        Me.tLC_R01.TabIndex = 110
        Me.tLC_R01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_A01
        '
        Me.tLC_A01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_A01.Location = New System.Drawing.Point(159, 51)
        Me.tLC_A01.Name = "tLC_A01"
        Me.tLC_A01.Size = New System.Drawing.Size(325, 23)
        Me.tLC_A01.TabIndex = 105
        Me.tLC_A01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_P01
        '
        Me.tLC_P01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_P01.Location = New System.Drawing.Point(61, 51)
        Me.tLC_P01.Name = "tLC_P01"
        Me.tLC_P01.Size = New System.Drawing.Size(86, 23)
        Me.tLC_P01.TabIndex = 104
        Me.tLC_P01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_U01
        '
        Me.tLC_U01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_U01.Location = New System.Drawing.Point(629, 51)
        Me.tLC_U01.Name = "tLC_U01"
        Me.tLC_U01.Size = New System.Drawing.Size(30, 23)
        Me.tLC_U01.TabIndex = 108
        Me.tLC_U01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MF01
        '
        Me.tLC_MF01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MF01.Location = New System.Drawing.Point(1147, 51)
        Me.tLC_MF01.Name = "tLC_MF01"
        Me.tLC_MF01.Size = New System.Drawing.Size(79, 23)
        Me.tLC_MF01.TabIndex = 112
        Me.tLC_MF01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Ph01
        '
        Me.tLC_Ph01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Ph01.Location = New System.Drawing.Point(1089, 51)
        Me.tLC_Ph01.Name = "tLC_Ph01"
        Me.tLC_Ph01.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Ph01.TabIndex = 111
        Me.tLC_Ph01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_MS01
        '
        Me.tLC_MS01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_MS01.Location = New System.Drawing.Point(670, 51)
        Me.tLC_MS01.Name = "tLC_MS01"
        Me.tLC_MS01.Size = New System.Drawing.Size(43, 23)
        Me.tLC_MS01.TabIndex = 109
        Me.tLC_MS01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_UN01
        '
        Me.tLC_UN01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_UN01.Location = New System.Drawing.Point(575, 51)
        Me.tLC_UN01.Name = "tLC_UN01"
        Me.tLC_UN01.Size = New System.Drawing.Size(43, 23)
        Me.tLC_UN01.TabIndex = 107
        Me.tLC_UN01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Q01
        '
        Me.tLC_Q01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Q01.Location = New System.Drawing.Point(509, 51)
        Me.tLC_Q01.Name = "tLC_Q01"
        Me.tLC_Q01.Size = New System.Drawing.Size(43, 23)
        Me.tLC_Q01.TabIndex = 106
        Me.tLC_Q01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_I01
        '
        Me.tLC_I01.BackColor = System.Drawing.Color.MintCream
        Me.tLC_I01.Location = New System.Drawing.Point(8, 51)
        Me.tLC_I01.Name = "tLC_I01"
        Me.tLC_I01.Size = New System.Drawing.Size(43, 23)
        Me.tLC_I01.TabIndex = 103
        Me.tLC_I01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1258, 710)
        Me.TabPage5.TabIndex = 9
        Me.TabPage5.Text = "Documentation"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(469, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(521, 667)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'butGUI
        '
        Me.butGUI.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butGUI.Location = New System.Drawing.Point(544, 4)
        Me.butGUI.Name = "butGUI"
        Me.butGUI.Size = New System.Drawing.Size(223, 33)
        Me.butGUI.TabIndex = 396
        Me.butGUI.Text = "GRAPHICAL INTERFACE"
        Me.butGUI.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1097, 605)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 24)
        Me.Label4.TabIndex = 367
        Me.Label4.Text = "Village"
        '
        'tB_Village
        '
        Me.tB_Village.BackColor = System.Drawing.Color.MintCream
        Me.tB_Village.Location = New System.Drawing.Point(1046, 639)
        Me.tB_Village.Name = "tB_Village"
        Me.tB_Village.Size = New System.Drawing.Size(173, 23)
        Me.tB_Village.TabIndex = 368
        Me.tB_Village.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMC_Village
        '
        Me.tMC_Village.BackColor = System.Drawing.Color.MintCream
        Me.tMC_Village.Location = New System.Drawing.Point(1052, 635)
        Me.tMC_Village.Name = "tMC_Village"
        Me.tMC_Village.Size = New System.Drawing.Size(173, 23)
        Me.tMC_Village.TabIndex = 373
        Me.tMC_Village.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLC_Village
        '
        Me.tLC_Village.BackColor = System.Drawing.Color.MintCream
        Me.tLC_Village.Location = New System.Drawing.Point(1053, 634)
        Me.tLC_Village.Name = "tLC_Village"
        Me.tLC_Village.Size = New System.Drawing.Size(173, 23)
        Me.tLC_Village.TabIndex = 374
        Me.tLC_Village.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1103, 597)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 24)
        Me.Label5.TabIndex = 374
        Me.Label5.Text = "Village"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1103, 596)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 24)
        Me.Label6.TabIndex = 375
        Me.Label6.Text = "Village"
        '
        'fQUARETRA19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1285, 807)
        Me.Controls.Add(Me.butGUI)
        Me.Controls.Add(Me.TabControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fQUARETRA19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "`"
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.B_PicLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage32.PerformLayout()
        CType(Me.MC_PicLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage34.ResumeLayout(False)
        Me.TabPage34.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        CType(Me.LC_PicLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage31.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
