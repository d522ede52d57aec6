Partial Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tLMs = New System.Windows.Forms.Label
        Me.ButGQIf0 = New System.Windows.Forms.Button
        Me.ButGQIf2 = New System.Windows.Forms.Button
        Me.ButGQIf1 = New System.Windows.Forms.Button
        Me.ButDR4 = New System.Windows.Forms.Button
        Me.ButDR3 = New System.Windows.Forms.Button
        Me.ButDR0 = New System.Windows.Forms.Button
        Me.ButDR2 = New System.Windows.Forms.Button
        Me.ButDR1 = New System.Windows.Forms.Button
        Me.ButRP4 = New System.Windows.Forms.Button
        Me.ButRP3 = New System.Windows.Forms.Button
        Me.ButRP0 = New System.Windows.Forms.Button
        Me.ButRP2 = New System.Windows.Forms.Button
        Me.ButRP1 = New System.Windows.Forms.Button
        Me.ButM0 = New System.Windows.Forms.Button
        Me.ButM1 = New System.Windows.Forms.Button
        Me.ButGQl4 = New System.Windows.Forms.Button
        Me.ButGQl3 = New System.Windows.Forms.Button
        Me.ButGQl0 = New System.Windows.Forms.Button
        Me.ButGQl2 = New System.Windows.Forms.Button
        Me.ButGQl1 = New System.Windows.Forms.Button
        Me.ButGQn4 = New System.Windows.Forms.Button
        Me.ButGQn3 = New System.Windows.Forms.Button
        Me.ButGQn0 = New System.Windows.Forms.Button
        Me.ButGQn2 = New System.Windows.Forms.Button
        Me.ButGQn1 = New System.Windows.Forms.Button
        Me.ButGP5 = New System.Windows.Forms.Button
        Me.ButGP4 = New System.Windows.Forms.Button
        Me.ButGP3 = New System.Windows.Forms.Button
        Me.ButGP2 = New System.Windows.Forms.Button
        Me.ButGP1 = New System.Windows.Forms.Button
        Me.ButPrevLink = New System.Windows.Forms.Button
        Me.ButNextLink = New System.Windows.Forms.Button
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tLink = New System.Windows.Forms.Label
        Me.tLM = New System.Windows.Forms.Label
        Me.tDistrict = New System.Windows.Forms.Label
        Me.butGUI = New System.Windows.Forms.Button
        Me.tRoadWidth = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tenddesc = New System.Windows.Forms.TextBox
        Me.tstartdesc = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.tVillageName = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.tComments0 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.tRoadName = New System.Windows.Forms.TextBox
        Me.lRoadName = New System.Windows.Forms.Label
        Me.ctype1 = New System.Windows.Forms.ComboBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.LabM = New System.Windows.Forms.Label
        Me.LabDR = New System.Windows.Forms.Label
        Me.LabRP = New System.Windows.Forms.Label
        Me.LabGQualIF = New System.Windows.Forms.Label
        Me.LabGQual = New System.Windows.Forms.Label
        Me.LabGQuan = New System.Windows.Forms.Label
        Me.LabGP = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.tendkm = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.tstartkm = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.troadno = New System.Windows.Forms.TextBox
        Me.tevaluator = New System.Windows.Forms.TextBox
        Me.ldate = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButRQIf5 = New System.Windows.Forms.Button
        Me.ButIP5 = New System.Windows.Forms.Button
        Me.ButMA5 = New System.Windows.Forms.Button
        Me.ButIP4 = New System.Windows.Forms.Button
        Me.ButIP3 = New System.Windows.Forms.Button
        Me.ButIP0 = New System.Windows.Forms.Button
        Me.ButIP2 = New System.Windows.Forms.Button
        Me.ButIP1 = New System.Windows.Forms.Button
        Me.ButMA4 = New System.Windows.Forms.Button
        Me.ButMA3 = New System.Windows.Forms.Button
        Me.ButMA0 = New System.Windows.Forms.Button
        Me.ButMA2 = New System.Windows.Forms.Button
        Me.ButMA1 = New System.Windows.Forms.Button
        Me.ButRQIf4 = New System.Windows.Forms.Button
        Me.ButRQIf3 = New System.Windows.Forms.Button
        Me.ButRQIf0 = New System.Windows.Forms.Button
        Me.ButRQIf2 = New System.Windows.Forms.Button
        Me.ButRQIf1 = New System.Windows.Forms.Button
        Me.ButRQ4 = New System.Windows.Forms.Button
        Me.ButRQ3 = New System.Windows.Forms.Button
        Me.ButRQ0 = New System.Windows.Forms.Button
        Me.ButRQ2 = New System.Windows.Forms.Button
        Me.ButRQ1 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label77 = New System.Windows.Forms.Label
        Me.LabMA = New System.Windows.Forms.Label
        Me.LabRQIF = New System.Windows.Forms.Label
        Me.LabRQ = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.tcomments = New System.Windows.Forms.TextBox
        Me.LabComments = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.LabIP = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Inventory = New System.Windows.Forms.TabPage
        Me.Label79 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lgpsfix = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.ltyd = New System.Windows.Forms.Label
        Me.lelev = New System.Windows.Forms.Label
        Me.llon = New System.Windows.Forms.Label
        Me.llat = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.lloginv = New System.Windows.Forms.ListBox
        Me.loginvitem = New System.Windows.Forms.Button
        Me.Label88 = New System.Windows.Forms.Label
        Me.cInventory = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label86 = New System.Windows.Forms.Label
        Me.roadlisterrors = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.croadlistname = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.croadlist = New System.Windows.Forms.ComboBox
        Me.tVASegment = New System.Windows.Forms.TextBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rb5km = New System.Windows.Forms.RadioButton
        Me.rb2km = New System.Windows.Forms.RadioButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.tposition = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.tsection = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.tsegendkm = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.tsegment = New System.Windows.Forms.TextBox
        Me.tsegstartkm = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.pichelpbut = New System.Windows.Forms.Button
        Me.web1 = New System.Windows.Forms.WebBrowser
        Me.ButSave = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.toutfilename = New System.Windows.Forms.Label
        Me.butClose = New System.Windows.Forms.Button
        Me.idcheck = New System.Windows.Forms.TextBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.buttonsurveystarted = New System.Windows.Forms.Button
        Me.Label84 = New System.Windows.Forms.Label
        Me.ltotalafstand = New System.Windows.Forms.Label
        Me.ButReset = New System.Windows.Forms.Button
        Me.ButChangeLog = New System.Windows.Forms.Button
        Me.ButPrint = New System.Windows.Forms.Button
        Me.wvgi = New System.Windows.Forms.GroupBox
        Me.LVGI = New System.Windows.Forms.Label
        Me.tStatus = New System.Windows.Forms.TextBox
        Me.ListLinks = New System.Windows.Forms.ListBox
        Me.ButPhoto = New System.Windows.Forms.Button
        Me.ButGreen = New System.Windows.Forms.Button
        Me.ButGray = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Inventory.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.wvgi.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.Inventory)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1254, 639)
        Me.TabControl1.TabIndex = 119
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tLMs)
        Me.TabPage1.Controls.Add(Me.ButGQIf0)
        Me.TabPage1.Controls.Add(Me.ButGQIf2)
        Me.TabPage1.Controls.Add(Me.ButGQIf1)
        Me.TabPage1.Controls.Add(Me.ButDR4)
        Me.TabPage1.Controls.Add(Me.ButDR3)
        Me.TabPage1.Controls.Add(Me.ButDR0)
        Me.TabPage1.Controls.Add(Me.ButDR2)
        Me.TabPage1.Controls.Add(Me.ButDR1)
        Me.TabPage1.Controls.Add(Me.ButRP4)
        Me.TabPage1.Controls.Add(Me.ButRP3)
        Me.TabPage1.Controls.Add(Me.ButRP0)
        Me.TabPage1.Controls.Add(Me.ButRP2)
        Me.TabPage1.Controls.Add(Me.ButRP1)
        Me.TabPage1.Controls.Add(Me.ButM0)
        Me.TabPage1.Controls.Add(Me.ButM1)
        Me.TabPage1.Controls.Add(Me.ButGQl4)
        Me.TabPage1.Controls.Add(Me.ButGQl3)
        Me.TabPage1.Controls.Add(Me.ButGQl0)
        Me.TabPage1.Controls.Add(Me.ButGQl2)
        Me.TabPage1.Controls.Add(Me.ButGQl1)
        Me.TabPage1.Controls.Add(Me.ButGQn4)
        Me.TabPage1.Controls.Add(Me.ButGQn3)
        Me.TabPage1.Controls.Add(Me.ButGQn0)
        Me.TabPage1.Controls.Add(Me.ButGQn2)
        Me.TabPage1.Controls.Add(Me.ButGQn1)
        Me.TabPage1.Controls.Add(Me.ButGP5)
        Me.TabPage1.Controls.Add(Me.ButGP4)
        Me.TabPage1.Controls.Add(Me.ButGP3)
        Me.TabPage1.Controls.Add(Me.ButGP2)
        Me.TabPage1.Controls.Add(Me.ButGP1)
        Me.TabPage1.Controls.Add(Me.ButPrevLink)
        Me.TabPage1.Controls.Add(Me.ButNextLink)
        Me.TabPage1.Controls.Add(Me.Label90)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.tLink)
        Me.TabPage1.Controls.Add(Me.tLM)
        Me.TabPage1.Controls.Add(Me.tDistrict)
        Me.TabPage1.Controls.Add(Me.butGUI)
        Me.TabPage1.Controls.Add(Me.tRoadWidth)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.tenddesc)
        Me.TabPage1.Controls.Add(Me.tstartdesc)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label300)
        Me.TabPage1.Controls.Add(Me.tVillageName)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.tComments0)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.tRoadName)
        Me.TabPage1.Controls.Add(Me.lRoadName)
        Me.TabPage1.Controls.Add(Me.ctype1)
        Me.TabPage1.Controls.Add(Me.Label85)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Label75)
        Me.TabPage1.Controls.Add(Me.Label74)
        Me.TabPage1.Controls.Add(Me.Label73)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.LabM)
        Me.TabPage1.Controls.Add(Me.LabDR)
        Me.TabPage1.Controls.Add(Me.LabRP)
        Me.TabPage1.Controls.Add(Me.LabGQualIF)
        Me.TabPage1.Controls.Add(Me.LabGQual)
        Me.TabPage1.Controls.Add(Me.LabGQuan)
        Me.TabPage1.Controls.Add(Me.LabGP)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.tendkm)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.tstartkm)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.troadno)
        Me.TabPage1.Controls.Add(Me.tevaluator)
        Me.TabPage1.Controls.Add(Me.ldate)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1246, 608)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "QUARETRA12 (1 of 2)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tLMs
        '
        Me.tLMs.AutoSize = True
        Me.tLMs.BackColor = System.Drawing.Color.Transparent
        Me.tLMs.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLMs.ForeColor = System.Drawing.Color.Red
        Me.tLMs.Location = New System.Drawing.Point(69, 113)
        Me.tLMs.Name = "tLMs"
        Me.tLMs.Size = New System.Drawing.Size(106, 19)
        Me.tLMs.TabIndex = 438
        Me.tLMs.Text = "Not Selected"
        Me.tLMs.Visible = False
        '
        'ButGQIf0
        '
        Me.ButGQIf0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQIf0.Location = New System.Drawing.Point(295, 418)
        Me.ButGQIf0.Name = "ButGQIf0"
        Me.ButGQIf0.Size = New System.Drawing.Size(150, 40)
        Me.ButGQIf0.TabIndex = 437
        Me.ButGQIf0.Text = "Clay"
        Me.ButGQIf0.UseVisualStyleBackColor = True
        '
        'ButGQIf2
        '
        Me.ButGQIf2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQIf2.Location = New System.Drawing.Point(623, 418)
        Me.ButGQIf2.Name = "ButGQIf2"
        Me.ButGQIf2.Size = New System.Drawing.Size(150, 40)
        Me.ButGQIf2.TabIndex = 436
        Me.ButGQIf2.Text = "Gravel/Stones"
        Me.ButGQIf2.UseVisualStyleBackColor = True
        '
        'ButGQIf1
        '
        Me.ButGQIf1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQIf1.Location = New System.Drawing.Point(459, 418)
        Me.ButGQIf1.Name = "ButGQIf1"
        Me.ButGQIf1.Size = New System.Drawing.Size(150, 40)
        Me.ButGQIf1.TabIndex = 435
        Me.ButGQIf1.Text = "Sand"
        Me.ButGQIf1.UseVisualStyleBackColor = True
        '
        'ButDR4
        '
        Me.ButDR4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButDR4.Location = New System.Drawing.Point(1037, 558)
        Me.ButDR4.Name = "ButDR4"
        Me.ButDR4.Size = New System.Drawing.Size(180, 40)
        Me.ButDR4.TabIndex = 434
        Me.ButDR4.Text = "Canal"
        Me.ButDR4.UseVisualStyleBackColor = True
        '
        'ButDR3
        '
        Me.ButDR3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButDR3.Location = New System.Drawing.Point(851, 558)
        Me.ButDR3.Name = "ButDR3"
        Me.ButDR3.Size = New System.Drawing.Size(180, 40)
        Me.ButDR3.TabIndex = 433
        Me.ButDR3.Text = "Slightly Below"
        Me.ButDR3.UseVisualStyleBackColor = True
        '
        'ButDR0
        '
        Me.ButDR0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButDR0.Location = New System.Drawing.Point(293, 559)
        Me.ButDR0.Name = "ButDR0"
        Me.ButDR0.Size = New System.Drawing.Size(180, 40)
        Me.ButDR0.TabIndex = 432
        Me.ButDR0.Text = "Well Above Ground"
        Me.ButDR0.UseVisualStyleBackColor = True
        '
        'ButDR2
        '
        Me.ButDR2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButDR2.Location = New System.Drawing.Point(665, 558)
        Me.ButDR2.Name = "ButDR2"
        Me.ButDR2.Size = New System.Drawing.Size(180, 40)
        Me.ButDR2.TabIndex = 431
        Me.ButDR2.Text = "Level with Ground"
        Me.ButDR2.UseVisualStyleBackColor = True
        '
        'ButDR1
        '
        Me.ButDR1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButDR1.Location = New System.Drawing.Point(479, 559)
        Me.ButDR1.Name = "ButDR1"
        Me.ButDR1.Size = New System.Drawing.Size(180, 40)
        Me.ButDR1.TabIndex = 430
        Me.ButDR1.Text = "Slightly Above"
        Me.ButDR1.UseVisualStyleBackColor = True
        '
        'ButRP4
        '
        Me.ButRP4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRP4.Location = New System.Drawing.Point(959, 494)
        Me.ButRP4.Name = "ButRP4"
        Me.ButRP4.Size = New System.Drawing.Size(150, 40)
        Me.ButRP4.TabIndex = 429
        Me.ButRP4.Text = "Very Uneven"
        Me.ButRP4.UseVisualStyleBackColor = True
        '
        'ButRP3
        '
        Me.ButRP3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRP3.Location = New System.Drawing.Point(793, 494)
        Me.ButRP3.Name = "ButRP3"
        Me.ButRP3.Size = New System.Drawing.Size(150, 40)
        Me.ButRP3.TabIndex = 428
        Me.ButRP3.Text = "Uneven"
        Me.ButRP3.UseVisualStyleBackColor = True
        '
        'ButRP0
        '
        Me.ButRP0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRP0.Location = New System.Drawing.Point(295, 494)
        Me.ButRP0.Name = "ButRP0"
        Me.ButRP0.Size = New System.Drawing.Size(150, 40)
        Me.ButRP0.TabIndex = 427
        Me.ButRP0.Text = "Very Good (4%)"
        Me.ButRP0.UseVisualStyleBackColor = True
        '
        'ButRP2
        '
        Me.ButRP2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRP2.Location = New System.Drawing.Point(627, 494)
        Me.ButRP2.Name = "ButRP2"
        Me.ButRP2.Size = New System.Drawing.Size(150, 40)
        Me.ButRP2.TabIndex = 426
        Me.ButRP2.Text = "Flat"
        Me.ButRP2.UseVisualStyleBackColor = True
        '
        'ButRP1
        '
        Me.ButRP1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRP1.Location = New System.Drawing.Point(461, 493)
        Me.ButRP1.Name = "ButRP1"
        Me.ButRP1.Size = New System.Drawing.Size(150, 40)
        Me.ButRP1.TabIndex = 425
        Me.ButRP1.Text = "Good (2%)"
        Me.ButRP1.UseVisualStyleBackColor = True
        '
        'ButM0
        '
        Me.ButM0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButM0.Location = New System.Drawing.Point(1013, 223)
        Me.ButM0.Name = "ButM0"
        Me.ButM0.Size = New System.Drawing.Size(85, 40)
        Me.ButM0.TabIndex = 424
        Me.ButM0.Text = "Wet"
        Me.ButM0.UseVisualStyleBackColor = True
        '
        'ButM1
        '
        Me.ButM1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButM1.Location = New System.Drawing.Point(1120, 222)
        Me.ButM1.Name = "ButM1"
        Me.ButM1.Size = New System.Drawing.Size(85, 40)
        Me.ButM1.TabIndex = 423
        Me.ButM1.Text = "Dry"
        Me.ButM1.UseVisualStyleBackColor = True
        '
        'ButGQl4
        '
        Me.ButGQl4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQl4.Location = New System.Drawing.Point(959, 359)
        Me.ButGQl4.Name = "ButGQl4"
        Me.ButGQl4.Size = New System.Drawing.Size(150, 40)
        Me.ButGQl4.TabIndex = 422
        Me.ButGQl4.Text = "Very Poor"
        Me.ButGQl4.UseVisualStyleBackColor = True
        '
        'ButGQl3
        '
        Me.ButGQl3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQl3.Location = New System.Drawing.Point(793, 359)
        Me.ButGQl3.Name = "ButGQl3"
        Me.ButGQl3.Size = New System.Drawing.Size(150, 40)
        Me.ButGQl3.TabIndex = 421
        Me.ButGQl3.Text = "Poor"
        Me.ButGQl3.UseVisualStyleBackColor = True
        '
        'ButGQl0
        '
        Me.ButGQl0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQl0.Location = New System.Drawing.Point(295, 359)
        Me.ButGQl0.Name = "ButGQl0"
        Me.ButGQl0.Size = New System.Drawing.Size(150, 40)
        Me.ButGQl0.TabIndex = 420
        Me.ButGQl0.Text = "Very Good"
        Me.ButGQl0.UseVisualStyleBackColor = True
        '
        'ButGQl2
        '
        Me.ButGQl2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQl2.Location = New System.Drawing.Point(627, 359)
        Me.ButGQl2.Name = "ButGQl2"
        Me.ButGQl2.Size = New System.Drawing.Size(150, 40)
        Me.ButGQl2.TabIndex = 419
        Me.ButGQl2.Text = "Average"
        Me.ButGQl2.UseVisualStyleBackColor = True
        '
        'ButGQl1
        '
        Me.ButGQl1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQl1.Location = New System.Drawing.Point(461, 359)
        Me.ButGQl1.Name = "ButGQl1"
        Me.ButGQl1.Size = New System.Drawing.Size(150, 40)
        Me.ButGQl1.TabIndex = 418
        Me.ButGQl1.Text = "Good"
        Me.ButGQl1.UseVisualStyleBackColor = True
        '
        'ButGQn4
        '
        Me.ButGQn4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQn4.Location = New System.Drawing.Point(992, 294)
        Me.ButGQn4.Name = "ButGQn4"
        Me.ButGQn4.Size = New System.Drawing.Size(150, 40)
        Me.ButGQn4.TabIndex = 417
        Me.ButGQn4.Text = "None"
        Me.ButGQn4.UseVisualStyleBackColor = True
        '
        'ButGQn3
        '
        Me.ButGQn3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQn3.Location = New System.Drawing.Point(797, 294)
        Me.ButGQn3.Name = "ButGQn3"
        Me.ButGQn3.Size = New System.Drawing.Size(188, 40)
        Me.ButGQn3.TabIndex = 416
        Me.ButGQn3.Text = "Extensive Exposures"
        Me.ButGQn3.UseVisualStyleBackColor = True
        '
        'ButGQn0
        '
        Me.ButGQn0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQn0.Location = New System.Drawing.Point(288, 294)
        Me.ButGQn0.Name = "ButGQn0"
        Me.ButGQn0.Size = New System.Drawing.Size(150, 40)
        Me.ButGQn0.TabIndex = 415
        Me.ButGQn0.Text = "Plenty"
        Me.ButGQn0.UseVisualStyleBackColor = True
        '
        'ButGQn2
        '
        Me.ButGQn2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQn2.Location = New System.Drawing.Point(602, 294)
        Me.ButGQn2.Name = "ButGQn2"
        Me.ButGQn2.Size = New System.Drawing.Size(188, 40)
        Me.ButGQn2.TabIndex = 414
        Me.ButGQn2.Text = "Isolated Exposures"
        Me.ButGQn2.UseVisualStyleBackColor = True
        '
        'ButGQn1
        '
        Me.ButGQn1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButGQn1.Location = New System.Drawing.Point(445, 294)
        Me.ButGQn1.Name = "ButGQn1"
        Me.ButGQn1.Size = New System.Drawing.Size(150, 40)
        Me.ButGQn1.TabIndex = 413
        Me.ButGQn1.Text = "Sufficient"
        Me.ButGQn1.UseVisualStyleBackColor = True
        '
        'ButGP5
        '
        Me.ButGP5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGP5.Location = New System.Drawing.Point(720, 220)
        Me.ButGP5.Name = "ButGP5"
        Me.ButGP5.Size = New System.Drawing.Size(48, 40)
        Me.ButGP5.TabIndex = 411
        Me.ButGP5.Text = "5"
        Me.ButGP5.UseVisualStyleBackColor = True
        '
        'ButGP4
        '
        Me.ButGP4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGP4.Location = New System.Drawing.Point(619, 220)
        Me.ButGP4.Name = "ButGP4"
        Me.ButGP4.Size = New System.Drawing.Size(48, 40)
        Me.ButGP4.TabIndex = 410
        Me.ButGP4.Text = "4"
        Me.ButGP4.UseVisualStyleBackColor = True
        '
        'ButGP3
        '
        Me.ButGP3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGP3.Location = New System.Drawing.Point(518, 220)
        Me.ButGP3.Name = "ButGP3"
        Me.ButGP3.Size = New System.Drawing.Size(48, 40)
        Me.ButGP3.TabIndex = 409
        Me.ButGP3.Text = "3"
        Me.ButGP3.UseVisualStyleBackColor = True
        '
        'ButGP2
        '
        Me.ButGP2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGP2.Location = New System.Drawing.Point(417, 220)
        Me.ButGP2.Name = "ButGP2"
        Me.ButGP2.Size = New System.Drawing.Size(48, 40)
        Me.ButGP2.TabIndex = 408
        Me.ButGP2.Text = "2"
        Me.ButGP2.UseVisualStyleBackColor = True
        '
        'ButGP1
        '
        Me.ButGP1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGP1.Location = New System.Drawing.Point(316, 220)
        Me.ButGP1.Name = "ButGP1"
        Me.ButGP1.Size = New System.Drawing.Size(48, 40)
        Me.ButGP1.TabIndex = 407
        Me.ButGP1.Text = "1"
        Me.ButGP1.UseVisualStyleBackColor = True
        '
        'ButPrevLink
        '
        Me.ButPrevLink.Enabled = False
        Me.ButPrevLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPrevLink.Location = New System.Drawing.Point(316, 11)
        Me.ButPrevLink.Name = "ButPrevLink"
        Me.ButPrevLink.Size = New System.Drawing.Size(129, 40)
        Me.ButPrevLink.TabIndex = 403
        Me.ButPrevLink.Text = "PREV LINK"
        Me.ButPrevLink.UseVisualStyleBackColor = True
        '
        'ButNextLink
        '
        Me.ButNextLink.Enabled = False
        Me.ButNextLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButNextLink.Location = New System.Drawing.Point(316, 57)
        Me.ButNextLink.Name = "ButNextLink"
        Me.ButNextLink.Size = New System.Drawing.Size(129, 40)
        Me.ButNextLink.TabIndex = 402
        Me.ButNextLink.Text = "NEXT LINK"
        Me.ButNextLink.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(7, 77)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 19)
        Me.Label90.TabIndex = 401
        Me.Label90.Text = "Link"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 19)
        Me.Label35.TabIndex = 400
        Me.Label35.Text = "LM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 19)
        Me.Label2.TabIndex = 399
        Me.Label2.Text = "District"
        '
        'tLink
        '
        Me.tLink.AutoSize = True
        Me.tLink.BackColor = System.Drawing.Color.Transparent
        Me.tLink.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLink.ForeColor = System.Drawing.Color.Red
        Me.tLink.Location = New System.Drawing.Point(69, 77)
        Me.tLink.Name = "tLink"
        Me.tLink.Size = New System.Drawing.Size(106, 19)
        Me.tLink.TabIndex = 398
        Me.tLink.Text = "Not Selected"
        '
        'tLM
        '
        Me.tLM.AutoSize = True
        Me.tLM.BackColor = System.Drawing.Color.Transparent
        Me.tLM.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLM.ForeColor = System.Drawing.Color.Red
        Me.tLM.Location = New System.Drawing.Point(69, 44)
        Me.tLM.Name = "tLM"
        Me.tLM.Size = New System.Drawing.Size(106, 19)
        Me.tLM.TabIndex = 397
        Me.tLM.Text = "Not Selected"
        '
        'tDistrict
        '
        Me.tDistrict.AutoSize = True
        Me.tDistrict.BackColor = System.Drawing.Color.Transparent
        Me.tDistrict.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tDistrict.ForeColor = System.Drawing.Color.Red
        Me.tDistrict.Location = New System.Drawing.Point(69, 14)
        Me.tDistrict.Name = "tDistrict"
        Me.tDistrict.Size = New System.Drawing.Size(106, 19)
        Me.tDistrict.TabIndex = 396
        Me.tDistrict.Text = "Not Selected"
        '
        'butGUI
        '
        Me.butGUI.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butGUI.Location = New System.Drawing.Point(458, 11)
        Me.butGUI.Name = "butGUI"
        Me.butGUI.Size = New System.Drawing.Size(129, 85)
        Me.butGUI.TabIndex = 395
        Me.butGUI.Text = "GRAPHICAL INTERFACE"
        Me.butGUI.UseVisualStyleBackColor = True
        '
        'tRoadWidth
        '
        Me.tRoadWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRoadWidth.Location = New System.Drawing.Point(1099, 165)
        Me.tRoadWidth.Name = "tRoadWidth"
        Me.tRoadWidth.Size = New System.Drawing.Size(96, 26)
        Me.tRoadWidth.TabIndex = 394
        Me.tRoadWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(937, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 19)
        Me.Label3.TabIndex = 393
        Me.Label3.Text = "Av Road Width (m)"
        '
        'tenddesc
        '
        Me.tenddesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tenddesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tenddesc.Location = New System.Drawing.Point(495, 165)
        Me.tenddesc.Name = "tenddesc"
        Me.tenddesc.Size = New System.Drawing.Size(208, 26)
        Me.tenddesc.TabIndex = 390
        '
        'tstartdesc
        '
        Me.tstartdesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tstartdesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstartdesc.Location = New System.Drawing.Point(136, 164)
        Me.tstartdesc.Name = "tstartdesc"
        Me.tstartdesc.Size = New System.Drawing.Size(246, 26)
        Me.tstartdesc.TabIndex = 389
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(395, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 19)
        Me.Label8.TabIndex = 388
        Me.Label8.Text = "END DESC"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(13, 166)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(112, 19)
        Me.Label300.TabIndex = 387
        Me.Label300.Text = "START DESC"
        '
        'tVillageName
        '
        Me.tVillageName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tVillageName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tVillageName.Location = New System.Drawing.Point(712, 43)
        Me.tVillageName.Name = "tVillageName"
        Me.tVillageName.Size = New System.Drawing.Size(496, 23)
        Me.tVillageName.TabIndex = 386
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(593, 44)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(108, 19)
        Me.Label47.TabIndex = 385
        Me.Label47.Text = "Village Name"
        '
        'tComments0
        '
        Me.tComments0.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tComments0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tComments0.Location = New System.Drawing.Point(712, 73)
        Me.tComments0.Name = "tComments0"
        Me.tComments0.Size = New System.Drawing.Size(496, 23)
        Me.tComments0.TabIndex = 384
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(605, 73)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 19)
        Me.Label45.TabIndex = 383
        Me.Label45.Text = "Comments"
        '
        'tRoadName
        '
        Me.tRoadName.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tRoadName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tRoadName.Location = New System.Drawing.Point(978, 12)
        Me.tRoadName.Name = "tRoadName"
        Me.tRoadName.Size = New System.Drawing.Size(230, 23)
        Me.tRoadName.TabIndex = 382
        '
        'lRoadName
        '
        Me.lRoadName.AutoSize = True
        Me.lRoadName.BackColor = System.Drawing.Color.Transparent
        Me.lRoadName.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lRoadName.Location = New System.Drawing.Point(868, 13)
        Me.lRoadName.Name = "lRoadName"
        Me.lRoadName.Size = New System.Drawing.Size(104, 19)
        Me.lRoadName.TabIndex = 381
        Me.lRoadName.Text = "ROAD Name"
        '
        'ctype1
        '
        Me.ctype1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctype1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ctype1.FormattingEnabled = True
        Me.ctype1.Items.AddRange(New Object() {"Gravel", "Earth", "Track"})
        Me.ctype1.Location = New System.Drawing.Point(1099, 126)
        Me.ctype1.Name = "ctype1"
        Me.ctype1.Size = New System.Drawing.Size(118, 28)
        Me.ctype1.TabIndex = 298
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(995, 130)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(91, 19)
        Me.Label85.TabIndex = 297
        Me.Label85.Text = "Road Type"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(872, 220)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(45, 47)
        Me.Button10.TabIndex = 224
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(23, 556)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 47)
        Me.Button8.TabIndex = 220
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(23, 490)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(45, 47)
        Me.Button7.TabIndex = 219
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(23, 383)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(45, 47)
        Me.Button5.TabIndex = 217
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(23, 291)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 47)
        Me.Button4.TabIndex = 216
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(23, 219)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 47)
        Me.Button3.TabIndex = 213
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.LightGray
        Me.Label75.Location = New System.Drawing.Point(6, 614)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(1208, 1)
        Me.Label75.TabIndex = 210
        Me.Label75.Text = "Label75"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Silver
        Me.Label74.Location = New System.Drawing.Point(9, 543)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(1226, 3)
        Me.Label74.TabIndex = 209
        Me.Label74.Text = "Label74"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Silver
        Me.Label73.Location = New System.Drawing.Point(6, 480)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(1226, 3)
        Me.Label73.TabIndex = 208
        Me.Label73.Text = "Label73"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Silver
        Me.Label71.Location = New System.Drawing.Point(9, 346)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(1226, 3)
        Me.Label71.TabIndex = 206
        Me.Label71.Text = "Label71"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Silver
        Me.Label70.Location = New System.Drawing.Point(9, 279)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(1226, 3)
        Me.Label70.TabIndex = 205
        Me.Label70.Text = "Label70"
        '
        'LabM
        '
        Me.LabM.AutoSize = True
        Me.LabM.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabM.Location = New System.Drawing.Point(931, 234)
        Me.LabM.Name = "LabM"
        Me.LabM.Size = New System.Drawing.Size(75, 19)
        Me.LabM.TabIndex = 202
        Me.LabM.Text = "Moisture"
        '
        'LabDR
        '
        Me.LabDR.AutoSize = True
        Me.LabDR.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabDR.Location = New System.Drawing.Point(86, 570)
        Me.LabDR.Name = "LabDR"
        Me.LabDR.Size = New System.Drawing.Size(200, 19)
        Me.LabDR.TabIndex = 153
        Me.LabDR.Text = "Drainage From The Road"
        '
        'LabRP
        '
        Me.LabRP.AutoSize = True
        Me.LabRP.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabRP.Location = New System.Drawing.Point(120, 507)
        Me.LabRP.Name = "LabRP"
        Me.LabRP.Size = New System.Drawing.Size(156, 19)
        Me.LabRP.TabIndex = 152
        Me.LabRP.Text = "Road Profile/Shape"
        '
        'LabGQualIF
        '
        Me.LabGQualIF.AutoSize = True
        Me.LabGQualIF.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabGQualIF.Location = New System.Drawing.Point(131, 424)
        Me.LabGQualIF.Name = "LabGQualIF"
        Me.LabGQualIF.Size = New System.Drawing.Size(156, 19)
        Me.LabGQualIF.TabIndex = 151
        Me.LabGQualIF.Text = "Influencing Factors"
        '
        'LabGQual
        '
        Me.LabGQual.AutoSize = True
        Me.LabGQual.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabGQual.Location = New System.Drawing.Point(161, 370)
        Me.LabGQual.Name = "LabGQual"
        Me.LabGQual.Size = New System.Drawing.Size(115, 19)
        Me.LabGQual.TabIndex = 150
        Me.LabGQual.Text = "Gravel Quality"
        '
        'LabGQuan
        '
        Me.LabGQuan.AutoSize = True
        Me.LabGQuan.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabGQuan.Location = New System.Drawing.Point(152, 300)
        Me.LabGQuan.Name = "LabGQuan"
        Me.LabGQuan.Size = New System.Drawing.Size(126, 19)
        Me.LabGQuan.TabIndex = 149
        Me.LabGQuan.Text = "Gravel Quantity"
        '
        'LabGP
        '
        Me.LabGP.AutoSize = True
        Me.LabGP.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabGP.Location = New System.Drawing.Point(108, 233)
        Me.LabGP.Name = "LabGP"
        Me.LabGP.Size = New System.Drawing.Size(170, 19)
        Me.LabGP.TabIndex = 148
        Me.LabGP.Text = "General Performance"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Silver
        Me.Label51.Location = New System.Drawing.Point(9, 206)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(1226, 3)
        Me.Label51.TabIndex = 147
        Me.Label51.Text = "Label51"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.Location = New System.Drawing.Point(6, 113)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(1226, 3)
        Me.Label27.TabIndex = 146
        Me.Label27.Text = "Label27"
        '
        'tendkm
        '
        Me.tendkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tendkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tendkm.Location = New System.Drawing.Point(494, 128)
        Me.tendkm.Name = "tendkm"
        Me.tendkm.Size = New System.Drawing.Size(86, 23)
        Me.tendkm.TabIndex = 145
        Me.tendkm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(424, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 19)
        Me.Label25.TabIndex = 144
        Me.Label25.Text = "End km"
        '
        'tstartkm
        '
        Me.tstartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tstartkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tstartkm.Location = New System.Drawing.Point(136, 131)
        Me.tstartkm.Name = "tstartkm"
        Me.tstartkm.Size = New System.Drawing.Size(96, 23)
        Me.tstartkm.TabIndex = 143
        Me.tstartkm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(53, 133)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 19)
        Me.Label26.TabIndex = 142
        Me.Label26.Text = "Start km"
        '
        'troadno
        '
        Me.troadno.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.troadno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.troadno.Location = New System.Drawing.Point(712, 12)
        Me.troadno.Name = "troadno"
        Me.troadno.Size = New System.Drawing.Size(118, 22)
        Me.troadno.TabIndex = 133
        '
        'tevaluator
        '
        Me.tevaluator.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tevaluator.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tevaluator.Location = New System.Drawing.Point(774, 126)
        Me.tevaluator.Name = "tevaluator"
        Me.tevaluator.Size = New System.Drawing.Size(142, 26)
        Me.tevaluator.TabIndex = 132
        '
        'ldate
        '
        Me.ldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldate.Location = New System.Drawing.Point(772, 163)
        Me.ldate.Name = "ldate"
        Me.ldate.ReadOnly = True
        Me.ldate.Size = New System.Drawing.Size(144, 26)
        Me.ldate.TabIndex = 131
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(722, 164)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 19)
        Me.Label21.TabIndex = 130
        Me.Label21.Text = "Date"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(625, 13)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 19)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "Road No"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(684, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 19)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "Evaluator"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButRQIf5)
        Me.TabPage2.Controls.Add(Me.ButIP5)
        Me.TabPage2.Controls.Add(Me.ButMA5)
        Me.TabPage2.Controls.Add(Me.ButIP4)
        Me.TabPage2.Controls.Add(Me.ButIP3)
        Me.TabPage2.Controls.Add(Me.ButIP0)
        Me.TabPage2.Controls.Add(Me.ButIP2)
        Me.TabPage2.Controls.Add(Me.ButIP1)
        Me.TabPage2.Controls.Add(Me.ButMA4)
        Me.TabPage2.Controls.Add(Me.ButMA3)
        Me.TabPage2.Controls.Add(Me.ButMA0)
        Me.TabPage2.Controls.Add(Me.ButMA2)
        Me.TabPage2.Controls.Add(Me.ButMA1)
        Me.TabPage2.Controls.Add(Me.ButRQIf4)
        Me.TabPage2.Controls.Add(Me.ButRQIf3)
        Me.TabPage2.Controls.Add(Me.ButRQIf0)
        Me.TabPage2.Controls.Add(Me.ButRQIf2)
        Me.TabPage2.Controls.Add(Me.ButRQIf1)
        Me.TabPage2.Controls.Add(Me.ButRQ4)
        Me.TabPage2.Controls.Add(Me.ButRQ3)
        Me.TabPage2.Controls.Add(Me.ButRQ0)
        Me.TabPage2.Controls.Add(Me.ButRQ2)
        Me.TabPage2.Controls.Add(Me.ButRQ1)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.LabMA)
        Me.TabPage2.Controls.Add(Me.LabRQIF)
        Me.TabPage2.Controls.Add(Me.LabRQ)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Button26)
        Me.TabPage2.Controls.Add(Me.tcomments)
        Me.TabPage2.Controls.Add(Me.LabComments)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.LabIP)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1246, 608)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "QUARETRA12 (2 of 2)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButRQIf5
        '
        Me.ButRQIf5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQIf5.Location = New System.Drawing.Point(1097, 94)
        Me.ButRQIf5.Name = "ButRQIf5"
        Me.ButRQIf5.Size = New System.Drawing.Size(140, 40)
        Me.ButRQIf5.TabIndex = 456
        Me.ButRQIf5.Text = "Erosion"
        Me.ButRQIf5.UseVisualStyleBackColor = True
        '
        'ButIP5
        '
        Me.ButIP5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButIP5.Location = New System.Drawing.Point(1080, 278)
        Me.ButIP5.Name = "ButIP5"
        Me.ButIP5.Size = New System.Drawing.Size(132, 40)
        Me.ButIP5.TabIndex = 455
        Me.ButIP5.Text = "Slipperiness"
        Me.ButIP5.UseVisualStyleBackColor = True
        '
        'ButMA5
        '
        Me.ButMA5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMA5.Location = New System.Drawing.Point(1067, 185)
        Me.ButMA5.Name = "ButMA5"
        Me.ButMA5.Size = New System.Drawing.Size(145, 40)
        Me.ButMA5.TabIndex = 456
        Me.ButMA5.Text = "Drains"
        Me.ButMA5.UseVisualStyleBackColor = True
        '
        'ButIP4
        '
        Me.ButIP4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButIP4.Location = New System.Drawing.Point(940, 278)
        Me.ButIP4.Name = "ButIP4"
        Me.ButIP4.Size = New System.Drawing.Size(126, 40)
        Me.ButIP4.TabIndex = 454
        Me.ButIP4.Text = "Rough Areas"
        Me.ButIP4.UseVisualStyleBackColor = True
        '
        'ButIP3
        '
        Me.ButIP3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButIP3.Location = New System.Drawing.Point(790, 278)
        Me.ButIP3.Name = "ButIP3"
        Me.ButIP3.Size = New System.Drawing.Size(136, 40)
        Me.ButIP3.TabIndex = 453
        Me.ButIP3.Text = "Long. Erosion"
        Me.ButIP3.UseVisualStyleBackColor = True
        '
        'ButIP0
        '
        Me.ButIP0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButIP0.Location = New System.Drawing.Point(285, 278)
        Me.ButIP0.Name = "ButIP0"
        Me.ButIP0.Size = New System.Drawing.Size(103, 40)
        Me.ButIP0.TabIndex = 452
        Me.ButIP0.Text = "Potholes"
        Me.ButIP0.UseVisualStyleBackColor = True
        '
        'ButIP2
        '
        Me.ButIP2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButIP2.Location = New System.Drawing.Point(596, 278)
        Me.ButIP2.Name = "ButIP2"
        Me.ButIP2.Size = New System.Drawing.Size(180, 40)
        Me.ButIP2.TabIndex = 451
        Me.ButIP2.Text = "Transverse Erosion"
        Me.ButIP2.UseVisualStyleBackColor = True
        '
        'ButIP1
        '
        Me.ButIP1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButIP1.Location = New System.Drawing.Point(402, 278)
        Me.ButIP1.Name = "ButIP1"
        Me.ButIP1.Size = New System.Drawing.Size(180, 40)
        Me.ButIP1.TabIndex = 450
        Me.ButIP1.Text = "Subgrade Exposure"
        Me.ButIP1.UseVisualStyleBackColor = True
        '
        'ButMA4
        '
        Me.ButMA4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMA4.Location = New System.Drawing.Point(905, 185)
        Me.ButMA4.Name = "ButMA4"
        Me.ButMA4.Size = New System.Drawing.Size(145, 40)
        Me.ButMA4.TabIndex = 449
        Me.ButMA4.Text = "Reshaping"
        Me.ButMA4.UseVisualStyleBackColor = True
        '
        'ButMA3
        '
        Me.ButMA3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMA3.Location = New System.Drawing.Point(743, 185)
        Me.ButMA3.Name = "ButMA3"
        Me.ButMA3.Size = New System.Drawing.Size(145, 40)
        Me.ButMA3.TabIndex = 448
        Me.ButMA3.Text = "Regravelling"
        Me.ButMA3.UseVisualStyleBackColor = True
        '
        'ButMA0
        '
        Me.ButMA0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMA0.Location = New System.Drawing.Point(287, 185)
        Me.ButMA0.Name = "ButMA0"
        Me.ButMA0.Size = New System.Drawing.Size(145, 40)
        Me.ButMA0.TabIndex = 447
        Me.ButMA0.Text = "Local Repairs"
        Me.ButMA0.UseVisualStyleBackColor = True
        '
        'ButMA2
        '
        Me.ButMA2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMA2.Location = New System.Drawing.Point(581, 185)
        Me.ButMA2.Name = "ButMA2"
        Me.ButMA2.Size = New System.Drawing.Size(145, 40)
        Me.ButMA2.TabIndex = 446
        Me.ButMA2.Text = "Heavy Blading"
        Me.ButMA2.UseVisualStyleBackColor = True
        '
        'ButMA1
        '
        Me.ButMA1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMA1.Location = New System.Drawing.Point(449, 185)
        Me.ButMA1.Name = "ButMA1"
        Me.ButMA1.Size = New System.Drawing.Size(115, 40)
        Me.ButMA1.TabIndex = 445
        Me.ButMA1.Text = "Blading"
        Me.ButMA1.UseVisualStyleBackColor = True
        '
        'ButRQIf4
        '
        Me.ButRQIf4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQIf4.Location = New System.Drawing.Point(935, 94)
        Me.ButRQIf4.Name = "ButRQIf4"
        Me.ButRQIf4.Size = New System.Drawing.Size(140, 40)
        Me.ButRQIf4.TabIndex = 444
        Me.ButRQIf4.Text = "Ruts"
        Me.ButRQIf4.UseVisualStyleBackColor = True
        '
        'ButRQIf3
        '
        Me.ButRQIf3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQIf3.Location = New System.Drawing.Point(773, 94)
        Me.ButRQIf3.Name = "ButRQIf3"
        Me.ButRQIf3.Size = New System.Drawing.Size(140, 40)
        Me.ButRQIf3.TabIndex = 443
        Me.ButRQIf3.Text = "Potholes"
        Me.ButRQIf3.UseVisualStyleBackColor = True
        '
        'ButRQIf0
        '
        Me.ButRQIf0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQIf0.Location = New System.Drawing.Point(287, 94)
        Me.ButRQIf0.Name = "ButRQIf0"
        Me.ButRQIf0.Size = New System.Drawing.Size(140, 40)
        Me.ButRQIf0.TabIndex = 442
        Me.ButRQIf0.Text = "Corrugation"
        Me.ButRQIf0.UseVisualStyleBackColor = True
        '
        'ButRQIf2
        '
        Me.ButRQIf2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQIf2.Location = New System.Drawing.Point(611, 94)
        Me.ButRQIf2.Name = "ButRQIf2"
        Me.ButRQIf2.Size = New System.Drawing.Size(140, 40)
        Me.ButRQIf2.TabIndex = 441
        Me.ButRQIf2.Text = "Stoniness"
        Me.ButRQIf2.UseVisualStyleBackColor = True
        '
        'ButRQIf1
        '
        Me.ButRQIf1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQIf1.Location = New System.Drawing.Point(449, 94)
        Me.ButRQIf1.Name = "ButRQIf1"
        Me.ButRQIf1.Size = New System.Drawing.Size(140, 40)
        Me.ButRQIf1.TabIndex = 440
        Me.ButRQIf1.Text = "Loose Material"
        Me.ButRQIf1.UseVisualStyleBackColor = True
        '
        'ButRQ4
        '
        Me.ButRQ4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQ4.Location = New System.Drawing.Point(1036, 29)
        Me.ButRQ4.Name = "ButRQ4"
        Me.ButRQ4.Size = New System.Drawing.Size(180, 40)
        Me.ButRQ4.TabIndex = 439
        Me.ButRQ4.Text = "Very Poor (40km/h)"
        Me.ButRQ4.UseVisualStyleBackColor = True
        '
        'ButRQ3
        '
        Me.ButRQ3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQ3.Location = New System.Drawing.Point(850, 29)
        Me.ButRQ3.Name = "ButRQ3"
        Me.ButRQ3.Size = New System.Drawing.Size(180, 40)
        Me.ButRQ3.TabIndex = 438
        Me.ButRQ3.Text = "Poor (60km/h)"
        Me.ButRQ3.UseVisualStyleBackColor = True
        '
        'ButRQ0
        '
        Me.ButRQ0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQ0.Location = New System.Drawing.Point(276, 29)
        Me.ButRQ0.Name = "ButRQ0"
        Me.ButRQ0.Size = New System.Drawing.Size(196, 40)
        Me.ButRQ0.TabIndex = 437
        Me.ButRQ0.Text = "Very Good (>100km/h)"
        Me.ButRQ0.UseVisualStyleBackColor = True
        '
        'ButRQ2
        '
        Me.ButRQ2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQ2.Location = New System.Drawing.Point(664, 29)
        Me.ButRQ2.Name = "ButRQ2"
        Me.ButRQ2.Size = New System.Drawing.Size(180, 40)
        Me.ButRQ2.TabIndex = 436
        Me.ButRQ2.Text = "Average (80km/h)"
        Me.ButRQ2.UseVisualStyleBackColor = True
        '
        'ButRQ1
        '
        Me.ButRQ1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRQ1.Location = New System.Drawing.Point(478, 29)
        Me.ButRQ1.Name = "ButRQ1"
        Me.ButRQ1.Size = New System.Drawing.Size(180, 40)
        Me.ButRQ1.TabIndex = 435
        Me.ButRQ1.Text = "Good (100km/h)"
        Me.ButRQ1.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(13, 185)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(45, 47)
        Me.Button11.TabIndex = 317
        Me.Button11.Text = "?"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(13, 59)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 47)
        Me.Button9.TabIndex = 316
        Me.Button9.Text = "?"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(10, 163)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(1226, 3)
        Me.Label77.TabIndex = 315
        Me.Label77.Text = "Label77"
        '
        'LabMA
        '
        Me.LabMA.AutoSize = True
        Me.LabMA.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabMA.Location = New System.Drawing.Point(92, 199)
        Me.LabMA.Name = "LabMA"
        Me.LabMA.Size = New System.Drawing.Size(158, 19)
        Me.LabMA.TabIndex = 296
        Me.LabMA.Text = "Maintenance Action"
        '
        'LabRQIF
        '
        Me.LabRQIF.AutoSize = True
        Me.LabRQIF.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabRQIF.Location = New System.Drawing.Point(94, 105)
        Me.LabRQIF.Name = "LabRQIF"
        Me.LabRQIF.Size = New System.Drawing.Size(156, 19)
        Me.LabRQIF.TabIndex = 295
        Me.LabRQIF.Text = "Influencing Factors"
        '
        'LabRQ
        '
        Me.LabRQ.AutoSize = True
        Me.LabRQ.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabRQ.Location = New System.Drawing.Point(82, 42)
        Me.LabRQ.Name = "LabRQ"
        Me.LabRQ.Size = New System.Drawing.Size(168, 19)
        Me.LabRQ.TabIndex = 294
        Me.LabRQ.Text = "Riding Quality/Safety"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1161, 556)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 18)
        Me.Label1.TabIndex = 293
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(13, 276)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(45, 47)
        Me.Button26.TabIndex = 292
        Me.Button26.Text = "?"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'tcomments
        '
        Me.tcomments.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tcomments.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tcomments.Location = New System.Drawing.Point(224, 373)
        Me.tcomments.Multiline = True
        Me.tcomments.Name = "tcomments"
        Me.tcomments.Size = New System.Drawing.Size(794, 201)
        Me.tcomments.TabIndex = 262
        '
        'LabComments
        '
        Me.LabComments.AutoSize = True
        Me.LabComments.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabComments.Location = New System.Drawing.Point(105, 452)
        Me.LabComments.Name = "LabComments"
        Me.LabComments.Size = New System.Drawing.Size(92, 19)
        Me.LabComments.TabIndex = 261
        Me.LabComments.Text = "Comments"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(10, 254)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(1226, 3)
        Me.Label40.TabIndex = 255
        Me.Label40.Text = "Label40"
        '
        'LabIP
        '
        Me.LabIP.AutoSize = True
        Me.LabIP.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabIP.Location = New System.Drawing.Point(105, 289)
        Me.LabIP.Name = "LabIP"
        Me.LabIP.Size = New System.Drawing.Size(145, 19)
        Me.LabIP.TabIndex = 234
        Me.LabIP.Text = "Isolated problems"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(8, 341)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(1226, 3)
        Me.Label38.TabIndex = 253
        Me.Label38.Text = "Label38"
        '
        'Inventory
        '
        Me.Inventory.Controls.Add(Me.Label79)
        Me.Inventory.Controls.Add(Me.GroupBox2)
        Me.Inventory.Controls.Add(Me.lloginv)
        Me.Inventory.Controls.Add(Me.loginvitem)
        Me.Inventory.Controls.Add(Me.Label88)
        Me.Inventory.Controls.Add(Me.cInventory)
        Me.Inventory.Location = New System.Drawing.Point(4, 27)
        Me.Inventory.Name = "Inventory"
        Me.Inventory.Size = New System.Drawing.Size(1246, 608)
        Me.Inventory.TabIndex = 2
        Me.Inventory.Text = "Inventory"
        Me.Inventory.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Label79.Location = New System.Drawing.Point(3, 174)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(159, 18)
        Me.Label79.TabIndex = 130
        Me.Label79.Text = "Logged Items History:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lgpsfix)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.ltyd)
        Me.GroupBox2.Controls.Add(Me.lelev)
        Me.GroupBox2.Controls.Add(Me.llon)
        Me.GroupBox2.Controls.Add(Me.llat)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(916, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(318, 191)
        Me.GroupBox2.TabIndex = 129
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current GPS Position"
        '
        'lgpsfix
        '
        Me.lgpsfix.AutoSize = True
        Me.lgpsfix.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lgpsfix.ForeColor = System.Drawing.Color.Black
        Me.lgpsfix.Location = New System.Drawing.Point(155, 134)
        Me.lgpsfix.Name = "lgpsfix"
        Me.lgpsfix.Size = New System.Drawing.Size(50, 20)
        Me.lgpsfix.TabIndex = 136
        Me.lgpsfix.Text = "gpsfix"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(6, 134)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(70, 19)
        Me.Label87.TabIndex = 135
        Me.Label87.Text = "GPS Fix"
        '
        'ltyd
        '
        Me.ltyd.AutoSize = True
        Me.ltyd.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ltyd.ForeColor = System.Drawing.Color.Black
        Me.ltyd.Location = New System.Drawing.Point(155, 31)
        Me.ltyd.Name = "ltyd"
        Me.ltyd.Size = New System.Drawing.Size(33, 20)
        Me.ltyd.TabIndex = 134
        Me.ltyd.Text = "ltyd"
        '
        'lelev
        '
        Me.lelev.AutoSize = True
        Me.lelev.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lelev.ForeColor = System.Drawing.Color.Black
        Me.lelev.Location = New System.Drawing.Point(155, 104)
        Me.lelev.Name = "lelev"
        Me.lelev.Size = New System.Drawing.Size(40, 20)
        Me.lelev.TabIndex = 133
        Me.lelev.Text = "lelev"
        '
        'llon
        '
        Me.llon.AutoSize = True
        Me.llon.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.llon.ForeColor = System.Drawing.Color.Black
        Me.llon.Location = New System.Drawing.Point(155, 79)
        Me.llon.Name = "llon"
        Me.llon.Size = New System.Drawing.Size(33, 20)
        Me.llon.TabIndex = 132
        Me.llon.Text = "llon"
        '
        'llat
        '
        Me.llat.AutoSize = True
        Me.llat.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.llat.ForeColor = System.Drawing.Color.Black
        Me.llat.Location = New System.Drawing.Point(155, 55)
        Me.llat.Name = "llat"
        Me.llat.Size = New System.Drawing.Size(29, 20)
        Me.llat.TabIndex = 131
        Me.llat.Text = "llat"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(6, 32)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(121, 19)
        Me.Label80.TabIndex = 130
        Me.Label80.Text = "GPS Time(sec)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(6, 80)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(43, 19)
        Me.Label81.TabIndex = 129
        Me.Label81.Text = "LON"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(6, 104)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(80, 19)
        Me.Label82.TabIndex = 128
        Me.Label82.Text = "Elevation"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(6, 56)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(39, 19)
        Me.Label83.TabIndex = 127
        Me.Label83.Text = "LAT"
        '
        'lloginv
        '
        Me.lloginv.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lloginv.ItemHeight = 16
        Me.lloginv.Location = New System.Drawing.Point(3, 218)
        Me.lloginv.Name = "lloginv"
        Me.lloginv.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lloginv.Size = New System.Drawing.Size(1248, 436)
        Me.lloginv.TabIndex = 128
        '
        'loginvitem
        '
        Me.loginvitem.Enabled = False
        Me.loginvitem.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.loginvitem.Location = New System.Drawing.Point(626, 42)
        Me.loginvitem.Name = "loginvitem"
        Me.loginvitem.Size = New System.Drawing.Size(251, 126)
        Me.loginvitem.TabIndex = 127
        Me.loginvitem.Text = "Log Inventory Item"
        Me.loginvitem.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label88.Location = New System.Drawing.Point(19, 21)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(126, 19)
        Me.Label88.TabIndex = 125
        Me.Label88.Text = "Inventory Items"
        '
        'cInventory
        '
        Me.cInventory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cInventory.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cInventory.FormattingEnabled = True
        Me.cInventory.Location = New System.Drawing.Point(151, 15)
        Me.cInventory.Name = "cInventory"
        Me.cInventory.Size = New System.Drawing.Size(433, 30)
        Me.cInventory.TabIndex = 5
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label86)
        Me.TabPage3.Controls.Add(Me.roadlisterrors)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1246, 608)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Errors"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(8, 26)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(128, 18)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "Road List Errors:"
        '
        'roadlisterrors
        '
        Me.roadlisterrors.FormattingEnabled = True
        Me.roadlisterrors.ItemHeight = 18
        Me.roadlisterrors.Location = New System.Drawing.Point(11, 47)
        Me.roadlisterrors.Name = "roadlisterrors"
        Me.roadlisterrors.Size = New System.Drawing.Size(1061, 130)
        Me.roadlisterrors.TabIndex = 0
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(1322, 586)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(182, 49)
        Me.ListBox4.TabIndex = 406
        Me.ListBox4.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1269, 27)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(125, 154)
        Me.ListBox3.TabIndex = 404
        '
        'croadlistname
        '
        Me.croadlistname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.croadlistname.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.croadlistname.FormattingEnabled = True
        Me.croadlistname.Location = New System.Drawing.Point(1337, 363)
        Me.croadlistname.Name = "croadlistname"
        Me.croadlistname.Size = New System.Drawing.Size(144, 28)
        Me.croadlistname.TabIndex = 299
        Me.croadlistname.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(1333, 99)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(135, 19)
        Me.Label78.TabIndex = 296
        Me.Label78.Text = "Segment Length"
        Me.Label78.Visible = False
        '
        'croadlist
        '
        Me.croadlist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.croadlist.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.croadlist.FormattingEnabled = True
        Me.croadlist.Location = New System.Drawing.Point(1337, 400)
        Me.croadlist.Name = "croadlist"
        Me.croadlist.Size = New System.Drawing.Size(144, 28)
        Me.croadlist.TabIndex = 227
        Me.croadlist.Visible = False
        '
        'tVASegment
        '
        Me.tVASegment.Enabled = False
        Me.tVASegment.Location = New System.Drawing.Point(1364, 121)
        Me.tVASegment.Name = "tVASegment"
        Me.tVASegment.Size = New System.Drawing.Size(71, 20)
        Me.tVASegment.TabIndex = 295
        Me.tVASegment.Text = "2"
        Me.tVASegment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tVASegment.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(1355, 55)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(68, 17)
        Me.ListBox2.TabIndex = 226
        Me.ListBox2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb5km)
        Me.GroupBox1.Controls.Add(Me.rb2km)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(1304, 449)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 22)
        Me.GroupBox1.TabIndex = 294
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Assessment Segment Length"
        Me.GroupBox1.Visible = False
        '
        'rb5km
        '
        Me.rb5km.AutoSize = True
        Me.rb5km.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb5km.ForeColor = System.Drawing.Color.Black
        Me.rb5km.Location = New System.Drawing.Point(18, 42)
        Me.rb5km.Name = "rb5km"
        Me.rb5km.Size = New System.Drawing.Size(112, 17)
        Me.rb5km.TabIndex = 105
        Me.rb5km.Text = "5 km (Rural Areas)"
        Me.rb5km.UseVisualStyleBackColor = True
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
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(1355, 27)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(68, 17)
        Me.ListBox1.TabIndex = 225
        Me.ListBox1.Visible = False
        '
        'tposition
        '
        Me.tposition.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tposition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.tposition.Location = New System.Drawing.Point(1372, 328)
        Me.tposition.Name = "tposition"
        Me.tposition.Size = New System.Drawing.Size(118, 22)
        Me.tposition.TabIndex = 141
        Me.tposition.Text = "notused"
        Me.tposition.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1654, 290)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 19)
        Me.Label24.TabIndex = 140
        Me.Label24.Text = "Position"
        Me.Label24.Visible = False
        '
        'tsection
        '
        Me.tsection.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.tsection.Location = New System.Drawing.Point(1445, 289)
        Me.tsection.Name = "tsection"
        Me.tsection.Size = New System.Drawing.Size(118, 22)
        Me.tsection.TabIndex = 139
        Me.tsection.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(1368, 291)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 19)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "Section"
        Me.Label23.Visible = False
        '
        'tsegendkm
        '
        Me.tsegendkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsegendkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.tsegendkm.Location = New System.Drawing.Point(1445, 261)
        Me.tsegendkm.Name = "tsegendkm"
        Me.tsegendkm.Size = New System.Drawing.Size(188, 22)
        Me.tsegendkm.TabIndex = 137
        Me.tsegendkm.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1367, 263)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 19)
        Me.Label22.TabIndex = 136
        Me.Label22.Text = "End km"
        Me.Label22.Visible = False
        '
        'tsegment
        '
        Me.tsegment.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsegment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.tsegment.Location = New System.Drawing.Point(1445, 201)
        Me.tsegment.Name = "tsegment"
        Me.tsegment.Size = New System.Drawing.Size(188, 22)
        Me.tsegment.TabIndex = 135
        Me.tsegment.Visible = False
        '
        'tsegstartkm
        '
        Me.tsegstartkm.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tsegstartkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.tsegstartkm.Location = New System.Drawing.Point(1445, 231)
        Me.tsegstartkm.Name = "tsegstartkm"
        Me.tsegstartkm.Size = New System.Drawing.Size(188, 22)
        Me.tsegstartkm.TabIndex = 134
        Me.tsegstartkm.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1333, 203)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 19)
        Me.Label20.TabIndex = 129
        Me.Label20.Text = "Segment No"
        Me.Label20.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1362, 233)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 19)
        Me.Label18.TabIndex = 127
        Me.Label18.Text = "Start km"
        Me.Label18.Visible = False
        '
        'pichelpbut
        '
        Me.pichelpbut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pichelpbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.pichelpbut.Location = New System.Drawing.Point(669, 685)
        Me.pichelpbut.Name = "pichelpbut"
        Me.pichelpbut.Size = New System.Drawing.Size(56, 53)
        Me.pichelpbut.TabIndex = 217
        Me.pichelpbut.Text = "x"
        Me.pichelpbut.UseVisualStyleBackColor = False
        Me.pichelpbut.Visible = False
        '
        'web1
        '
        Me.web1.Location = New System.Drawing.Point(1020, 704)
        Me.web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web1.Name = "web1"
        Me.web1.Size = New System.Drawing.Size(25, 41)
        Me.web1.TabIndex = 291
        Me.web1.Visible = False
        '
        'ButSave
        '
        Me.ButSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSave.Location = New System.Drawing.Point(483, 663)
        Me.ButSave.Name = "ButSave"
        Me.ButSave.Size = New System.Drawing.Size(161, 70)
        Me.ButSave.TabIndex = 120
        Me.ButSave.Text = "SAVE"
        Me.ButSave.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1531, 725)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 123
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'toutfilename
        '
        Me.toutfilename.AutoSize = True
        Me.toutfilename.Location = New System.Drawing.Point(1, 644)
        Me.toutfilename.Name = "toutfilename"
        Me.toutfilename.Size = New System.Drawing.Size(54, 13)
        Me.toutfilename.TabIndex = 124
        Me.toutfilename.Text = "None       "
        '
        'butClose
        '
        Me.butClose.BackColor = System.Drawing.Color.Red
        Me.butClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClose.Location = New System.Drawing.Point(1152, 662)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(102, 76)
        Me.butClose.TabIndex = 292
        Me.butClose.Text = "EXIT"
        Me.butClose.UseVisualStyleBackColor = False
        '
        'idcheck
        '
        Me.idcheck.Location = New System.Drawing.Point(670, 644)
        Me.idcheck.Name = "idcheck"
        Me.idcheck.Size = New System.Drawing.Size(100, 20)
        Me.idcheck.TabIndex = 293
        Me.idcheck.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'buttonsurveystarted
        '
        Me.buttonsurveystarted.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.buttonsurveystarted.Location = New System.Drawing.Point(286, 663)
        Me.buttonsurveystarted.Name = "buttonsurveystarted"
        Me.buttonsurveystarted.Size = New System.Drawing.Size(156, 70)
        Me.buttonsurveystarted.TabIndex = 373
        Me.buttonsurveystarted.Text = "Start Survey"
        Me.buttonsurveystarted.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(666, 684)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(142, 20)
        Me.Label84.TabIndex = 372
        Me.Label84.Text = "Total Distance(km)"
        '
        'ltotalafstand
        '
        Me.ltotalafstand.AutoSize = True
        Me.ltotalafstand.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltotalafstand.Location = New System.Drawing.Point(814, 682)
        Me.ltotalafstand.Name = "ltotalafstand"
        Me.ltotalafstand.Size = New System.Drawing.Size(183, 24)
        Me.ltotalafstand.TabIndex = 371
        Me.ltotalafstand.Text = "Survey Not Started"
        '
        'ButReset
        '
        Me.ButReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButReset.Location = New System.Drawing.Point(4, 678)
        Me.ButReset.Name = "ButReset"
        Me.ButReset.Size = New System.Drawing.Size(105, 39)
        Me.ButReset.TabIndex = 370
        Me.ButReset.Text = "RESET"
        Me.ButReset.UseVisualStyleBackColor = False
        '
        'ButChangeLog
        '
        Me.ButChangeLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButChangeLog.Location = New System.Drawing.Point(1152, 631)
        Me.ButChangeLog.Name = "ButChangeLog"
        Me.ButChangeLog.Size = New System.Drawing.Size(102, 38)
        Me.ButChangeLog.TabIndex = 374
        Me.ButChangeLog.Text = "Changelog"
        Me.ButChangeLog.UseVisualStyleBackColor = True
        Me.ButChangeLog.Visible = False
        '
        'ButPrint
        '
        Me.ButPrint.AutoEllipsis = True
        Me.ButPrint.BackColor = System.Drawing.Color.Silver
        Me.ButPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPrint.Location = New System.Drawing.Point(6, 712)
        Me.ButPrint.Name = "ButPrint"
        Me.ButPrint.Size = New System.Drawing.Size(103, 34)
        Me.ButPrint.TabIndex = 376
        Me.ButPrint.Text = "PRINT"
        Me.ButPrint.UseVisualStyleBackColor = False
        '
        'wvgi
        '
        Me.wvgi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wvgi.Controls.Add(Me.LVGI)
        Me.wvgi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.wvgi.Location = New System.Drawing.Point(1063, 670)
        Me.wvgi.Name = "wvgi"
        Me.wvgi.Size = New System.Drawing.Size(83, 67)
        Me.wvgi.TabIndex = 375
        Me.wvgi.TabStop = False
        Me.wvgi.Text = "VGI"
        '
        'LVGI
        '
        Me.LVGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LVGI.Location = New System.Drawing.Point(6, 21)
        Me.LVGI.Name = "LVGI"
        Me.LVGI.Size = New System.Drawing.Size(71, 35)
        Me.LVGI.TabIndex = 0
        Me.LVGI.Text = "0"
        Me.LVGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tStatus
        '
        Me.tStatus.Location = New System.Drawing.Point(4, 751)
        Me.tStatus.Name = "tStatus"
        Me.tStatus.Size = New System.Drawing.Size(1120, 20)
        Me.tStatus.TabIndex = 377
        '
        'ListLinks
        '
        Me.ListLinks.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.ListLinks.FormattingEnabled = True
        Me.ListLinks.ItemHeight = 15
        Me.ListLinks.Location = New System.Drawing.Point(1269, 191)
        Me.ListLinks.Name = "ListLinks"
        Me.ListLinks.Size = New System.Drawing.Size(125, 199)
        Me.ListLinks.TabIndex = 378
        '
        'ButPhoto
        '
        Me.ButPhoto.AutoEllipsis = True
        Me.ButPhoto.BackColor = System.Drawing.Color.Silver
        Me.ButPhoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButPhoto.Location = New System.Drawing.Point(127, 666)
        Me.ButPhoto.Name = "ButPhoto"
        Me.ButPhoto.Size = New System.Drawing.Size(124, 69)
        Me.ButPhoto.TabIndex = 405
        Me.ButPhoto.Text = "PHOTO"
        Me.ButPhoto.UseVisualStyleBackColor = False
        '
        'ButGreen
        '
        Me.ButGreen.BackColor = System.Drawing.Color.Lime
        Me.ButGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGreen.Location = New System.Drawing.Point(1337, 491)
        Me.ButGreen.Name = "ButGreen"
        Me.ButGreen.Size = New System.Drawing.Size(30, 30)
        Me.ButGreen.TabIndex = 406
        Me.ButGreen.Text = "?"
        Me.ButGreen.UseVisualStyleBackColor = False
        '
        'ButGray
        '
        Me.ButGray.BackColor = System.Drawing.Color.Transparent
        Me.ButGray.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ButGray.Location = New System.Drawing.Point(1337, 527)
        Me.ButGray.Name = "ButGray"
        Me.ButGray.Size = New System.Drawing.Size(30, 30)
        Me.ButGray.TabIndex = 407
        Me.ButGray.Text = "?"
        Me.ButGray.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'fQUARETRA12
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1257, 775)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButGray)
        Me.Controls.Add(Me.ButGreen)
        Me.Controls.Add(Me.ButPhoto)
        Me.Controls.Add(Me.ListLinks)
        Me.Controls.Add(Me.pichelpbut)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.web1)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.tStatus)
        Me.Controls.Add(Me.ButPrint)
        Me.Controls.Add(Me.wvgi)
        Me.Controls.Add(Me.ButChangeLog)
        Me.Controls.Add(Me.buttonsurveystarted)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.ltotalafstand)
        Me.Controls.Add(Me.ButReset)
        Me.Controls.Add(Me.idcheck)
        Me.Controls.Add(Me.butClose)
        Me.Controls.Add(Me.toutfilename)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.tsegment)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.croadlistname)
        Me.Controls.Add(Me.tsegstartkm)
        Me.Controls.Add(Me.tVASegment)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.croadlist)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.tsegendkm)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.tsection)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.tposition)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fQUARETRA12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QUARETRA12 Logger - [ElleNix]"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Inventory.ResumeLayout(False)
        Me.Inventory.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.wvgi.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
