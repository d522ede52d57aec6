<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tDataDirectoryData = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.labQUARETRAType = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelDM = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelLM = New System.Windows.Forms.Label()
        Me.but9B = New System.Windows.Forms.Button()
        Me.but9D = New System.Windows.Forms.Button()
        Me.but9E = New System.Windows.Forms.Button()
        Me.but19 = New System.Windows.Forms.Button()
        Me.but12 = New System.Windows.Forms.Button()
        Me.butBlock = New System.Windows.Forms.Button()
        Me.but8 = New System.Windows.Forms.Button()
        Me.butSummary = New System.Windows.Forms.Button()
        Me.butSummary9 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tGPSPort = New System.Windows.Forms.TextBox()
        Me.butGPS = New System.Windows.Forms.Button()
        Me.cbDebug = New System.Windows.Forms.CheckBox()
        Me.cbCamera = New System.Windows.Forms.CheckBox()
        Me.llat = New System.Windows.Forms.Label()
        Me.llon = New System.Windows.Forms.Label()
        Me.lelev = New System.Windows.Forms.Label()
        Me.ltyd = New System.Windows.Forms.Label()
        Me.lgpsfix = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cInventory = New System.Windows.Forms.ComboBox()
        Me.VideoSourcePlayer1 = New AForge.Controls.VideoSourcePlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Data Directory"
        Me.Label1.Name = "Label1"
        '
        'tDataDirectoryData
        '
        Me.tDataDirectoryData.Location = New System.Drawing.Point(120, 12)
        Me.tDataDirectoryData.Size = New System.Drawing.Size(480, 20)
        Me.tDataDirectoryData.Name = "tDataDirectoryData"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 47)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Manual"
        Me.Label2.Name = "Label2"
        '
        'labQUARETRAType
        '
        Me.labQUARETRAType.Location = New System.Drawing.Point(120, 47)
        Me.labQUARETRAType.AutoSize = True
        Me.labQUARETRAType.Text = "None"
        Me.labQUARETRAType.Name = "labQUARETRAType"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(260, 47)
        Me.Label3.AutoSize = True
        Me.Label3.Text = "DM"
        Me.Label3.Name = "Label3"
        '
        'LabelDM
        '
        Me.LabelDM.Location = New System.Drawing.Point(300, 47)
        Me.LabelDM.AutoSize = True
        Me.LabelDM.Text = "ALL"
        Me.LabelDM.Name = "LabelDM"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(400, 47)
        Me.Label4.AutoSize = True
        Me.Label4.Text = "LM"
        Me.Label4.Name = "Label4"
        '
        'LabelLM
        '
        Me.LabelLM.Location = New System.Drawing.Point(440, 47)
        Me.LabelLM.AutoSize = True
        Me.LabelLM.Text = "ALL"
        Me.LabelLM.Name = "LabelLM"
        '
        'but9B
        '
        Me.but9B.Location = New System.Drawing.Point(12, 76)
        Me.but9B.Size = New System.Drawing.Size(190, 34)
        Me.but9B.Text = "QUARETRA 9B"
        Me.but9B.UseVisualStyleBackColor = True
        Me.but9B.Name = "but9B"
        '
        'but9D
        '
        Me.but9D.Location = New System.Drawing.Point(212, 76)
        Me.but9D.Size = New System.Drawing.Size(190, 34)
        Me.but9D.Text = "QUARETRA 9D"
        Me.but9D.UseVisualStyleBackColor = True
        Me.but9D.Name = "but9D"
        '
        'but9E
        '
        Me.but9E.Location = New System.Drawing.Point(412, 76)
        Me.but9E.Size = New System.Drawing.Size(190, 34)
        Me.but9E.Text = "QUARETRA 9E"
        Me.but9E.UseVisualStyleBackColor = True
        Me.but9E.Name = "but9E"
        '
        'but19
        '
        Me.but19.Location = New System.Drawing.Point(12, 116)
        Me.but19.Size = New System.Drawing.Size(190, 34)
        Me.but19.Text = "QUARETRA 19"
        Me.but19.UseVisualStyleBackColor = True
        Me.but19.Name = "but19"
        '
        'but12
        '
        Me.but12.Location = New System.Drawing.Point(212, 116)
        Me.but12.Size = New System.Drawing.Size(190, 34)
        Me.but12.Text = "QUARETRA 12"
        Me.but12.UseVisualStyleBackColor = True
        Me.but12.Name = "but12"
        '
        'butBlock
        '
        Me.butBlock.Location = New System.Drawing.Point(412, 116)
        Me.butBlock.Size = New System.Drawing.Size(190, 34)
        Me.butBlock.Text = "TMH BLOCK PAVING"
        Me.butBlock.UseVisualStyleBackColor = True
        Me.butBlock.Name = "butBlock"
        '
        'but8
        '
        Me.but8.Location = New System.Drawing.Point(12, 156)
        Me.but8.Size = New System.Drawing.Size(190, 34)
        Me.but8.Text = "QUARETRA 8 TRAFFIC"
        Me.but8.UseVisualStyleBackColor = True
        Me.but8.Name = "but8"
        '
        'butSummary
        '
        Me.butSummary.Location = New System.Drawing.Point(212, 156)
        Me.butSummary.Size = New System.Drawing.Size(190, 34)
        Me.butSummary.Text = "SUMMARY"
        Me.butSummary.UseVisualStyleBackColor = True
        Me.butSummary.Name = "butSummary"
        '
        'butSummary9
        '
        Me.butSummary9.Location = New System.Drawing.Point(412, 156)
        Me.butSummary9.Size = New System.Drawing.Size(190, 34)
        Me.butSummary9.Text = "SUMMARY QUARETRA 9"
        Me.butSummary9.UseVisualStyleBackColor = True
        Me.butSummary9.Name = "butSummary9"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 207)
        Me.Label5.AutoSize = True
        Me.Label5.Text = "GPS Port"
        Me.Label5.Name = "Label5"
        '
        'tGPSPort
        '
        Me.tGPSPort.Location = New System.Drawing.Point(120, 204)
        Me.tGPSPort.Size = New System.Drawing.Size(180, 20)
        Me.tGPSPort.Name = "tGPSPort"
        '
        'butGPS
        '
        Me.butGPS.Location = New System.Drawing.Point(310, 202)
        Me.butGPS.Size = New System.Drawing.Size(120, 24)
        Me.butGPS.Text = "CONNECT GPS"
        Me.butGPS.UseVisualStyleBackColor = True
        Me.butGPS.Name = "butGPS"
        '
        'cbDebug
        '
        Me.cbDebug.Location = New System.Drawing.Point(450, 204)
        Me.cbDebug.AutoSize = True
        Me.cbDebug.Text = "Debug"
        Me.cbDebug.Name = "cbDebug"
        '
        'cbCamera
        '
        Me.cbCamera.Location = New System.Drawing.Point(520, 204)
        Me.cbCamera.AutoSize = True
        Me.cbCamera.Text = "Camera"
        Me.cbCamera.Name = "cbCamera"
        '
        'llat
        '
        Me.llat.Location = New System.Drawing.Point(12, 236)
        Me.llat.Size = New System.Drawing.Size(110, 20)
        Me.llat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.llat.Text = "0"
        Me.llat.Name = "llat"
        '
        'llon
        '
        Me.llon.Location = New System.Drawing.Point(132, 236)
        Me.llon.Size = New System.Drawing.Size(110, 20)
        Me.llon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.llon.Text = "0"
        Me.llon.Name = "llon"
        '
        'lelev
        '
        Me.lelev.Location = New System.Drawing.Point(252, 236)
        Me.lelev.Size = New System.Drawing.Size(110, 20)
        Me.lelev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lelev.Text = "0"
        Me.lelev.Name = "lelev"
        '
        'ltyd
        '
        Me.ltyd.Location = New System.Drawing.Point(372, 236)
        Me.ltyd.Size = New System.Drawing.Size(110, 20)
        Me.ltyd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ltyd.Text = "0"
        Me.ltyd.Name = "ltyd"
        '
        'lgpsfix
        '
        Me.lgpsfix.Location = New System.Drawing.Point(492, 236)
        Me.lgpsfix.Size = New System.Drawing.Size(108, 20)
        Me.lgpsfix.BackColor = System.Drawing.Color.Red
        Me.lgpsfix.Text = "No Fix"
        Me.lgpsfix.Name = "lgpsfix"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 271)
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Inventory"
        Me.Label6.Name = "Label6"
        '
        'cInventory
        '
        Me.cInventory.Location = New System.Drawing.Point(120, 268)
        Me.cInventory.Size = New System.Drawing.Size(180, 21)
        Me.cInventory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cInventory.Name = "cInventory"
        '
        'VideoSourcePlayer1
        '
        Me.VideoSourcePlayer1.Location = New System.Drawing.Point(310, 268)
        Me.VideoSourcePlayer1.Size = New System.Drawing.Size(290, 200)
        Me.VideoSourcePlayer1.Name = "VideoSourcePlayer1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 478)
        Me.Controls.Add(Me.VideoSourcePlayer1)
        Me.Controls.Add(Me.cInventory)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lgpsfix)
        Me.Controls.Add(Me.ltyd)
        Me.Controls.Add(Me.lelev)
        Me.Controls.Add(Me.llon)
        Me.Controls.Add(Me.llat)
        Me.Controls.Add(Me.cbCamera)
        Me.Controls.Add(Me.cbDebug)
        Me.Controls.Add(Me.butGPS)
        Me.Controls.Add(Me.tGPSPort)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.butSummary9)
        Me.Controls.Add(Me.butSummary)
        Me.Controls.Add(Me.but8)
        Me.Controls.Add(Me.butBlock)
        Me.Controls.Add(Me.but12)
        Me.Controls.Add(Me.but19)
        Me.Controls.Add(Me.but9E)
        Me.Controls.Add(Me.but9D)
        Me.Controls.Add(Me.but9B)
        Me.Controls.Add(Me.LabelLM)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelDM)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.labQUARETRAType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tDataDirectoryData)
        Me.Controls.Add(Me.Label1)
        Me.Name = "fMain"
        Me.Text = "LansaZo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tDataDirectoryData As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents labQUARETRAType As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelDM As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelLM As System.Windows.Forms.Label
    Friend WithEvents but9B As System.Windows.Forms.Button
    Friend WithEvents but9D As System.Windows.Forms.Button
    Friend WithEvents but9E As System.Windows.Forms.Button
    Friend WithEvents but19 As System.Windows.Forms.Button
    Friend WithEvents but12 As System.Windows.Forms.Button
    Friend WithEvents butBlock As System.Windows.Forms.Button
    Friend WithEvents but8 As System.Windows.Forms.Button
    Friend WithEvents butSummary As System.Windows.Forms.Button
    Friend WithEvents butSummary9 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tGPSPort As System.Windows.Forms.TextBox
    Friend WithEvents butGPS As System.Windows.Forms.Button
    Friend WithEvents cbDebug As System.Windows.Forms.CheckBox
    Friend WithEvents cbCamera As System.Windows.Forms.CheckBox
    Friend WithEvents llat As System.Windows.Forms.Label
    Friend WithEvents llon As System.Windows.Forms.Label
    Friend WithEvents lelev As System.Windows.Forms.Label
    Friend WithEvents ltyd As System.Windows.Forms.Label
    Friend WithEvents lgpsfix As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cInventory As System.Windows.Forms.ComboBox
    Friend WithEvents VideoSourcePlayer1 As AForge.Controls.VideoSourcePlayer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
