Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA19))
        Me.tLC_R03 = New System.Windows.Forms.TextBox()
        Me.tLC_A03 = New System.Windows.Forms.TextBox()
        Me.tLC_P03 = New System.Windows.Forms.TextBox()
        Me.tLC_U03 = New System.Windows.Forms.TextBox()
        Me.tLC_MF03 = New System.Windows.Forms.TextBox()
        Me.tLC_Ph03 = New System.Windows.Forms.TextBox()
        Me.tLC_MS03 = New System.Windows.Forms.TextBox()
        Me.tLC_UN03 = New System.Windows.Forms.TextBox()
        Me.tLC_Q03 = New System.Windows.Forms.TextBox()
        Me.tLC_I03 = New System.Windows.Forms.TextBox()
        Me.tLC_R02 = New System.Windows.Forms.TextBox()
        Me.tLC_A02 = New System.Windows.Forms.TextBox()
        Me.tLC_P02 = New System.Windows.Forms.TextBox()
        Me.tLC_U02 = New System.Windows.Forms.TextBox()
        Me.tLC_MF02 = New System.Windows.Forms.TextBox()
        Me.tLC_Ph02 = New System.Windows.Forms.TextBox()
        Me.tLC_MS02 = New System.Windows.Forms.TextBox()
        Me.tLC_UN02 = New System.Windows.Forms.TextBox()
        Me.tLC_Q02 = New System.Windows.Forms.TextBox()
        Me.tLC_I02 = New System.Windows.Forms.TextBox()
        Me.tLC_Req = New System.Windows.Forms.TextBox()
        Me.tLC_IA = New System.Windows.Forms.TextBox()
        Me.tLC_FI = New System.Windows.Forms.TextBox()
        Me.tLC_R01 = New System.Windows.Forms.TextBox()
        Me.tLC_A01 = New System.Windows.Forms.TextBox()
        Me.tLC_P01 = New System.Windows.Forms.TextBox()
        Me.tLC_U01 = New System.Windows.Forms.TextBox()
        Me.tLC_MF01 = New System.Windows.Forms.TextBox()
        Me.tLC_Ph01 = New System.Windows.Forms.TextBox()
        Me.tLC_MS01 = New System.Windows.Forms.TextBox()
        Me.tLC_UN01 = New System.Windows.Forms.TextBox()
        Me.tLC_Q01 = New System.Windows.Forms.TextBox()
        Me.tLC_I01 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.butGUI = New System.Windows.Forms.Button()
        Me.TimerB_IR = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tB_Village = New System.Windows.Forms.TextBox()
        Me.tMC_Village = New System.Windows.Forms.TextBox()
        Me.tLC_Village = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.B_PicLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl9.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        CType(Me.MC_PicLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage33.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        CType(Me.LC_PicLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(12, 17)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1266, 740)
        Me.TabControl2.TabIndex = 41
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TabControl1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1258, 710)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "BRIDGES"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1240, 702)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = My.Resources.Resources.BMS_BR_GI
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.tB_Village)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.butClearBPic)
        Me.TabPage1.Controls.Add(Me.cmbFirm)
        Me.TabPage1.Controls.Add(Me.cmbIN)
        Me.TabPage1.Controls.Add(Me.cmbBT)
        Me.TabPage1.Controls.Add(Me.cmbSO)
        Me.TabPage1.Controls.Add(Me.cmbNS)
        Me.TabPage1.Controls.Add(Me.cmbIT)
        Me.TabPage1.Controls.Add(Me.butPaint1)
        Me.TabPage1.Controls.Add(Me.butBR_GetFromGPS)
        Me.TabPage1.Controls.Add(Me.butClearBR)
        Me.TabPage1.Controls.Add(Me.tAppPath)
        Me.TabPage1.Controls.Add(Me.butB_GetSketch_Clip)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.butSaveBR)
        Me.TabPage1.Controls.Add(Me.ListBox3)
        Me.TabPage1.Controls.Add(Me.butRecallBR)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.butB_GetSketch)
        Me.TabPage1.Controls.Add(Me.tB_GI_RA)
        Me.TabPage1.Controls.Add(Me.tB_GI_SI_BT)
        Me.TabPage1.Controls.Add(Me.tB_GI_SI_YC)
        Me.TabPage1.Controls.Add(Me.tB_GI_SI_OW)
        Me.TabPage1.Controls.Add(Me.tB_GI_SI_OL)
        Me.TabPage1.Controls.Add(Me.tB_GI_SI_SO)
        Me.TabPage1.Controls.Add(Me.tB_GI_SI_NS)
        Me.TabPage1.Controls.Add(Me.tB_GI_LD_Region)
        Me.TabPage1.Controls.Add(Me.tB_GI_LD_FN)
        Me.TabPage1.Controls.Add(Me.tB_GI_LD_FC)
        Me.TabPage1.Controls.Add(Me.tB_GI_LD_RName)
        Me.TabPage1.Controls.Add(Me.tB_GI_LD_Rkm)
        Me.TabPage1.Controls.Add(Me.tB_GI_LD_RNr)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_m6)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_m5)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_m4)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_m3)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_m2)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_m1)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_Nr6)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_Nr5)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_Nr4)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_Nr3)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_Nr2)
        Me.TabPage1.Controls.Add(Me.tB_GI_VC_Nr1)
        Me.TabPage1.Controls.Add(Me.tB_GI_GPS_LAT_SS)
        Me.TabPage1.Controls.Add(Me.tB_GI_GPS_LAT_MM)
        Me.TabPage1.Controls.Add(Me.tB_GI_GPS_LAT_DD)
        Me.TabPage1.Controls.Add(Me.tB_GI_GPS_LON_SS)
        Me.TabPage1.Controls.Add(Me.tB_GI_GPS_LON_MM)
        Me.TabPage1.Controls.Add(Me.tB_GI_GPS_LON_DD)
        Me.TabPage1.Controls.Add(Me.tB_GI_II_Date)
        Me.TabPage1.Controls.Add(Me.tB_GI_II_Firm)
        Me.TabPage1.Controls.Add(Me.tB_GI_II_IName)
        Me.TabPage1.Controls.Add(Me.tB_GI_II_IType)
        Me.TabPage1.Controls.Add(Me.tB_GI_BName)
        Me.TabPage1.Controls.Add(Me.tB_GI_BNr)
        Me.TabPage1.Controls.Add(Me.cmbB_GI_ST)
        Me.TabPage1.Controls.Add(Me.B_PicLocation)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1232, 672)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'butClearBPic
        '
        Me.butClearBPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClearBPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClearBPic.Location = New System.Drawing.Point(1150, 0)
        Me.butClearBPic.Name = "butClearBPic"
        Me.butClearBPic.Size = New System.Drawing.Size(76, 35)
        Me.butClearBPic.TabIndex = 366
        Me.butClearBPic.TabStop = False
        Me.butClearBPic.Text = "CLEAR"
        Me.butClearBPic.UseVisualStyleBackColor = False
        '
        'cmbFirm
        '
        Me.cmbFirm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbFirm.FormattingEnabled = True
        Me.cmbFirm.ItemHeight = 17
        Me.cmbFirm.Items.AddRange(New Object() {"Northwind Engineers", "Contoso Engineers"})
        Me.cmbFirm.Location = New System.Drawing.Point(1010, 303)
        Me.cmbFirm.Name = "cmbFirm"
        Me.cmbFirm.Size = New System.Drawing.Size(161, 38)
        Me.cmbFirm.TabIndex = 365
        Me.cmbFirm.Visible = False
        '
        'cmbIN
        '
        Me.cmbIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbIN.FormattingEnabled = True
        Me.cmbIN.ItemHeight = 17
        Me.cmbIN.Items.AddRange(New Object() {"Inspector 1", "Inspector 2"})
        Me.cmbIN.Location = New System.Drawing.Point(1010, 259)
        Me.cmbIN.Name = "cmbIN"
        Me.cmbIN.Size = New System.Drawing.Size(161, 38)
        Me.cmbIN.TabIndex = 364
        Me.cmbIN.Visible = False
        '
        'cmbBT
        '
        Me.cmbBT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbBT.FormattingEnabled = True
        Me.cmbBT.ItemHeight = 17
        Me.cmbBT.Items.AddRange(New Object() {"General", "Arch", "Cable", "Cellular", "Other"})
        Me.cmbBT.Location = New System.Drawing.Point(749, 354)
        Me.cmbBT.Name = "cmbBT"
        Me.cmbBT.Size = New System.Drawing.Size(78, 89)
        Me.cmbBT.TabIndex = 363
        Me.cmbBT.Visible = False
        '
        'cmbSO
        '
        Me.cmbSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbSO.FormattingEnabled = True
        Me.cmbSO.ItemHeight = 17
        Me.cmbSO.Items.AddRange(New Object() {"N to S", "S to N", "W to E", "E to W", "NW to SE", "SE to NW", "NE to SW", "SW to NE"})
        Me.cmbSO.Location = New System.Drawing.Point(907, 259)
        Me.cmbSO.Name = "cmbSO"
        Me.cmbSO.Size = New System.Drawing.Size(97, 140)
        Me.cmbSO.TabIndex = 362
        Me.cmbSO.Visible = False
        '
        'cmbNS
        '
        Me.cmbNS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbNS.FormattingEnabled = True
        Me.cmbNS.ItemHeight = 17
        Me.cmbNS.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", ">20"})
        Me.cmbNS.Location = New System.Drawing.Point(852, 259)
        Me.cmbNS.Name = "cmbNS"
        Me.cmbNS.Size = New System.Drawing.Size(49, 89)
        Me.cmbNS.TabIndex = 361
        Me.cmbNS.Visible = False
        '
        'cmbIT
        '
        Me.cmbIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbIT.FormattingEnabled = True
        Me.cmbIT.ItemHeight = 17
        Me.cmbIT.Items.AddRange(New Object() {"Principal", "Partial", "Completion", "Waterway", "Other"})
        Me.cmbIT.Location = New System.Drawing.Point(749, 259)
        Me.cmbIT.Name = "cmbIT"
        Me.cmbIT.Size = New System.Drawing.Size(97, 89)
        Me.cmbIT.TabIndex = 360
        Me.cmbIT.Visible = False
        '
        'butPaint1
        '
        Me.butPaint1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butPaint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butPaint1.Location = New System.Drawing.Point(1070, 0)
        Me.butPaint1.Name = "butPaint1"
        Me.butPaint1.Size = New System.Drawing.Size(74, 35)
        Me.butPaint1.TabIndex = 47
        Me.butPaint1.TabStop = False
        Me.butPaint1.Text = "Paint"
        Me.butPaint1.UseVisualStyleBackColor = False
        '
        'butBR_GetFromGPS
        '
        Me.butBR_GetFromGPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butBR_GetFromGPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butBR_GetFromGPS.Location = New System.Drawing.Point(460, 236)
        Me.butBR_GetFromGPS.Name = "butBR_GetFromGPS"
        Me.butBR_GetFromGPS.Size = New System.Drawing.Size(155, 30)
        Me.butBR_GetFromGPS.TabIndex = 46
        Me.butBR_GetFromGPS.TabStop = False
        Me.butBR_GetFromGPS.Text = "Get From GPS"
        Me.butBR_GetFromGPS.UseVisualStyleBackColor = False
        '
        'butClearBR
        '
        Me.butClearBR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClearBR.Location = New System.Drawing.Point(136, 87)
        Me.butClearBR.Name = "butClearBR"
        Me.butClearBR.Size = New System.Drawing.Size(102, 41)
        Me.butClearBR.TabIndex = 39
        Me.butClearBR.TabStop = False
        Me.butClearBR.Text = "CLEAR"
        Me.butClearBR.UseVisualStyleBackColor = False
        '
        'tAppPath
        '
        Me.tAppPath.Location = New System.Drawing.Point(746, 157)
        Me.tAppPath.Name = "tAppPath"
        Me.tAppPath.Size = New System.Drawing.Size(471, 23)
        Me.tAppPath.TabIndex = 39
        Me.tAppPath.TabStop = False
        Me.tAppPath.Visible = False
        '
        'butB_GetSketch_Clip
        '
        Me.butB_GetSketch_Clip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butB_GetSketch_Clip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butB_GetSketch_Clip.Location = New System.Drawing.Point(742, -1)
        Me.butB_GetSketch_Clip.Name = "butB_GetSketch_Clip"
        Me.butB_GetSketch_Clip.Size = New System.Drawing.Size(100, 36)
        Me.butB_GetSketch_Clip.TabIndex = 40
        Me.butB_GetSketch_Clip.TabStop = False
        Me.butB_GetSketch_Clip.Text = "Get Sketch (Clipboard)"
        Me.butB_GetSketch_Clip.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(301, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 25)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "BRIDGE"
        '
        'butSaveBR
        '
        Me.butSaveBR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butSaveBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSaveBR.Location = New System.Drawing.Point(9, 12)
        Me.butSaveBR.Name = "butSaveBR"
        Me.butSaveBR.Size = New System.Drawing.Size(229, 69)
        Me.butSaveBR.TabIndex = 37
        Me.butSaveBR.TabStop = False
        Me.butSaveBR.Text = "SAVE"
        Me.butSaveBR.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 17
        Me.ListBox3.Location = New System.Drawing.Point(747, 73)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(471, 21)
        Me.ListBox3.TabIndex = 43
        Me.ListBox3.TabStop = False
        Me.ListBox3.Visible = False
        '
        'butRecallBR
        '
        Me.butRecallBR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butRecallBR.Location = New System.Drawing.Point(9, 87)
        Me.butRecallBR.Name = "butRecallBR"
        Me.butRecallBR.Size = New System.Drawing.Size(102, 41)
        Me.butRecallBR.TabIndex = 38
        Me.butRecallBR.TabStop = False
        Me.butRecallBR.Text = "RECALL"
        Me.butRecallBR.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(749, 56)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(218, 395)
        Me.ListBox1.TabIndex = 41
        Me.ListBox1.TabStop = False
        Me.ListBox1.Visible = False
        '
        'butB_GetSketch
        '
        Me.butB_GetSketch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butB_GetSketch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butB_GetSketch.Location = New System.Drawing.Point(848, 0)
        Me.butB_GetSketch.Name = "butB_GetSketch"
        Me.butB_GetSketch.Size = New System.Drawing.Size(83, 35)
        Me.butB_GetSketch.TabIndex = 41
        Me.butB_GetSketch.TabStop = False
        Me.butB_GetSketch.Text = "Get Sketch (File)"
        Me.butB_GetSketch.UseVisualStyleBackColor = False
        '
        'tB_GI_RA
        '
        Me.tB_GI_RA.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_RA.Enabled = False
        Me.tB_GI_RA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tB_GI_RA.Location = New System.Drawing.Point(253, 106)
        Me.tB_GI_RA.Name = "tB_GI_RA"
        Me.tB_GI_RA.Size = New System.Drawing.Size(196, 26)
        Me.tB_GI_RA.TabIndex = 0
        Me.tB_GI_RA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_SI_BT
        '
        Me.tB_GI_SI_BT.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_SI_BT.Location = New System.Drawing.Point(857, 639)
        Me.tB_GI_SI_BT.Name = "tB_GI_SI_BT"
        Me.tB_GI_SI_BT.Size = New System.Drawing.Size(173, 23)
        Me.tB_GI_SI_BT.TabIndex = 36
        Me.tB_GI_SI_BT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_SI_YC
        '
        Me.tB_GI_SI_YC.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_SI_YC.Location = New System.Drawing.Point(685, 639)
        Me.tB_GI_SI_YC.Name = "tB_GI_SI_YC"
        Me.tB_GI_SI_YC.Size = New System.Drawing.Size(161, 23)
        Me.tB_GI_SI_YC.TabIndex = 35
        Me.tB_GI_SI_YC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_SI_OW
        '
        Me.tB_GI_SI_OW.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_SI_OW.Location = New System.Drawing.Point(518, 639)
        Me.tB_GI_SI_OW.Name = "tB_GI_SI_OW"
        Me.tB_GI_SI_OW.Size = New System.Drawing.Size(156, 23)
        Me.tB_GI_SI_OW.TabIndex = 34
        Me.tB_GI_SI_OW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_SI_OL
        '
        Me.tB_GI_SI_OL.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_SI_OL.Location = New System.Drawing.Point(346, 639)
        Me.tB_GI_SI_OL.Name = "tB_GI_SI_OL"
        Me.tB_GI_SI_OL.Size = New System.Drawing.Size(162, 23)
        Me.tB_GI_SI_OL.TabIndex = 33
        Me.tB_GI_SI_OL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_SI_SO
        '
        Me.tB_GI_SI_SO.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_SI_SO.Location = New System.Drawing.Point(141, 639)
        Me.tB_GI_SI_SO.Name = "tB_GI_SI_SO"
        Me.tB_GI_SI_SO.Size = New System.Drawing.Size(193, 23)
        Me.tB_GI_SI_SO.TabIndex = 32
        Me.tB_GI_SI_SO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_SI_NS
        '
        Me.tB_GI_SI_NS.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_SI_NS.Location = New System.Drawing.Point(9, 639)
        Me.tB_GI_SI_NS.Name = "tB_GI_SI_NS"
        Me.tB_GI_SI_NS.Size = New System.Drawing.Size(121, 23)
        Me.tB_GI_SI_NS.TabIndex = 31
        Me.tB_GI_SI_NS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_LD_Region
        '
        Me.tB_GI_LD_Region.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_LD_Region.Location = New System.Drawing.Point(1007, 538)
        Me.tB_GI_LD_Region.Name = "tB_GI_LD_Region"
        Me.tB_GI_LD_Region.Size = New System.Drawing.Size(211, 23)
        Me.tB_GI_LD_Region.TabIndex = 30
        Me.tB_GI_LD_Region.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_LD_FN
        '
        Me.tB_GI_LD_FN.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_LD_FN.Location = New System.Drawing.Point(763, 538)
        Me.tB_GI_LD_FN.Name = "tB_GI_LD_FN"
        Me.tB_GI_LD_FN.Size = New System.Drawing.Size(230, 23)
        Me.tB_GI_LD_FN.TabIndex = 29
        Me.tB_GI_LD_FN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_LD_FC
        '
        Me.tB_GI_LD_FC.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_LD_FC.Location = New System.Drawing.Point(553, 538)
        Me.tB_GI_LD_FC.Name = "tB_GI_LD_FC"
        Me.tB_GI_LD_FC.Size = New System.Drawing.Size(198, 23)
        Me.tB_GI_LD_FC.TabIndex = 28
        Me.tB_GI_LD_FC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_LD_RName
        '
        Me.tB_GI_LD_RName.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_LD_RName.Location = New System.Drawing.Point(345, 538)
        Me.tB_GI_LD_RName.Name = "tB_GI_LD_RName"
        Me.tB_GI_LD_RName.Size = New System.Drawing.Size(201, 23)
        Me.tB_GI_LD_RName.TabIndex = 27
        Me.tB_GI_LD_RName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_LD_Rkm
        '
        Me.tB_GI_LD_Rkm.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_LD_Rkm.Location = New System.Drawing.Point(195, 538)
        Me.tB_GI_LD_Rkm.Name = "tB_GI_LD_Rkm"
        Me.tB_GI_LD_Rkm.Size = New System.Drawing.Size(142, 23)
        Me.tB_GI_LD_Rkm.TabIndex = 26
        Me.tB_GI_LD_Rkm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_LD_RNr
        '
        Me.tB_GI_LD_RNr.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_LD_RNr.Location = New System.Drawing.Point(7, 538)
        Me.tB_GI_LD_RNr.Name = "tB_GI_LD_RNr"
        Me.tB_GI_LD_RNr.Size = New System.Drawing.Size(181, 23)
        Me.tB_GI_LD_RNr.TabIndex = 25
        Me.tB_GI_LD_RNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_m6
        '
        Me.tB_GI_VC_m6.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_m6.Location = New System.Drawing.Point(646, 439)
        Me.tB_GI_VC_m6.Name = "tB_GI_VC_m6"
        Me.tB_GI_VC_m6.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_m6.TabIndex = 24
        Me.tB_GI_VC_m6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_m5
        '
        Me.tB_GI_VC_m5.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_m5.Location = New System.Drawing.Point(552, 439)
        Me.tB_GI_VC_m5.Name = "tB_GI_VC_m5"
        Me.tB_GI_VC_m5.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_m5.TabIndex = 22
        Me.tB_GI_VC_m5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_m4
        '
        Me.tB_GI_VC_m4.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_m4.Location = New System.Drawing.Point(460, 439)
        Me.tB_GI_VC_m4.Name = "tB_GI_VC_m4"
        Me.tB_GI_VC_m4.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_m4.TabIndex = 20
        Me.tB_GI_VC_m4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_m3
        '
        Me.tB_GI_VC_m3.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_m3.Location = New System.Drawing.Point(364, 439)
        Me.tB_GI_VC_m3.Name = "tB_GI_VC_m3"
        Me.tB_GI_VC_m3.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_m3.TabIndex = 18
        Me.tB_GI_VC_m3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_m2
        '
        Me.tB_GI_VC_m2.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_m2.Location = New System.Drawing.Point(271, 439)
        Me.tB_GI_VC_m2.Name = "tB_GI_VC_m2"
        Me.tB_GI_VC_m2.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_m2.TabIndex = 16
        Me.tB_GI_VC_m2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_m1
        '
        Me.tB_GI_VC_m1.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_m1.Location = New System.Drawing.Point(176, 439)
        Me.tB_GI_VC_m1.Name = "tB_GI_VC_m1"
        Me.tB_GI_VC_m1.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_m1.TabIndex = 14
        Me.tB_GI_VC_m1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_Nr6
        '
        Me.tB_GI_VC_Nr6.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_Nr6.Location = New System.Drawing.Point(646, 406)
        Me.tB_GI_VC_Nr6.Name = "tB_GI_VC_Nr6"
        Me.tB_GI_VC_Nr6.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_Nr6.TabIndex = 23
        Me.tB_GI_VC_Nr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_Nr5
        '
        Me.tB_GI_VC_Nr5.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_Nr5.Location = New System.Drawing.Point(552, 406)
        Me.tB_GI_VC_Nr5.Name = "tB_GI_VC_Nr5"
        Me.tB_GI_VC_Nr5.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_Nr5.TabIndex = 21
        Me.tB_GI_VC_Nr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_Nr4
        '
        Me.tB_GI_VC_Nr4.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_Nr4.Location = New System.Drawing.Point(460, 406)
        Me.tB_GI_VC_Nr4.Name = "tB_GI_VC_Nr4"
        Me.tB_GI_VC_Nr4.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_Nr4.TabIndex = 19
        Me.tB_GI_VC_Nr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_Nr3
        '
        Me.tB_GI_VC_Nr3.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_Nr3.Location = New System.Drawing.Point(364, 406)
        Me.tB_GI_VC_Nr3.Name = "tB_GI_VC_Nr3"
        Me.tB_GI_VC_Nr3.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_Nr3.TabIndex = 17
        Me.tB_GI_VC_Nr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_Nr2
        '
        Me.tB_GI_VC_Nr2.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_Nr2.Location = New System.Drawing.Point(271, 406)
        Me.tB_GI_VC_Nr2.Name = "tB_GI_VC_Nr2"
        Me.tB_GI_VC_Nr2.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_Nr2.TabIndex = 15
        Me.tB_GI_VC_Nr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_VC_Nr1
        '
        Me.tB_GI_VC_Nr1.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_VC_Nr1.Location = New System.Drawing.Point(176, 406)
        Me.tB_GI_VC_Nr1.Name = "tB_GI_VC_Nr1"
        Me.tB_GI_VC_Nr1.Size = New System.Drawing.Size(86, 23)
        Me.tB_GI_VC_Nr1.TabIndex = 13
        Me.tB_GI_VC_Nr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_GPS_LAT_SS
        '
        Me.tB_GI_GPS_LAT_SS.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_GPS_LAT_SS.Location = New System.Drawing.Point(591, 340)
        Me.tB_GI_GPS_LAT_SS.Name = "tB_GI_GPS_LAT_SS"
        Me.tB_GI_GPS_LAT_SS.Size = New System.Drawing.Size(140, 23)
        Me.tB_GI_GPS_LAT_SS.TabIndex = 12
        Me.tB_GI_GPS_LAT_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_GPS_LAT_MM
        '
        Me.tB_GI_GPS_LAT_MM.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_GPS_LAT_MM.Location = New System.Drawing.Point(477, 340)
        Me.tB_GI_GPS_LAT_MM.Name = "tB_GI_GPS_LAT_MM"
        Me.tB_GI_GPS_LAT_MM.Size = New System.Drawing.Size(107, 23)
        Me.tB_GI_GPS_LAT_MM.TabIndex = 11
        Me.tB_GI_GPS_LAT_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_GPS_LAT_DD
        '
        Me.tB_GI_GPS_LAT_DD.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_GPS_LAT_DD.Location = New System.Drawing.Point(364, 340)
        Me.tB_GI_GPS_LAT_DD.Name = "tB_GI_GPS_LAT_DD"
        Me.tB_GI_GPS_LAT_DD.Size = New System.Drawing.Size(107, 23)
        Me.tB_GI_GPS_LAT_DD.TabIndex = 10
        Me.tB_GI_GPS_LAT_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_GPS_LON_SS
        '
        Me.tB_GI_GPS_LON_SS.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_GPS_LON_SS.Location = New System.Drawing.Point(232, 340)
        Me.tB_GI_GPS_LON_SS.Name = "tB_GI_GPS_LON_SS"
        Me.tB_GI_GPS_LON_SS.Size = New System.Drawing.Size(125, 23)
        Me.tB_GI_GPS_LON_SS.TabIndex = 9
        Me.tB_GI_GPS_LON_SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_GPS_LON_MM
        '
        Me.tB_GI_GPS_LON_MM.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_GPS_LON_MM.Location = New System.Drawing.Point(119, 340)
        Me.tB_GI_GPS_LON_MM.Name = "tB_GI_GPS_LON_MM"
        Me.tB_GI_GPS_LON_MM.Size = New System.Drawing.Size(107, 23)
        Me.tB_GI_GPS_LON_MM.TabIndex = 8
        Me.tB_GI_GPS_LON_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_GPS_LON_DD
        '
        Me.tB_GI_GPS_LON_DD.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_GPS_LON_DD.Location = New System.Drawing.Point(7, 340)
        Me.tB_GI_GPS_LON_DD.Name = "tB_GI_GPS_LON_DD"
        Me.tB_GI_GPS_LON_DD.Size = New System.Drawing.Size(107, 23)
        Me.tB_GI_GPS_LON_DD.TabIndex = 7
        Me.tB_GI_GPS_LON_DD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_II_Date
        '
        Me.tB_GI_II_Date.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_II_Date.Location = New System.Drawing.Point(535, 207)
        Me.tB_GI_II_Date.Name = "tB_GI_II_Date"
        Me.tB_GI_II_Date.Size = New System.Drawing.Size(197, 23)
        Me.tB_GI_II_Date.TabIndex = 6
        Me.tB_GI_II_Date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_II_Firm
        '
        Me.tB_GI_II_Firm.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_II_Firm.Location = New System.Drawing.Point(383, 207)
        Me.tB_GI_II_Firm.Name = "tB_GI_II_Firm"
        Me.tB_GI_II_Firm.Size = New System.Drawing.Size(144, 23)
        Me.tB_GI_II_Firm.TabIndex = 5
        Me.tB_GI_II_Firm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_II_IName
        '
        Me.tB_GI_II_IName.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_II_IName.Location = New System.Drawing.Point(156, 207)
        Me.tB_GI_II_IName.Name = "tB_GI_II_IName"
        Me.tB_GI_II_IName.Size = New System.Drawing.Size(220, 23)
        Me.tB_GI_II_IName.TabIndex = 4
        Me.tB_GI_II_IName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_II_IType
        '
        Me.tB_GI_II_IType.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_II_IType.Location = New System.Drawing.Point(7, 207)
        Me.tB_GI_II_IType.Name = "tB_GI_II_IType"
        Me.tB_GI_II_IType.Size = New System.Drawing.Size(144, 23)
        Me.tB_GI_II_IType.TabIndex = 3
        Me.tB_GI_II_IType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_BName
        '
        Me.tB_GI_BName.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_BName.Location = New System.Drawing.Point(460, 107)
        Me.tB_GI_BName.Name = "tB_GI_BName"
        Me.tB_GI_BName.Size = New System.Drawing.Size(269, 23)
        Me.tB_GI_BName.TabIndex = 2
        Me.tB_GI_BName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tB_GI_BNr
        '
        Me.tB_GI_BNr.BackColor = System.Drawing.Color.MintCream
        Me.tB_GI_BNr.Location = New System.Drawing.Point(494, 41)
        Me.tB_GI_BNr.Name = "tB_GI_BNr"
        Me.tB_GI_BNr.Size = New System.Drawing.Size(204, 23)
        Me.tB_GI_BNr.TabIndex = 1
        Me.tB_GI_BNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbB_GI_ST
        '
        Me.cmbB_GI_ST.BackColor = System.Drawing.Color.MintCream
        Me.cmbB_GI_ST.FormattingEnabled = True
        Me.cmbB_GI_ST.Location = New System.Drawing.Point(957, 100)
        Me.cmbB_GI_ST.Name = "cmbB_GI_ST"
        Me.cmbB_GI_ST.Size = New System.Drawing.Size(192, 25)
        Me.cmbB_GI_ST.TabIndex = 1
        Me.cmbB_GI_ST.TabStop = False
        Me.cmbB_GI_ST.Visible = False
        '
        'B_PicLocation
        '
        Me.B_PicLocation.BackColor = System.Drawing.Color.MintCream
        Me.B_PicLocation.Location = New System.Drawing.Point(742, 41)
        Me.B_PicLocation.Name = "B_PicLocation"
        Me.B_PicLocation.Size = New System.Drawing.Size(480, 419)
        Me.B_PicLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.B_PicLocation.TabIndex = 0
        Me.B_PicLocation.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.cmbPos)
        Me.TabPage2.Controls.Add(Me.cmbR)
        Me.TabPage2.Controls.Add(Me.cmbD)
        Me.TabPage2.Controls.Add(Me.cmbE)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.ListBox2)
        Me.TabPage2.Controls.Add(Me.tFocussedTextBox)
        Me.TabPage2.Controls.Add(Me.tIR_200)
        Me.TabPage2.Controls.Add(Me.tIR_100)
        Me.TabPage2.Controls.Add(Me.tIR_121r)
        Me.TabPage2.Controls.Add(Me.tIR_121e)
        Me.TabPage2.Controls.Add(Me.tIR_121d)
        Me.TabPage2.Controls.Add(Me.tIR_111r)
        Me.TabPage2.Controls.Add(Me.tIR_111e)
        Me.TabPage2.Controls.Add(Me.tIR_111d)
        Me.TabPage2.Controls.Add(Me.tIR_110r)
        Me.TabPage2.Controls.Add(Me.tIR_110e)
        Me.TabPage2.Controls.Add(Me.tIR_110d)
        Me.TabPage2.Controls.Add(Me.tIR_309r)
        Me.TabPage2.Controls.Add(Me.tIR_309e)
        Me.TabPage2.Controls.Add(Me.tIR_309d)
        Me.TabPage2.Controls.Add(Me.tIR_308r)
        Me.TabPage2.Controls.Add(Me.tIR_308e)
        Me.TabPage2.Controls.Add(Me.tIR_308d)
        Me.TabPage2.Controls.Add(Me.tIR_303r)
        Me.TabPage2.Controls.Add(Me.tIR_303e)
        Me.TabPage2.Controls.Add(Me.tIR_303d)
        Me.TabPage2.Controls.Add(Me.tIR_302r)
        Me.TabPage2.Controls.Add(Me.tIR_302e)
        Me.TabPage2.Controls.Add(Me.tIR_302d)
        Me.TabPage2.Controls.Add(Me.tIR_307r)
        Me.TabPage2.Controls.Add(Me.tIR_307e)
        Me.TabPage2.Controls.Add(Me.tIR_307d)
        Me.TabPage2.Controls.Add(Me.tIR_306r)
        Me.TabPage2.Controls.Add(Me.tIR_306e)
        Me.TabPage2.Controls.Add(Me.tIR_306d)
        Me.TabPage2.Controls.Add(Me.tIR_305r)
        Me.TabPage2.Controls.Add(Me.tIR_305e)
        Me.TabPage2.Controls.Add(Me.tIR_305d)
        Me.TabPage2.Controls.Add(Me.tIR_304r)
        Me.TabPage2.Controls.Add(Me.tIR_304e)
        Me.TabPage2.Controls.Add(Me.tIR_304d)
        Me.TabPage2.Controls.Add(Me.tIR_301r)
        Me.TabPage2.Controls.Add(Me.tIR_301e)
        Me.TabPage2.Controls.Add(Me.tIR_301d)
        Me.TabPage2.Controls.Add(Me.tIR_612p)
        Me.TabPage2.Controls.Add(Me.tIR_312p)
        Me.TabPage2.Controls.Add(Me.tIR_912p)
        Me.TabPage2.Controls.Add(Me.tIR_812p)
        Me.TabPage2.Controls.Add(Me.tIR_712p)
        Me.TabPage2.Controls.Add(Me.tIR_512p)
        Me.TabPage2.Controls.Add(Me.tIR_412p)
        Me.TabPage2.Controls.Add(Me.tIR_212p)
        Me.TabPage2.Controls.Add(Me.tIR_112p)
        Me.TabPage2.Controls.Add(Me.tIR_618p)
        Me.TabPage2.Controls.Add(Me.tIR_318p)
        Me.TabPage2.Controls.Add(Me.tIR_918p)
        Me.TabPage2.Controls.Add(Me.tIR_818p)
        Me.TabPage2.Controls.Add(Me.tIR_718p)
        Me.TabPage2.Controls.Add(Me.tIR_518p)
        Me.TabPage2.Controls.Add(Me.tIR_418p)
        Me.TabPage2.Controls.Add(Me.tIR_218p)
        Me.TabPage2.Controls.Add(Me.tIR_118p)
        Me.TabPage2.Controls.Add(Me.tIR_620r)
        Me.TabPage2.Controls.Add(Me.tIR_620e)
        Me.TabPage2.Controls.Add(Me.tIR_620d)
        Me.TabPage2.Controls.Add(Me.tIR_320r)
        Me.TabPage2.Controls.Add(Me.tIR_320e)
        Me.TabPage2.Controls.Add(Me.tIR_320d)
        Me.TabPage2.Controls.Add(Me.tIR_920r)
        Me.TabPage2.Controls.Add(Me.tIR_920e)
        Me.TabPage2.Controls.Add(Me.tIR_920d)
        Me.TabPage2.Controls.Add(Me.tIR_820r)
        Me.TabPage2.Controls.Add(Me.tIR_820e)
        Me.TabPage2.Controls.Add(Me.tIR_820d)
        Me.TabPage2.Controls.Add(Me.tIR_720r)
        Me.TabPage2.Controls.Add(Me.tIR_720e)
        Me.TabPage2.Controls.Add(Me.tIR_720d)
        Me.TabPage2.Controls.Add(Me.tIR_520r)
        Me.TabPage2.Controls.Add(Me.tIR_520e)
        Me.TabPage2.Controls.Add(Me.tIR_520d)
        Me.TabPage2.Controls.Add(Me.tIR_420r)
        Me.TabPage2.Controls.Add(Me.tIR_420e)
        Me.TabPage2.Controls.Add(Me.tIR_420d)
        Me.TabPage2.Controls.Add(Me.tIR_619r)
        Me.TabPage2.Controls.Add(Me.tIR_619e)
        Me.TabPage2.Controls.Add(Me.tIR_619d)
        Me.TabPage2.Controls.Add(Me.tIR_319r)
        Me.TabPage2.Controls.Add(Me.tIR_319e)
        Me.TabPage2.Controls.Add(Me.tIR_319d)
        Me.TabPage2.Controls.Add(Me.tIR_919r)
        Me.TabPage2.Controls.Add(Me.tIR_919e)
        Me.TabPage2.Controls.Add(Me.tIR_919d)
        Me.TabPage2.Controls.Add(Me.tIR_819r)
        Me.TabPage2.Controls.Add(Me.tIR_819e)
        Me.TabPage2.Controls.Add(Me.tIR_819d)
        Me.TabPage2.Controls.Add(Me.tIR_719r)
        Me.TabPage2.Controls.Add(Me.tIR_719e)
        Me.TabPage2.Controls.Add(Me.tIR_719d)
        Me.TabPage2.Controls.Add(Me.tIR_519r)
        Me.TabPage2.Controls.Add(Me.tIR_519e)
        Me.TabPage2.Controls.Add(Me.tIR_519d)
        Me.TabPage2.Controls.Add(Me.tIR_419r)
        Me.TabPage2.Controls.Add(Me.tIR_419e)
        Me.TabPage2.Controls.Add(Me.tIR_419d)
        Me.TabPage2.Controls.Add(Me.tIR_618r)
        Me.TabPage2.Controls.Add(Me.tIR_618e)
        Me.TabPage2.Controls.Add(Me.tIR_618d)
        Me.TabPage2.Controls.Add(Me.tIR_318r)
        Me.TabPage2.Controls.Add(Me.tIR_318e)
        Me.TabPage2.Controls.Add(Me.tIR_318d)
        Me.TabPage2.Controls.Add(Me.tIR_918r)
        Me.TabPage2.Controls.Add(Me.tIR_918e)
        Me.TabPage2.Controls.Add(Me.tIR_918d)
        Me.TabPage2.Controls.Add(Me.tIR_818r)
        Me.TabPage2.Controls.Add(Me.tIR_818e)
        Me.TabPage2.Controls.Add(Me.tIR_818d)
        Me.TabPage2.Controls.Add(Me.tIR_718r)
        Me.TabPage2.Controls.Add(Me.tIR_718e)
        Me.TabPage2.Controls.Add(Me.tIR_718d)
        Me.TabPage2.Controls.Add(Me.tIR_518r)
        Me.TabPage2.Controls.Add(Me.tIR_518e)
        Me.TabPage2.Controls.Add(Me.tIR_518d)
        Me.TabPage2.Controls.Add(Me.tIR_418r)
        Me.TabPage2.Controls.Add(Me.tIR_418e)
        Me.TabPage2.Controls.Add(Me.tIR_418d)
        Me.TabPage2.Controls.Add(Me.tIR_617r)
        Me.TabPage2.Controls.Add(Me.tIR_617e)
        Me.TabPage2.Controls.Add(Me.tIR_617d)
        Me.TabPage2.Controls.Add(Me.tIR_317r)
        Me.TabPage2.Controls.Add(Me.tIR_317e)
        Me.TabPage2.Controls.Add(Me.tIR_317d)
        Me.TabPage2.Controls.Add(Me.tIR_917r)
        Me.TabPage2.Controls.Add(Me.tIR_917e)
        Me.TabPage2.Controls.Add(Me.tIR_917d)
        Me.TabPage2.Controls.Add(Me.tIR_817r)
        Me.TabPage2.Controls.Add(Me.tIR_817e)
        Me.TabPage2.Controls.Add(Me.tIR_817d)
        Me.TabPage2.Controls.Add(Me.tIR_717r)
        Me.TabPage2.Controls.Add(Me.tIR_717e)
        Me.TabPage2.Controls.Add(Me.tIR_717d)
        Me.TabPage2.Controls.Add(Me.tIR_517r)
        Me.TabPage2.Controls.Add(Me.tIR_517e)
        Me.TabPage2.Controls.Add(Me.tIR_517d)
        Me.TabPage2.Controls.Add(Me.tIR_417r)
        Me.TabPage2.Controls.Add(Me.tIR_417e)
        Me.TabPage2.Controls.Add(Me.tIR_417d)
        Me.TabPage2.Controls.Add(Me.tIR_616r)
        Me.TabPage2.Controls.Add(Me.tIR_616e)
        Me.TabPage2.Controls.Add(Me.tIR_616d)
        Me.TabPage2.Controls.Add(Me.tIR_316r)
        Me.TabPage2.Controls.Add(Me.tIR_316e)
        Me.TabPage2.Controls.Add(Me.tIR_316d)
        Me.TabPage2.Controls.Add(Me.tIR_916r)
        Me.TabPage2.Controls.Add(Me.tIR_916e)
        Me.TabPage2.Controls.Add(Me.tIR_916d)
        Me.TabPage2.Controls.Add(Me.tIR_816r)
        Me.TabPage2.Controls.Add(Me.tIR_816e)
        Me.TabPage2.Controls.Add(Me.tIR_816d)
        Me.TabPage2.Controls.Add(Me.tIR_716r)
        Me.TabPage2.Controls.Add(Me.tIR_716e)
        Me.TabPage2.Controls.Add(Me.tIR_716d)
        Me.TabPage2.Controls.Add(Me.tIR_516r)
        Me.TabPage2.Controls.Add(Me.tIR_516e)
        Me.TabPage2.Controls.Add(Me.tIR_516d)
        Me.TabPage2.Controls.Add(Me.tIR_416r)
        Me.TabPage2.Controls.Add(Me.tIR_416e)
        Me.TabPage2.Controls.Add(Me.tIR_416d)
        Me.TabPage2.Controls.Add(Me.tIR_615r)
        Me.TabPage2.Controls.Add(Me.tIR_615e)
        Me.TabPage2.Controls.Add(Me.tIR_615d)
        Me.TabPage2.Controls.Add(Me.tIR_315r)
        Me.TabPage2.Controls.Add(Me.tIR_315e)
        Me.TabPage2.Controls.Add(Me.tIR_315d)
        Me.TabPage2.Controls.Add(Me.tIR_915r)
        Me.TabPage2.Controls.Add(Me.tIR_915e)
        Me.TabPage2.Controls.Add(Me.tIR_915d)
        Me.TabPage2.Controls.Add(Me.tIR_815r)
        Me.TabPage2.Controls.Add(Me.tIR_815e)
        Me.TabPage2.Controls.Add(Me.tIR_815d)
        Me.TabPage2.Controls.Add(Me.tIR_715r)
        Me.TabPage2.Controls.Add(Me.tIR_715e)
        Me.TabPage2.Controls.Add(Me.tIR_715d)
        Me.TabPage2.Controls.Add(Me.tIR_515r)
        Me.TabPage2.Controls.Add(Me.tIR_515e)
        Me.TabPage2.Controls.Add(Me.tIR_515d)
        Me.TabPage2.Controls.Add(Me.tIR_415r)
        Me.TabPage2.Controls.Add(Me.tIR_415e)
        Me.TabPage2.Controls.Add(Me.tIR_415d)
        Me.TabPage2.Controls.Add(Me.tIR_614r)
        Me.TabPage2.Controls.Add(Me.tIR_614e)
        Me.TabPage2.Controls.Add(Me.tIR_614d)
        Me.TabPage2.Controls.Add(Me.tIR_314r)
        Me.TabPage2.Controls.Add(Me.tIR_314e)
        Me.TabPage2.Controls.Add(Me.tIR_314d)
        Me.TabPage2.Controls.Add(Me.tIR_914r)
        Me.TabPage2.Controls.Add(Me.tIR_914e)
        Me.TabPage2.Controls.Add(Me.tIR_914d)
        Me.TabPage2.Controls.Add(Me.tIR_814r)
        Me.TabPage2.Controls.Add(Me.tIR_814e)
        Me.TabPage2.Controls.Add(Me.tIR_814d)
        Me.TabPage2.Controls.Add(Me.tIR_714r)
        Me.TabPage2.Controls.Add(Me.tIR_714e)
        Me.TabPage2.Controls.Add(Me.tIR_714d)
        Me.TabPage2.Controls.Add(Me.tIR_514r)
        Me.TabPage2.Controls.Add(Me.tIR_514e)
        Me.TabPage2.Controls.Add(Me.tIR_514d)
        Me.TabPage2.Controls.Add(Me.tIR_414r)
        Me.TabPage2.Controls.Add(Me.tIR_414e)
        Me.TabPage2.Controls.Add(Me.tIR_414d)
        Me.TabPage2.Controls.Add(Me.tIR_613r)
        Me.TabPage2.Controls.Add(Me.tIR_613e)
        Me.TabPage2.Controls.Add(Me.tIR_613d)
        Me.TabPage2.Controls.Add(Me.tIR_313r)
        Me.TabPage2.Controls.Add(Me.tIR_313e)
        Me.TabPage2.Controls.Add(Me.tIR_313d)
        Me.TabPage2.Controls.Add(Me.tIR_913r)
        Me.TabPage2.Controls.Add(Me.tIR_913e)
        Me.TabPage2.Controls.Add(Me.tIR_913d)
        Me.TabPage2.Controls.Add(Me.tIR_813r)
        Me.TabPage2.Controls.Add(Me.tIR_813e)
        Me.TabPage2.Controls.Add(Me.tIR_813d)
        Me.TabPage2.Controls.Add(Me.tIR_713r)
        Me.TabPage2.Controls.Add(Me.tIR_713e)
        Me.TabPage2.Controls.Add(Me.tIR_713d)
        Me.TabPage2.Controls.Add(Me.tIR_513r)
        Me.TabPage2.Controls.Add(Me.tIR_513e)
        Me.TabPage2.Controls.Add(Me.tIR_513d)
        Me.TabPage2.Controls.Add(Me.tIR_413r)
        Me.TabPage2.Controls.Add(Me.tIR_413e)
        Me.TabPage2.Controls.Add(Me.tIR_413d)
        Me.TabPage2.Controls.Add(Me.tIR_612r)
        Me.TabPage2.Controls.Add(Me.tIR_612e)
        Me.TabPage2.Controls.Add(Me.tIR_612d)
        Me.TabPage2.Controls.Add(Me.tIR_312r)
        Me.TabPage2.Controls.Add(Me.tIR_312e)
        Me.TabPage2.Controls.Add(Me.tIR_312d)
        Me.TabPage2.Controls.Add(Me.tIR_912r)
        Me.TabPage2.Controls.Add(Me.tIR_912e)
        Me.TabPage2.Controls.Add(Me.tIR_912d)
        Me.TabPage2.Controls.Add(Me.tIR_812r)
        Me.TabPage2.Controls.Add(Me.tIR_812e)
        Me.TabPage2.Controls.Add(Me.tIR_812d)
        Me.TabPage2.Controls.Add(Me.tIR_712r)
        Me.TabPage2.Controls.Add(Me.tIR_712e)
        Me.TabPage2.Controls.Add(Me.tIR_712d)
        Me.TabPage2.Controls.Add(Me.tIR_512r)
        Me.TabPage2.Controls.Add(Me.tIR_512e)
        Me.TabPage2.Controls.Add(Me.tIR_512d)
        Me.TabPage2.Controls.Add(Me.tIR_412r)
        Me.TabPage2.Controls.Add(Me.tIR_412e)
        Me.TabPage2.Controls.Add(Me.tIR_412d)
        Me.TabPage2.Controls.Add(Me.tIR_220r)
        Me.TabPage2.Controls.Add(Me.tIR_220e)
        Me.TabPage2.Controls.Add(Me.tIR_220d)
        Me.TabPage2.Controls.Add(Me.tIR_120r)
        Me.TabPage2.Controls.Add(Me.tIR_120e)
        Me.TabPage2.Controls.Add(Me.tIR_120d)
        Me.TabPage2.Controls.Add(Me.tIR_219r)
        Me.TabPage2.Controls.Add(Me.tIR_219e)
        Me.TabPage2.Controls.Add(Me.tIR_219d)
        Me.TabPage2.Controls.Add(Me.tIR_119r)
        Me.TabPage2.Controls.Add(Me.tIR_119e)
        Me.TabPage2.Controls.Add(Me.tIR_119d)
        Me.TabPage2.Controls.Add(Me.tIR_218r)
        Me.TabPage2.Controls.Add(Me.tIR_218e)
        Me.TabPage2.Controls.Add(Me.tIR_218d)
        Me.TabPage2.Controls.Add(Me.tIR_118r)
        Me.TabPage2.Controls.Add(Me.tIR_118e)
        Me.TabPage2.Controls.Add(Me.tIR_118d)
        Me.TabPage2.Controls.Add(Me.tIR_217r)
        Me.TabPage2.Controls.Add(Me.tIR_217e)
        Me.TabPage2.Controls.Add(Me.tIR_217d)
        Me.TabPage2.Controls.Add(Me.tIR_117r)
        Me.TabPage2.Controls.Add(Me.tIR_117e)
        Me.TabPage2.Controls.Add(Me.tIR_117d)
        Me.TabPage2.Controls.Add(Me.tIR_216r)
        Me.TabPage2.Controls.Add(Me.tIR_216e)
        Me.TabPage2.Controls.Add(Me.tIR_216d)
        Me.TabPage2.Controls.Add(Me.tIR_116r)
        Me.TabPage2.Controls.Add(Me.tIR_116e)
        Me.TabPage2.Controls.Add(Me.tIR_116d)
        Me.TabPage2.Controls.Add(Me.tIR_215r)
        Me.TabPage2.Controls.Add(Me.tIR_215e)
        Me.TabPage2.Controls.Add(Me.tIR_215d)
        Me.TabPage2.Controls.Add(Me.tIR_115r)
        Me.TabPage2.Controls.Add(Me.tIR_115e)
        Me.TabPage2.Controls.Add(Me.tIR_115d)
        Me.TabPage2.Controls.Add(Me.tIR_214r)
        Me.TabPage2.Controls.Add(Me.tIR_214e)
        Me.TabPage2.Controls.Add(Me.tIR_214d)
        Me.TabPage2.Controls.Add(Me.tIR_114r)
        Me.TabPage2.Controls.Add(Me.tIR_114e)
        Me.TabPage2.Controls.Add(Me.tIR_114d)
        Me.TabPage2.Controls.Add(Me.tIR_213r)
        Me.TabPage2.Controls.Add(Me.tIR_213e)
        Me.TabPage2.Controls.Add(Me.tIR_213d)
        Me.TabPage2.Controls.Add(Me.tIR_113r)
        Me.TabPage2.Controls.Add(Me.tIR_113e)
        Me.TabPage2.Controls.Add(Me.tIR_113d)
        Me.TabPage2.Controls.Add(Me.tIR_212r)
        Me.TabPage2.Controls.Add(Me.tIR_212e)
        Me.TabPage2.Controls.Add(Me.tIR_212d)
        Me.TabPage2.Controls.Add(Me.tIR_112r)
        Me.TabPage2.Controls.Add(Me.tIR_112e)
        Me.TabPage2.Controls.Add(Me.tIR_112d)
        Me.TabPage2.Controls.Add(Me.tIR_209r)
        Me.TabPage2.Controls.Add(Me.tIR_209e)
        Me.TabPage2.Controls.Add(Me.tIR_209d)
        Me.TabPage2.Controls.Add(Me.tIR_109r)
        Me.TabPage2.Controls.Add(Me.tIR_109e)
        Me.TabPage2.Controls.Add(Me.tIR_109d)
        Me.TabPage2.Controls.Add(Me.tIR_208r)
        Me.TabPage2.Controls.Add(Me.tIR_208e)
        Me.TabPage2.Controls.Add(Me.tIR_208d)
        Me.TabPage2.Controls.Add(Me.tIR_108r)
        Me.TabPage2.Controls.Add(Me.tIR_108e)
        Me.TabPage2.Controls.Add(Me.tIR_108d)
        Me.TabPage2.Controls.Add(Me.tIR_203r)
    End Sub
#End Region

End Class
