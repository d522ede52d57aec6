<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LFont14 = New System.Windows.Forms.Label()
        Me.ButPrint = New System.Windows.Forms.Button()
        Me.LFont10 = New System.Windows.Forms.Label()
        Me.LFont12 = New System.Windows.Forms.Label()
        Me.LFont16 = New System.Windows.Forms.Label()
        Me.ButRefresh = New System.Windows.Forms.Button()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.Pic002 = New System.Windows.Forms.PictureBox()
        Me.Pic001 = New System.Windows.Forms.PictureBox()
        Me.PicPrint2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic002, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Pic002)
        Me.TabPage2.Controls.Add(Me.Pic001)
        Me.TabPage2.Controls.Add(Me.PicPrint2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(840, 613)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Page 2 of 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(318, 476)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 394
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 476)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 393
        Me.Label1.Text = "Label1"
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.TabPage1)
        Me.Tab1.Controls.Add(Me.TabPage2)
        Me.Tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Tab1.Location = New System.Drawing.Point(2, 3)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(848, 646)
        Me.Tab1.TabIndex = 397
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PicPrint)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(840, 613)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Page 1 of 2"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LFont14
        '
        Me.LFont14.AutoSize = True
        Me.LFont14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont14.Location = New System.Drawing.Point(1106, 97)
        Me.LFont14.Name = "LFont14"
        Me.LFont14.Size = New System.Drawing.Size(58, 17)
        Me.LFont14.TabIndex = 398
        Me.LFont14.Text = "Font14"
        '
        'ButPrint
        '
        Me.ButPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPrint.Location = New System.Drawing.Point(867, 97)
        Me.ButPrint.Name = "ButPrint"
        Me.ButPrint.Size = New System.Drawing.Size(95, 50)
        Me.ButPrint.TabIndex = 395
        Me.ButPrint.Text = "PRINT"
        Me.ButPrint.UseVisualStyleBackColor = True
        '
        'LFont10
        '
        Me.LFont10.AutoSize = True
        Me.LFont10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont10.Location = New System.Drawing.Point(1106, 151)
        Me.LFont10.Name = "LFont10"
        Me.LFont10.Size = New System.Drawing.Size(40, 13)
        Me.LFont10.TabIndex = 394
        Me.LFont10.Text = "Font10"
        '
        'LFont12
        '
        Me.LFont12.AutoSize = True
        Me.LFont12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont12.Location = New System.Drawing.Point(1105, 124)
        Me.LFont12.Name = "LFont12"
        Me.LFont12.Size = New System.Drawing.Size(45, 15)
        Me.LFont12.TabIndex = 393
        Me.LFont12.Text = "Font12"
        '
        'LFont16
        '
        Me.LFont16.AutoSize = True
        Me.LFont16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont16.Location = New System.Drawing.Point(1105, 69)
        Me.LFont16.Name = "LFont16"
        Me.LFont16.Size = New System.Drawing.Size(60, 20)
        Me.LFont16.TabIndex = 392
        Me.LFont16.Text = "Font16"
        '
        'ButRefresh
        '
        Me.ButRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButRefresh.Location = New System.Drawing.Point(867, 32)
        Me.ButRefresh.Name = "ButRefresh"
        Me.ButRefresh.Size = New System.Drawing.Size(95, 50)
        Me.ButRefresh.TabIndex = 391
        Me.ButRefresh.Text = "REFRESH"
        Me.ButRefresh.UseVisualStyleBackColor = True
        '
        'PicPrint
        '
        Me.PicPrint.InitialImage = Nothing
        Me.PicPrint.Location = New System.Drawing.Point(6, 6)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(812, 601)
        Me.PicPrint.TabIndex = 383
        Me.PicPrint.TabStop = False
        '
        'Pic002
        '
        Me.Pic002.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pic002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic002.InitialImage = Nothing
        Me.Pic002.Location = New System.Drawing.Point(321, 281)
        Me.Pic002.Name = "Pic002"
        Me.Pic002.Size = New System.Drawing.Size(274, 192)
        Me.Pic002.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic002.TabIndex = 392
        Me.Pic002.TabStop = False
        '
        'Pic001
        '
        Me.Pic001.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pic001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic001.InitialImage = Nothing
        Me.Pic001.Location = New System.Drawing.Point(15, 281)
        Me.Pic001.Name = "Pic001"
        Me.Pic001.Size = New System.Drawing.Size(272, 192)
        Me.Pic001.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic001.TabIndex = 391
        Me.Pic001.TabStop = False
        '
        'PicPrint2
        '
        Me.PicPrint2.InitialImage = Nothing
        Me.PicPrint2.Location = New System.Drawing.Point(6, 6)
        Me.PicPrint2.Name = "PicPrint2"
        Me.PicPrint2.Size = New System.Drawing.Size(812, 601)
        Me.PicPrint2.TabIndex = 384
        Me.PicPrint2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1108, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(183, 200)
        Me.PictureBox1.TabIndex = 396
        Me.PictureBox1.TabStop = False
        '
        'fPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 658)
        Me.Controls.Add(Me.Tab1)
        Me.Controls.Add(Me.LFont14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButPrint)
        Me.Controls.Add(Me.LFont10)
        Me.Controls.Add(Me.LFont12)
        Me.Controls.Add(Me.LFont16)
        Me.Controls.Add(Me.ButRefresh)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "fPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Assessment Form"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Tab1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Pic002 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic001 As System.Windows.Forms.PictureBox
    Friend WithEvents PicPrint2 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PicPrint As System.Windows.Forms.PictureBox
    Friend WithEvents LFont14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButPrint As System.Windows.Forms.Button
    Friend WithEvents LFont10 As System.Windows.Forms.Label
    Friend WithEvents LFont12 As System.Windows.Forms.Label
    Friend WithEvents LFont16 As System.Windows.Forms.Label
    Friend WithEvents ButRefresh As System.Windows.Forms.Button
End Class
