<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSummaryQUARETRA9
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
        Me.tMainPath = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.butGetMainDirectory = New System.Windows.Forms.Button()
        Me.ListFiles = New System.Windows.Forms.ListBox()
        Me.butGo = New System.Windows.Forms.Button()
        Me.ListFolders = New System.Windows.Forms.ListBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.butGetTreeStructure = New System.Windows.Forms.Button()
        Me.DirectorySearcher1 = New System.DirectoryServices.DirectorySearcher()
        Me.List001 = New System.Windows.Forms.ListBox()
        Me.cmbDrives = New System.Windows.Forms.ComboBox()
        Me.labCurrentDrive = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.butBuildDatabase = New System.Windows.Forms.Button()
        Me.ListProvince = New System.Windows.Forms.ListBox()
        Me.ListDM = New System.Windows.Forms.ListBox()
        Me.ListLM = New System.Windows.Forms.ListBox()
        Me.ListVillage = New System.Windows.Forms.ListBox()
        Me.ListLink = New System.Windows.Forms.ListBox()
        Me.ListDate = New System.Windows.Forms.ListBox()
        Me.ListData = New System.Windows.Forms.ListBox()
        Me.ListQUARETRA = New System.Windows.Forms.ListBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.ButSummary = New System.Windows.Forms.Button()
        Me.ListQUARETRA9 = New System.Windows.Forms.ListBox()
        Me.ListQUARETRA12 = New System.Windows.Forms.ListBox()
        Me.tnQUARETRA9 = New System.Windows.Forms.Label()
        Me.tnQUARETRA12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'tMainPath
        '
        Me.tMainPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMainPath.Location = New System.Drawing.Point(249, 78)
        Me.tMainPath.Name = "tMainPath"
        Me.tMainPath.Size = New System.Drawing.Size(495, 23)
        Me.tMainPath.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'butGetMainDirectory
        '
        Me.butGetMainDirectory.BackColor = System.Drawing.Color.Azure
        Me.butGetMainDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butGetMainDirectory.ForeColor = System.Drawing.Color.Black
        Me.butGetMainDirectory.Location = New System.Drawing.Point(15, 70)
        Me.butGetMainDirectory.Name = "butGetMainDirectory"
        Me.butGetMainDirectory.Size = New System.Drawing.Size(219, 39)
        Me.butGetMainDirectory.TabIndex = 2
        Me.butGetMainDirectory.Text = "Get Main Directory"
        Me.butGetMainDirectory.UseVisualStyleBackColor = False
        '
        'ListFiles
        '
        Me.ListFiles.FormattingEnabled = True
        Me.ListFiles.Location = New System.Drawing.Point(249, 208)
        Me.ListFiles.Name = "ListFiles"
        Me.ListFiles.Size = New System.Drawing.Size(495, 56)
        Me.ListFiles.TabIndex = 8
        '
        'butGo
        '
        Me.butGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butGo.Location = New System.Drawing.Point(15, 208)
        Me.butGo.Name = "butGo"
        Me.butGo.Size = New System.Drawing.Size(219, 39)
        Me.butGo.TabIndex = 9
        Me.butGo.Text = "Get Files"
        Me.butGo.UseVisualStyleBackColor = True
        '
        'ListFolders
        '
        Me.ListFolders.FormattingEnabled = True
        Me.ListFolders.Location = New System.Drawing.Point(249, 127)
        Me.ListFolders.Name = "ListFolders"
        Me.ListFolders.Size = New System.Drawing.Size(495, 56)
        Me.ListFolders.TabIndex = 10
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(1004, 115)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(109, 70)
        Me.TreeView1.TabIndex = 11
        '
        'butGetTreeStructure
        '
        Me.butGetTreeStructure.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butGetTreeStructure.Location = New System.Drawing.Point(15, 127)
        Me.butGetTreeStructure.Name = "butGetTreeStructure"
        Me.butGetTreeStructure.Size = New System.Drawing.Size(219, 39)
        Me.butGetTreeStructure.TabIndex = 12
        Me.butGetTreeStructure.Text = "Get Tree Structure"
        Me.butGetTreeStructure.UseVisualStyleBackColor = True
        '
        'DirectorySearcher1
        '
        Me.DirectorySearcher1.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'List001
        '
        Me.List001.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List001.FormattingEnabled = True
        Me.List001.ItemHeight = 16
        Me.List001.Items.AddRange(New Object() {"C:\", "" & Global.Microsoft.VisualBasic.ChrW(9) & "TS\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "2013\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "data\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "2014\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "data\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "2015\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "data\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "2016\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "data\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "2017\", "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "data\", "", "", "", "                      | "})
        Me.List001.Location = New System.Drawing.Point(765, 12)
        Me.List001.Name = "List001"
        Me.List001.Size = New System.Drawing.Size(482, 68)
        Me.List001.TabIndex = 13
        '
        'cmbDrives
        '
        Me.cmbDrives.BackColor = System.Drawing.Color.Azure
        Me.cmbDrives.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDrives.ForeColor = System.Drawing.Color.Blue
        Me.cmbDrives.FormattingEnabled = True
        Me.cmbDrives.Location = New System.Drawing.Point(15, 30)
        Me.cmbDrives.Name = "cmbDrives"
        Me.cmbDrives.Size = New System.Drawing.Size(219, 24)
        Me.cmbDrives.TabIndex = 14
        '
        'labCurrentDrive
        '
        Me.labCurrentDrive.AutoSize = True
        Me.labCurrentDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCurrentDrive.Location = New System.Drawing.Point(12, 9)
        Me.labCurrentDrive.Name = "labCurrentDrive"
        Me.labCurrentDrive.Size = New System.Drawing.Size(96, 17)
        Me.labCurrentDrive.TabIndex = 15
        Me.labCurrentDrive.Text = "Select Drive"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(1004, 86)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(188, 23)
        Me.TextBox1.TabIndex = 16
        Me.TextBox1.Text = "[Selected Drive]\TS\[2012|2013|2014|2015|2016]\data\"
        '
        'butBuildDatabase
        '
        Me.butBuildDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butBuildDatabase.Location = New System.Drawing.Point(15, 294)
        Me.butBuildDatabase.Name = "butBuildDatabase"
        Me.butBuildDatabase.Size = New System.Drawing.Size(219, 39)
        Me.butBuildDatabase.TabIndex = 17
        Me.butBuildDatabase.Text = "Build Database"
        Me.butBuildDatabase.UseVisualStyleBackColor = True
        '
        'ListProvince
        '
        Me.ListProvince.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListProvince.FormattingEnabled = True
        Me.ListProvince.ItemHeight = 14
        Me.ListProvince.Location = New System.Drawing.Point(250, 296)
        Me.ListProvince.Name = "ListProvince"
        Me.ListProvince.Size = New System.Drawing.Size(109, 88)
        Me.ListProvince.TabIndex = 18
        '
        'ListDM
        '
        Me.ListDM.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListDM.FormattingEnabled = True
        Me.ListDM.ItemHeight = 14
        Me.ListDM.Location = New System.Drawing.Point(365, 296)
        Me.ListDM.Name = "ListDM"
        Me.ListDM.Size = New System.Drawing.Size(109, 88)
        Me.ListDM.TabIndex = 19
        '
        'ListLM
        '
        Me.ListLM.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListLM.FormattingEnabled = True
        Me.ListLM.ItemHeight = 14
        Me.ListLM.Location = New System.Drawing.Point(480, 296)
        Me.ListLM.Name = "ListLM"
        Me.ListLM.Size = New System.Drawing.Size(109, 88)
        Me.ListLM.TabIndex = 20
        '
        'ListVillage
        '
        Me.ListVillage.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListVillage.FormattingEnabled = True
        Me.ListVillage.ItemHeight = 14
        Me.ListVillage.Location = New System.Drawing.Point(595, 296)
        Me.ListVillage.Name = "ListVillage"
        Me.ListVillage.Size = New System.Drawing.Size(109, 88)
        Me.ListVillage.TabIndex = 21
        '
        'ListLink
        '
        Me.ListLink.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListLink.FormattingEnabled = True
        Me.ListLink.ItemHeight = 14
        Me.ListLink.Location = New System.Drawing.Point(710, 296)
        Me.ListLink.Name = "ListLink"
        Me.ListLink.Size = New System.Drawing.Size(109, 88)
        Me.ListLink.TabIndex = 22
        '
        'ListDate
        '
        Me.ListDate.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListDate.FormattingEnabled = True
        Me.ListDate.ItemHeight = 14
        Me.ListDate.Location = New System.Drawing.Point(939, 296)
        Me.ListDate.Name = "ListDate"
        Me.ListDate.Size = New System.Drawing.Size(109, 88)
        Me.ListDate.TabIndex = 23
        '
        'ListData
        '
        Me.ListData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListData.FormattingEnabled = True
        Me.ListData.ItemHeight = 14
        Me.ListData.Location = New System.Drawing.Point(249, 403)
        Me.ListData.Name = "ListData"
        Me.ListData.Size = New System.Drawing.Size(685, 88)
        Me.ListData.TabIndex = 24
        '
        'ListQUARETRA
        '
        Me.ListQUARETRA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListQUARETRA.FormattingEnabled = True
        Me.ListQUARETRA.ItemHeight = 14
        Me.ListQUARETRA.Location = New System.Drawing.Point(825, 296)
        Me.ListQUARETRA.Name = "ListQUARETRA"
        Me.ListQUARETRA.Size = New System.Drawing.Size(109, 88)
        Me.ListQUARETRA.TabIndex = 25
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(39, 523)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(549, 36)
        Me.TextBox2.TabIndex = 26
        Me.TextBox2.Text = "C:\TS\Data\Year\Province\DM\LM\Village\Link\Video\Front\*.jpg"
        '
        'List1
        '
        Me.List1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.FormattingEnabled = True
        Me.List1.ItemHeight = 14
        Me.List1.Location = New System.Drawing.Point(39, 565)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(550, 88)
        Me.List1.TabIndex = 27
        '
        'ButSummary
        '
        Me.ButSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSummary.Location = New System.Drawing.Point(15, 355)
        Me.ButSummary.Name = "ButSummary"
        Me.ButSummary.Size = New System.Drawing.Size(219, 39)
        Me.ButSummary.TabIndex = 28
        Me.ButSummary.Text = "Summary"
        Me.ButSummary.UseVisualStyleBackColor = True
        '
        'ListQUARETRA9
        '
        Me.ListQUARETRA9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListQUARETRA9.FormattingEnabled = True
        Me.ListQUARETRA9.ItemHeight = 14
        Me.ListQUARETRA9.Location = New System.Drawing.Point(635, 523)
        Me.ListQUARETRA9.Name = "ListQUARETRA9"
        Me.ListQUARETRA9.Size = New System.Drawing.Size(548, 60)
        Me.ListQUARETRA9.TabIndex = 29
        '
        'ListQUARETRA12
        '
        Me.ListQUARETRA12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListQUARETRA12.FormattingEnabled = True
        Me.ListQUARETRA12.ItemHeight = 14
        Me.ListQUARETRA12.Location = New System.Drawing.Point(635, 593)
        Me.ListQUARETRA12.Name = "ListQUARETRA12"
        Me.ListQUARETRA12.Size = New System.Drawing.Size(548, 60)
        Me.ListQUARETRA12.TabIndex = 30
        '
        'tnQUARETRA9
        '
        Me.tnQUARETRA9.AutoSize = True
        Me.tnQUARETRA9.Location = New System.Drawing.Point(1195, 565)
        Me.tnQUARETRA9.Name = "tnQUARETRA9"
        Me.tnQUARETRA9.Size = New System.Drawing.Size(13, 13)
        Me.tnQUARETRA9.TabIndex = 31
        Me.tnQUARETRA9.Text = "0"
        '
        'tnQUARETRA12
        '
        Me.tnQUARETRA12.AutoSize = True
        Me.tnQUARETRA12.Location = New System.Drawing.Point(1195, 640)
        Me.tnQUARETRA12.Name = "tnQUARETRA12"
        Me.tnQUARETRA12.Size = New System.Drawing.Size(13, 13)
        Me.tnQUARETRA12.TabIndex = 32
        Me.tnQUARETRA12.Text = "0"
        '
        'fSummaryQUARETRA9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 728)
        Me.Controls.Add(Me.tnQUARETRA12)
        Me.Controls.Add(Me.tnQUARETRA9)
        Me.Controls.Add(Me.ListQUARETRA12)
        Me.Controls.Add(Me.ListQUARETRA9)
        Me.Controls.Add(Me.ButSummary)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ListQUARETRA)
        Me.Controls.Add(Me.ListData)
        Me.Controls.Add(Me.ListDate)
        Me.Controls.Add(Me.ListLink)
        Me.Controls.Add(Me.ListVillage)
        Me.Controls.Add(Me.ListLM)
        Me.Controls.Add(Me.ListDM)
        Me.Controls.Add(Me.ListProvince)
        Me.Controls.Add(Me.butBuildDatabase)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.labCurrentDrive)
        Me.Controls.Add(Me.cmbDrives)
        Me.Controls.Add(Me.List001)
        Me.Controls.Add(Me.butGetTreeStructure)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.ListFolders)
        Me.Controls.Add(Me.butGo)
        Me.Controls.Add(Me.ListFiles)
        Me.Controls.Add(Me.butGetMainDirectory)
        Me.Controls.Add(Me.tMainPath)
        Me.Name = "fSummaryQUARETRA9"
        Me.Text = "NV Summary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tMainPath As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents butGetMainDirectory As System.Windows.Forms.Button
    Friend WithEvents ListFiles As System.Windows.Forms.ListBox
    Friend WithEvents butGo As System.Windows.Forms.Button
    Friend WithEvents ListFolders As System.Windows.Forms.ListBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents butGetTreeStructure As System.Windows.Forms.Button
    Friend WithEvents DirectorySearcher1 As System.DirectoryServices.DirectorySearcher
    Friend WithEvents List001 As System.Windows.Forms.ListBox
    Friend WithEvents cmbDrives As System.Windows.Forms.ComboBox
    Friend WithEvents labCurrentDrive As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents butBuildDatabase As System.Windows.Forms.Button
    Friend WithEvents ListProvince As System.Windows.Forms.ListBox
    Friend WithEvents ListDM As System.Windows.Forms.ListBox
    Friend WithEvents ListLM As System.Windows.Forms.ListBox
    Friend WithEvents ListVillage As System.Windows.Forms.ListBox
    Friend WithEvents ListLink As System.Windows.Forms.ListBox
    Friend WithEvents ListDate As System.Windows.Forms.ListBox
    Friend WithEvents ListData As System.Windows.Forms.ListBox
    Friend WithEvents ListQUARETRA As System.Windows.Forms.ListBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents ButSummary As System.Windows.Forms.Button
    Friend WithEvents ListQUARETRA9 As System.Windows.Forms.ListBox
    Friend WithEvents ListQUARETRA12 As System.Windows.Forms.ListBox
    Friend WithEvents tnQUARETRA9 As System.Windows.Forms.Label
    Friend WithEvents tnQUARETRA12 As System.Windows.Forms.Label
End Class
