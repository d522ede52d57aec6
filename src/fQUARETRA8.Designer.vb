<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fQUARETRA8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fQUARETRA8))
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.PicLV = New System.Windows.Forms.PictureBox()
        Me.tLV_FL = New System.Windows.Forms.TextBox()
        Me.tHV_FL = New System.Windows.Forms.TextBox()
        Me.PicHV = New System.Windows.Forms.PictureBox()
        Me.tBus_FL = New System.Windows.Forms.TextBox()
        Me.PicBus = New System.Windows.Forms.PictureBox()
        Me.tMBus_FL = New System.Windows.Forms.TextBox()
        Me.PicMBus = New System.Windows.Forms.PictureBox()
        Me.butReset = New System.Windows.Forms.Button()
        Me.ListReport = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tCurTime = New System.Windows.Forms.TextBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButSave = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tTC_Direction = New System.Windows.Forms.TextBox()
        Me.tTC_Road = New System.Windows.Forms.TextBox()
        Me.butTC_GetFromGPS = New System.Windows.Forms.Button()
        Me.tTC_DM = New System.Windows.Forms.TextBox()
        Me.cmbSO = New System.Windows.Forms.ListBox()
        Me.tTC_GPS = New System.Windows.Forms.TextBox()
        Me.tTC_LM = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tTC_Village = New System.Windows.Forms.TextBox()
        Me.tTC_Operator = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tTC_DOW = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tTC_Date = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tTC_Description = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tTC_km = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TR_PicLocation = New System.Windows.Forms.PictureBox()
        Me.butTR_GetSketch = New System.Windows.Forms.Button()
        Me.butTR_GetSketch_Clip = New System.Windows.Forms.Button()
        Me.butPaintTR = New System.Windows.Forms.Button()
        Me.butClearTRPic = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.tMBus_BR = New System.Windows.Forms.TextBox()
        Me.tMBus_BF = New System.Windows.Forms.TextBox()
        Me.tMBus_BL = New System.Windows.Forms.TextBox()
        Me.tMBus_FR = New System.Windows.Forms.TextBox()
        Me.tMBus_FF = New System.Windows.Forms.TextBox()
        Me.tBus_BR = New System.Windows.Forms.TextBox()
        Me.tBus_BF = New System.Windows.Forms.TextBox()
        Me.tBus_BL = New System.Windows.Forms.TextBox()
        Me.tBus_FR = New System.Windows.Forms.TextBox()
        Me.tBus_FF = New System.Windows.Forms.TextBox()
        Me.tHV_BR = New System.Windows.Forms.TextBox()
        Me.tHV_BF = New System.Windows.Forms.TextBox()
        Me.tHV_BL = New System.Windows.Forms.TextBox()
        Me.tHV_FR = New System.Windows.Forms.TextBox()
        Me.tHV_FF = New System.Windows.Forms.TextBox()
        Me.tLV_BR = New System.Windows.Forms.TextBox()
        Me.tLV_BF = New System.Windows.Forms.TextBox()
        Me.tLV_BL = New System.Windows.Forms.TextBox()
        Me.tLV_FR = New System.Windows.Forms.TextBox()
        Me.tLV_FF = New System.Windows.Forms.TextBox()
        Me.rbFL = New System.Windows.Forms.RadioButton()
        Me.rbBF = New System.Windows.Forms.RadioButton()
        Me.rbBL = New System.Windows.Forms.RadioButton()
        Me.rbBR = New System.Windows.Forms.RadioButton()
        Me.rbFF = New System.Windows.Forms.RadioButton()
        Me.rbFR = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        CType(Me.PicLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMBus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TR_PicLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PicLV
        '
        Me.PicLV.Image = CType(resources.GetObject("PicLV.Image"), System.Drawing.Image)
        Me.PicLV.Location = New System.Drawing.Point(24, 263)
        Me.PicLV.Name = "PicLV"
        Me.PicLV.Size = New System.Drawing.Size(264, 183)
        Me.PicLV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLV.TabIndex = 0
        Me.PicLV.TabStop = False
        '
        'tLV_FL
        '
        Me.tLV_FL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tLV_FL.Enabled = False
        Me.tLV_FL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLV_FL.Location = New System.Drawing.Point(24, 204)
        Me.tLV_FL.Name = "tLV_FL"
        Me.tLV_FL.Size = New System.Drawing.Size(84, 44)
        Me.tLV_FL.TabIndex = 1
        Me.tLV_FL.Text = "48"
        Me.tLV_FL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tHV_FL
        '
        Me.tHV_FL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tHV_FL.Enabled = False
        Me.tHV_FL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHV_FL.Location = New System.Drawing.Point(325, 204)
        Me.tHV_FL.Name = "tHV_FL"
        Me.tHV_FL.Size = New System.Drawing.Size(84, 44)
        Me.tHV_FL.TabIndex = 3
        Me.tHV_FL.Text = "3"
        Me.tHV_FL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PicHV
        '
        Me.PicHV.Image = CType(resources.GetObject("PicHV.Image"), System.Drawing.Image)
        Me.PicHV.Location = New System.Drawing.Point(325, 263)
        Me.PicHV.Name = "PicHV"
        Me.PicHV.Size = New System.Drawing.Size(264, 183)
        Me.PicHV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHV.TabIndex = 2
        Me.PicHV.TabStop = False
        '
        'tBus_FL
        '
        Me.tBus_FL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tBus_FL.Enabled = False
        Me.tBus_FL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBus_FL.Location = New System.Drawing.Point(628, 204)
        Me.tBus_FL.Name = "tBus_FL"
        Me.tBus_FL.Size = New System.Drawing.Size(84, 44)
        Me.tBus_FL.TabIndex = 5
        Me.tBus_FL.Text = "1"
        Me.tBus_FL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PicBus
        '
        Me.PicBus.Image = CType(resources.GetObject("PicBus.Image"), System.Drawing.Image)
        Me.PicBus.Location = New System.Drawing.Point(628, 263)
        Me.PicBus.Name = "PicBus"
        Me.PicBus.Size = New System.Drawing.Size(264, 183)
        Me.PicBus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBus.TabIndex = 4
        Me.PicBus.TabStop = False
        '
        'tMBus_FL
        '
        Me.tMBus_FL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tMBus_FL.Enabled = False
        Me.tMBus_FL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMBus_FL.Location = New System.Drawing.Point(928, 204)
        Me.tMBus_FL.Name = "tMBus_FL"
        Me.tMBus_FL.Size = New System.Drawing.Size(84, 44)
        Me.tMBus_FL.TabIndex = 7
        Me.tMBus_FL.Text = "6"
        Me.tMBus_FL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PicMBus
        '
        Me.PicMBus.Image = CType(resources.GetObject("PicMBus.Image"), System.Drawing.Image)
        Me.PicMBus.Location = New System.Drawing.Point(928, 263)
        Me.PicMBus.Name = "PicMBus"
        Me.PicMBus.Size = New System.Drawing.Size(264, 183)
        Me.PicMBus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicMBus.TabIndex = 6
        Me.PicMBus.TabStop = False
        '
        'butReset
        '
        Me.butReset.BackColor = System.Drawing.Color.Gainsboro
        Me.butReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butReset.Location = New System.Drawing.Point(1327, 143)
        Me.butReset.Name = "butReset"
        Me.butReset.Size = New System.Drawing.Size(340, 77)
        Me.butReset.TabIndex = 11
        Me.butReset.Text = "RESET: Not for User.  Program will log and reset data at every 15 minute interval"
        Me.butReset.UseVisualStyleBackColor = False
        '
        'ListReport
        '
        Me.ListReport.BackColor = System.Drawing.Color.Gainsboro
        Me.ListReport.Font = New System.Drawing.Font("Courier New", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListReport.FormattingEnabled = True
        Me.ListReport.HorizontalScrollbar = True
        Me.ListReport.ItemHeight = 12
        Me.ListReport.Location = New System.Drawing.Point(6, 25)
        Me.ListReport.Name = "ListReport"
        Me.ListReport.Size = New System.Drawing.Size(614, 472)
        Me.ListReport.TabIndex = 12
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'tCurTime
        '
        Me.tCurTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tCurTime.Location = New System.Drawing.Point(1946, 36)
        Me.tCurTime.Name = "tCurTime"
        Me.tCurTime.Size = New System.Drawing.Size(352, 22)
        Me.tCurTime.TabIndex = 14
        '
        'Chart1
        '
        ChartArea4.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea4)
        Legend2.Enabled = False
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(1327, 226)
        Me.Chart1.Name = "Chart1"
        Series4.ChartArea = "ChartArea1"
        Series4.Legend = "Legend1"
        Series4.Name = "LV"
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(98, 116)
        Me.Chart1.TabIndex = 15
        Me.Chart1.Text = "Chart1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1250, 775)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1242, 743)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Traffic Counting: Site Information"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButSave)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.tTC_Direction)
        Me.GroupBox3.Controls.Add(Me.tTC_Road)
        Me.GroupBox3.Controls.Add(Me.butTC_GetFromGPS)
        Me.GroupBox3.Controls.Add(Me.tTC_DM)
        Me.GroupBox3.Controls.Add(Me.cmbSO)
        Me.GroupBox3.Controls.Add(Me.tTC_GPS)
        Me.GroupBox3.Controls.Add(Me.tTC_LM)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.tTC_Village)
        Me.GroupBox3.Controls.Add(Me.tTC_Operator)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.tTC_DOW)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.tTC_Date)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.tTC_Description)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.tTC_km)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1201, 218)
        Me.GroupBox3.TabIndex = 394
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Information"
        '
        'ButSave
        '
        Me.ButSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSave.Location = New System.Drawing.Point(987, 136)
        Me.ButSave.Name = "ButSave"
        Me.ButSave.Size = New System.Drawing.Size(161, 70)
        Me.ButSave.TabIndex = 394
        Me.ButSave.Text = "SAVE"
        Me.ButSave.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(522, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 393
        Me.Label2.Text = "Direction"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tTC_Direction
        '
        Me.tTC_Direction.BackColor = System.Drawing.Color.MintCream
        Me.tTC_Direction.Location = New System.Drawing.Point(656, 91)
        Me.tTC_Direction.Name = "tTC_Direction"
        Me.tTC_Direction.Size = New System.Drawing.Size(159, 26)
        Me.tTC_Direction.TabIndex = 392
        Me.tTC_Direction.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tTC_Road
        '
        Me.tTC_Road.BackColor = System.Drawing.Color.MintCream
        Me.tTC_Road.Location = New System.Drawing.Point(656, 25)
        Me.tTC_Road.Name = "tTC_Road"
        Me.tTC_Road.Size = New System.Drawing.Size(159, 26)
        Me.tTC_Road.TabIndex = 384
        Me.tTC_Road.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butTC_GetFromGPS
        '
        Me.butTC_GetFromGPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butTC_GetFromGPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butTC_GetFromGPS.Location = New System.Drawing.Point(656, 158)
        Me.butTC_GetFromGPS.Name = "butTC_GetFromGPS"
        Me.butTC_GetFromGPS.Size = New System.Drawing.Size(159, 37)
        Me.butTC_GetFromGPS.TabIndex = 371
        Me.butTC_GetFromGPS.TabStop = False
        Me.butTC_GetFromGPS.Text = "Get From GPS Receiver"
        Me.butTC_GetFromGPS.UseVisualStyleBackColor = False
        '
        'tTC_DM
        '
        Me.tTC_DM.BackColor = System.Drawing.Color.MintCream
        Me.tTC_DM.Location = New System.Drawing.Point(211, 25)
        Me.tTC_DM.Name = "tTC_DM"
        Me.tTC_DM.Size = New System.Drawing.Size(305, 26)
        Me.tTC_DM.TabIndex = 372
        Me.tTC_DM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbSO
        '
        Me.cmbSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbSO.FormattingEnabled = True
        Me.cmbSO.ItemHeight = 19
        Me.cmbSO.Items.AddRange(New Object() {"N to S", "S to N", "W to E", "E to W", "NW to SE", "SE to NW", "NE to SW", "SW to NE"})
        Me.cmbSO.Location = New System.Drawing.Point(812, 91)
        Me.cmbSO.Name = "cmbSO"
        Me.cmbSO.Size = New System.Drawing.Size(97, 137)
        Me.cmbSO.TabIndex = 363
        Me.cmbSO.Visible = False
        '
        'tTC_GPS
        '
        Me.tTC_GPS.BackColor = System.Drawing.Color.MintCream
        Me.tTC_GPS.Location = New System.Drawing.Point(656, 123)
        Me.tTC_GPS.Name = "tTC_GPS"
        Me.tTC_GPS.Size = New System.Drawing.Size(159, 26)
        Me.tTC_GPS.TabIndex = 391
        Me.tTC_GPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tTC_LM
        '
        Me.tTC_LM.BackColor = System.Drawing.Color.MintCream
        Me.tTC_LM.Location = New System.Drawing.Point(211, 58)
        Me.tTC_LM.Name = "tTC_LM"
        Me.tTC_LM.Size = New System.Drawing.Size(305, 26)
        Me.tTC_LM.TabIndex = 373
        Me.tTC_LM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(550, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 24)
        Me.Label1.TabIndex = 390
        Me.Label1.Text = "GPS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tTC_Village
        '
        Me.tTC_Village.BackColor = System.Drawing.Color.MintCream
        Me.tTC_Village.Location = New System.Drawing.Point(211, 91)
        Me.tTC_Village.Name = "tTC_Village"
        Me.tTC_Village.Size = New System.Drawing.Size(305, 26)
        Me.tTC_Village.TabIndex = 374
        Me.tTC_Village.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tTC_Operator
        '
        Me.tTC_Operator.BackColor = System.Drawing.Color.MintCream
        Me.tTC_Operator.Location = New System.Drawing.Point(987, 91)
        Me.tTC_Operator.Name = "tTC_Operator"
        Me.tTC_Operator.Size = New System.Drawing.Size(159, 26)
        Me.tTC_Operator.TabIndex = 389
        Me.tTC_Operator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 24)
        Me.Label3.TabIndex = 375
        Me.Label3.Text = "District Municipality"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tTC_DOW
        '
        Me.tTC_DOW.BackColor = System.Drawing.Color.MintCream
        Me.tTC_DOW.Enabled = False
        Me.tTC_DOW.Location = New System.Drawing.Point(987, 58)
        Me.tTC_DOW.Name = "tTC_DOW"
        Me.tTC_DOW.Size = New System.Drawing.Size(159, 26)
        Me.tTC_DOW.TabIndex = 388
        Me.tTC_DOW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 24)
        Me.Label4.TabIndex = 376
        Me.Label4.Text = "Local Municipality"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tTC_Date
        '
        Me.tTC_Date.BackColor = System.Drawing.Color.MintCream
        Me.tTC_Date.Enabled = False
        Me.tTC_Date.Location = New System.Drawing.Point(987, 25)
        Me.tTC_Date.Name = "tTC_Date"
        Me.tTC_Date.Size = New System.Drawing.Size(159, 26)
        Me.tTC_Date.TabIndex = 387
        Me.tTC_Date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 24)
        Me.Label5.TabIndex = 377
        Me.Label5.Text = "Village"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tTC_Description
        '
        Me.tTC_Description.BackColor = System.Drawing.Color.MintCream
        Me.tTC_Description.Location = New System.Drawing.Point(211, 123)
        Me.tTC_Description.Multiline = True
        Me.tTC_Description.Name = "tTC_Description"
        Me.tTC_Description.Size = New System.Drawing.Size(305, 83)
        Me.tTC_Description.TabIndex = 386
        Me.tTC_Description.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(536, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 24)
        Me.Label6.TabIndex = 378
        Me.Label6.Text = "Road"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tTC_km
        '
        Me.tTC_km.BackColor = System.Drawing.Color.MintCream
        Me.tTC_km.Location = New System.Drawing.Point(656, 58)
        Me.tTC_km.Name = "tTC_km"
        Me.tTC_km.Size = New System.Drawing.Size(159, 26)
        Me.tTC_km.TabIndex = 385
        Me.tTC_km.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(508, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 24)
        Me.Label7.TabIndex = 379
        Me.Label7.Text = "km Position"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(188, 24)
        Me.Label8.TabIndex = 380
        Me.Label8.Text = "Description"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(846, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 24)
        Me.Label11.TabIndex = 383
        Me.Label11.Text = "Operator"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(846, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 24)
        Me.Label9.TabIndex = 381
        Me.Label9.Text = "Date"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(846, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 24)
        Me.Label10.TabIndex = 382
        Me.Label10.Text = "Day of Week"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListReport)
        Me.GroupBox2.Location = New System.Drawing.Point(585, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(626, 503)
        Me.GroupBox2.TabIndex = 393
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Report"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TR_PicLocation)
        Me.GroupBox1.Controls.Add(Me.butTR_GetSketch)
        Me.GroupBox1.Controls.Add(Me.butTR_GetSketch_Clip)
        Me.GroupBox1.Controls.Add(Me.butPaintTR)
        Me.GroupBox1.Controls.Add(Me.butClearTRPic)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(516, 508)
        Me.GroupBox1.TabIndex = 392
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location Sketch"
        '
        'TR_PicLocation
        '
        Me.TR_PicLocation.BackColor = System.Drawing.Color.MintCream
        Me.TR_PicLocation.Location = New System.Drawing.Point(17, 83)
        Me.TR_PicLocation.Name = "TR_PicLocation"
        Me.TR_PicLocation.Size = New System.Drawing.Size(480, 419)
        Me.TR_PicLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TR_PicLocation.TabIndex = 13
        Me.TR_PicLocation.TabStop = False
        '
        'butTR_GetSketch
        '
        Me.butTR_GetSketch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butTR_GetSketch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butTR_GetSketch.Location = New System.Drawing.Point(137, 36)
        Me.butTR_GetSketch.Name = "butTR_GetSketch"
        Me.butTR_GetSketch.Size = New System.Drawing.Size(83, 35)
        Me.butTR_GetSketch.TabIndex = 368
        Me.butTR_GetSketch.TabStop = False
        Me.butTR_GetSketch.Text = "Get Sketch (File)"
        Me.butTR_GetSketch.UseVisualStyleBackColor = False
        '
        'butTR_GetSketch_Clip
        '
        Me.butTR_GetSketch_Clip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butTR_GetSketch_Clip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butTR_GetSketch_Clip.Location = New System.Drawing.Point(17, 35)
        Me.butTR_GetSketch_Clip.Name = "butTR_GetSketch_Clip"
        Me.butTR_GetSketch_Clip.Size = New System.Drawing.Size(100, 36)
        Me.butTR_GetSketch_Clip.TabIndex = 367
        Me.butTR_GetSketch_Clip.TabStop = False
        Me.butTR_GetSketch_Clip.Text = "Get Sketch (Clipboard)"
        Me.butTR_GetSketch_Clip.UseVisualStyleBackColor = False
        '
        'butPaintTR
        '
        Me.butPaintTR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butPaintTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butPaintTR.Location = New System.Drawing.Point(330, 36)
        Me.butPaintTR.Name = "butPaintTR"
        Me.butPaintTR.Size = New System.Drawing.Size(74, 35)
        Me.butPaintTR.TabIndex = 369
        Me.butPaintTR.TabStop = False
        Me.butPaintTR.Text = "Paint"
        Me.butPaintTR.UseVisualStyleBackColor = False
        '
        'butClearTRPic
        '
        Me.butClearTRPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butClearTRPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClearTRPic.Location = New System.Drawing.Point(421, 36)
        Me.butClearTRPic.Name = "butClearTRPic"
        Me.butClearTRPic.Size = New System.Drawing.Size(76, 35)
        Me.butClearTRPic.TabIndex = 370
        Me.butClearTRPic.TabStop = False
        Me.butClearTRPic.Text = "CLEAR"
        Me.butClearTRPic.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage2.Controls.Add(Me.tMBus_BR)
        Me.TabPage2.Controls.Add(Me.tMBus_BF)
        Me.TabPage2.Controls.Add(Me.tMBus_BL)
        Me.TabPage2.Controls.Add(Me.tMBus_FR)
        Me.TabPage2.Controls.Add(Me.tMBus_FF)
        Me.TabPage2.Controls.Add(Me.tBus_BR)
        Me.TabPage2.Controls.Add(Me.tBus_BF)
        Me.TabPage2.Controls.Add(Me.tBus_BL)
        Me.TabPage2.Controls.Add(Me.tBus_FR)
        Me.TabPage2.Controls.Add(Me.tBus_FF)
        Me.TabPage2.Controls.Add(Me.tHV_BR)
        Me.TabPage2.Controls.Add(Me.tHV_BF)
        Me.TabPage2.Controls.Add(Me.tHV_BL)
        Me.TabPage2.Controls.Add(Me.tHV_FR)
        Me.TabPage2.Controls.Add(Me.tHV_FF)
        Me.TabPage2.Controls.Add(Me.tLV_BR)
        Me.TabPage2.Controls.Add(Me.tLV_BF)
        Me.TabPage2.Controls.Add(Me.tLV_BL)
        Me.TabPage2.Controls.Add(Me.tLV_FR)
        Me.TabPage2.Controls.Add(Me.tLV_FF)
        Me.TabPage2.Controls.Add(Me.rbFL)
        Me.TabPage2.Controls.Add(Me.rbBF)
        Me.TabPage2.Controls.Add(Me.rbBL)
        Me.TabPage2.Controls.Add(Me.rbBR)
        Me.TabPage2.Controls.Add(Me.rbFF)
        Me.TabPage2.Controls.Add(Me.rbFR)
        Me.TabPage2.Controls.Add(Me.tLV_FL)
        Me.TabPage2.Controls.Add(Me.PicLV)
        Me.TabPage2.Controls.Add(Me.tBus_FL)
        Me.TabPage2.Controls.Add(Me.PicHV)
        Me.TabPage2.Controls.Add(Me.PicMBus)
        Me.TabPage2.Controls.Add(Me.tMBus_FL)
        Me.TabPage2.Controls.Add(Me.tHV_FL)
        Me.TabPage2.Controls.Add(Me.PicBus)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1242, 743)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Traffic Counting: Counting"
        '
        'tMBus_BR
        '
        Me.tMBus_BR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tMBus_BR.Enabled = False
        Me.tMBus_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMBus_BR.Location = New System.Drawing.Point(1108, 463)
        Me.tMBus_BR.Name = "tMBus_BR"
        Me.tMBus_BR.Size = New System.Drawing.Size(84, 44)
        Me.tMBus_BR.TabIndex = 35
        Me.tMBus_BR.Text = "6"
        Me.tMBus_BR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMBus_BF
        '
        Me.tMBus_BF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tMBus_BF.Enabled = False
        Me.tMBus_BF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMBus_BF.Location = New System.Drawing.Point(1018, 463)
        Me.tMBus_BF.Name = "tMBus_BF"
        Me.tMBus_BF.Size = New System.Drawing.Size(84, 44)
        Me.tMBus_BF.TabIndex = 34
        Me.tMBus_BF.Text = "6"
        Me.tMBus_BF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMBus_BL
        '
        Me.tMBus_BL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tMBus_BL.Enabled = False
        Me.tMBus_BL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMBus_BL.Location = New System.Drawing.Point(928, 463)
        Me.tMBus_BL.Name = "tMBus_BL"
        Me.tMBus_BL.Size = New System.Drawing.Size(84, 44)
        Me.tMBus_BL.TabIndex = 33
        Me.tMBus_BL.Text = "6"
        Me.tMBus_BL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMBus_FR
        '
        Me.tMBus_FR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tMBus_FR.Enabled = False
        Me.tMBus_FR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMBus_FR.Location = New System.Drawing.Point(1108, 204)
        Me.tMBus_FR.Name = "tMBus_FR"
        Me.tMBus_FR.Size = New System.Drawing.Size(84, 44)
        Me.tMBus_FR.TabIndex = 32
        Me.tMBus_FR.Text = "6"
        Me.tMBus_FR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tMBus_FF
        '
        Me.tMBus_FF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tMBus_FF.Enabled = False
        Me.tMBus_FF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMBus_FF.Location = New System.Drawing.Point(1018, 204)
        Me.tMBus_FF.Name = "tMBus_FF"
        Me.tMBus_FF.Size = New System.Drawing.Size(84, 44)
        Me.tMBus_FF.TabIndex = 31
        Me.tMBus_FF.Text = "6"
        Me.tMBus_FF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tBus_BR
        '
        Me.tBus_BR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tBus_BR.Enabled = False
        Me.tBus_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBus_BR.Location = New System.Drawing.Point(808, 463)
        Me.tBus_BR.Name = "tBus_BR"
        Me.tBus_BR.Size = New System.Drawing.Size(84, 44)
        Me.tBus_BR.TabIndex = 30
        Me.tBus_BR.Text = "1"
        Me.tBus_BR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tBus_BF
        '
        Me.tBus_BF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tBus_BF.Enabled = False
        Me.tBus_BF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBus_BF.Location = New System.Drawing.Point(718, 463)
        Me.tBus_BF.Name = "tBus_BF"
        Me.tBus_BF.Size = New System.Drawing.Size(84, 44)
        Me.tBus_BF.TabIndex = 29
        Me.tBus_BF.Text = "1"
        Me.tBus_BF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tBus_BL
        '
        Me.tBus_BL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tBus_BL.Enabled = False
        Me.tBus_BL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBus_BL.Location = New System.Drawing.Point(628, 463)
        Me.tBus_BL.Name = "tBus_BL"
        Me.tBus_BL.Size = New System.Drawing.Size(84, 44)
        Me.tBus_BL.TabIndex = 28
        Me.tBus_BL.Text = "1"
        Me.tBus_BL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tBus_FR
        '
        Me.tBus_FR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tBus_FR.Enabled = False
        Me.tBus_FR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBus_FR.Location = New System.Drawing.Point(808, 204)
        Me.tBus_FR.Name = "tBus_FR"
        Me.tBus_FR.Size = New System.Drawing.Size(84, 44)
        Me.tBus_FR.TabIndex = 27
        Me.tBus_FR.Text = "1"
        Me.tBus_FR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tBus_FF
        '
        Me.tBus_FF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tBus_FF.Enabled = False
        Me.tBus_FF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBus_FF.Location = New System.Drawing.Point(718, 204)
        Me.tBus_FF.Name = "tBus_FF"
        Me.tBus_FF.Size = New System.Drawing.Size(84, 44)
        Me.tBus_FF.TabIndex = 26
        Me.tBus_FF.Text = "1"
        Me.tBus_FF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tHV_BR
        '
        Me.tHV_BR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tHV_BR.Enabled = False
        Me.tHV_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHV_BR.Location = New System.Drawing.Point(505, 463)
        Me.tHV_BR.Name = "tHV_BR"
        Me.tHV_BR.Size = New System.Drawing.Size(84, 44)
        Me.tHV_BR.TabIndex = 25
        Me.tHV_BR.Text = "3"
        Me.tHV_BR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tHV_BF
        '
        Me.tHV_BF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tHV_BF.Enabled = False
        Me.tHV_BF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHV_BF.Location = New System.Drawing.Point(415, 463)
        Me.tHV_BF.Name = "tHV_BF"
        Me.tHV_BF.Size = New System.Drawing.Size(84, 44)
        Me.tHV_BF.TabIndex = 24
        Me.tHV_BF.Text = "3"
        Me.tHV_BF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tHV_BL
        '
        Me.tHV_BL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tHV_BL.Enabled = False
        Me.tHV_BL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHV_BL.Location = New System.Drawing.Point(325, 463)
        Me.tHV_BL.Name = "tHV_BL"
        Me.tHV_BL.Size = New System.Drawing.Size(84, 44)
        Me.tHV_BL.TabIndex = 23
        Me.tHV_BL.Text = "3"
        Me.tHV_BL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tHV_FR
        '
        Me.tHV_FR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tHV_FR.Enabled = False
        Me.tHV_FR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHV_FR.Location = New System.Drawing.Point(505, 204)
        Me.tHV_FR.Name = "tHV_FR"
        Me.tHV_FR.Size = New System.Drawing.Size(84, 44)
        Me.tHV_FR.TabIndex = 22
        Me.tHV_FR.Text = "3"
        Me.tHV_FR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tHV_FF
        '
        Me.tHV_FF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tHV_FF.Enabled = False
        Me.tHV_FF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHV_FF.Location = New System.Drawing.Point(415, 204)
        Me.tHV_FF.Name = "tHV_FF"
        Me.tHV_FF.Size = New System.Drawing.Size(84, 44)
        Me.tHV_FF.TabIndex = 21
        Me.tHV_FF.Text = "3"
        Me.tHV_FF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLV_BR
        '
        Me.tLV_BR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tLV_BR.Enabled = False
        Me.tLV_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLV_BR.Location = New System.Drawing.Point(204, 463)
        Me.tLV_BR.Name = "tLV_BR"
        Me.tLV_BR.Size = New System.Drawing.Size(84, 44)
        Me.tLV_BR.TabIndex = 20
        Me.tLV_BR.Text = "48"
        Me.tLV_BR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLV_BF
        '
        Me.tLV_BF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tLV_BF.Enabled = False
        Me.tLV_BF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLV_BF.Location = New System.Drawing.Point(114, 463)
        Me.tLV_BF.Name = "tLV_BF"
        Me.tLV_BF.Size = New System.Drawing.Size(84, 44)
        Me.tLV_BF.TabIndex = 19
        Me.tLV_BF.Text = "48"
        Me.tLV_BF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLV_BL
        '
        Me.tLV_BL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tLV_BL.Enabled = False
        Me.tLV_BL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLV_BL.Location = New System.Drawing.Point(24, 463)
        Me.tLV_BL.Name = "tLV_BL"
        Me.tLV_BL.Size = New System.Drawing.Size(84, 44)
        Me.tLV_BL.TabIndex = 18
        Me.tLV_BL.Text = "48"
        Me.tLV_BL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLV_FR
        '
        Me.tLV_FR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tLV_FR.Enabled = False
        Me.tLV_FR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLV_FR.Location = New System.Drawing.Point(204, 204)
        Me.tLV_FR.Name = "tLV_FR"
        Me.tLV_FR.Size = New System.Drawing.Size(84, 44)
        Me.tLV_FR.TabIndex = 17
        Me.tLV_FR.Text = "48"
        Me.tLV_FR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tLV_FF
        '
        Me.tLV_FF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tLV_FF.Enabled = False
        Me.tLV_FF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLV_FF.Location = New System.Drawing.Point(114, 204)
        Me.tLV_FF.Name = "tLV_FF"
        Me.tLV_FF.Size = New System.Drawing.Size(84, 44)
        Me.tLV_FF.TabIndex = 16
        Me.tLV_FF.Text = "48"
        Me.tLV_FF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbFL
        '
        Me.rbFL.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFL.AutoSize = True
        Me.rbFL.BackColor = System.Drawing.Color.White
        Me.rbFL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbFL.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFL.Image = CType(resources.GetObject("rbFL.Image"), System.Drawing.Image)
        Me.rbFL.Location = New System.Drawing.Point(439, 29)
        Me.rbFL.Name = "rbFL"
        Me.rbFL.Size = New System.Drawing.Size(84, 121)
        Me.rbFL.TabIndex = 15
        Me.rbFL.Text = " "
        Me.rbFL.UseVisualStyleBackColor = False
        '
        'rbBF
        '
        Me.rbBF.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBF.AutoSize = True
        Me.rbBF.BackColor = System.Drawing.Color.White
        Me.rbBF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbBF.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBF.Image = CType(resources.GetObject("rbBF.Image"), System.Drawing.Image)
        Me.rbBF.Location = New System.Drawing.Point(569, 565)
        Me.rbBF.Name = "rbBF"
        Me.rbBF.Size = New System.Drawing.Size(84, 121)
        Me.rbBF.TabIndex = 14
        Me.rbBF.Text = " "
        Me.rbBF.UseVisualStyleBackColor = False
        '
        'rbBL
        '
        Me.rbBL.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBL.AutoSize = True
        Me.rbBL.BackColor = System.Drawing.Color.White
        Me.rbBL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbBL.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBL.Image = CType(resources.GetObject("rbBL.Image"), System.Drawing.Image)
        Me.rbBL.Location = New System.Drawing.Point(439, 565)
        Me.rbBL.Name = "rbBL"
        Me.rbBL.Size = New System.Drawing.Size(84, 121)
        Me.rbBL.TabIndex = 13
        Me.rbBL.Text = " "
        Me.rbBL.UseVisualStyleBackColor = False
        '
        'rbBR
        '
        Me.rbBR.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBR.AutoSize = True
        Me.rbBR.BackColor = System.Drawing.Color.White
        Me.rbBR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbBR.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBR.Image = CType(resources.GetObject("rbBR.Image"), System.Drawing.Image)
        Me.rbBR.Location = New System.Drawing.Point(698, 565)
        Me.rbBR.Name = "rbBR"
        Me.rbBR.Size = New System.Drawing.Size(84, 121)
        Me.rbBR.TabIndex = 12
        Me.rbBR.Text = " "
        Me.rbBR.UseVisualStyleBackColor = False
        '
        'rbFF
        '
        Me.rbFF.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFF.AutoSize = True
        Me.rbFF.BackColor = System.Drawing.Color.White
        Me.rbFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbFF.Checked = True
        Me.rbFF.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFF.Image = CType(resources.GetObject("rbFF.Image"), System.Drawing.Image)
        Me.rbFF.Location = New System.Drawing.Point(569, 29)
        Me.rbFF.Name = "rbFF"
        Me.rbFF.Size = New System.Drawing.Size(84, 121)
        Me.rbFF.TabIndex = 11
        Me.rbFF.TabStop = True
        Me.rbFF.Text = " "
        Me.rbFF.UseVisualStyleBackColor = False
        '
        'rbFR
        '
        Me.rbFR.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFR.AutoSize = True
        Me.rbFR.BackColor = System.Drawing.Color.White
        Me.rbFR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbFR.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFR.Image = CType(resources.GetObject("rbFR.Image"), System.Drawing.Image)
        Me.rbFR.Location = New System.Drawing.Point(698, 29)
        Me.rbFR.Name = "rbFR"
        Me.rbFR.Size = New System.Drawing.Size(84, 121)
        Me.rbFR.TabIndex = 9
        Me.rbFR.Text = " "
        Me.rbFR.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1242, 743)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Traffic Counting: Graphs"
        '
        'fQUARETRA8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1271, 794)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.tCurTime)
        Me.Controls.Add(Me.butReset)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fQUARETRA8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QUARETRA8: Traffic Counting:  DM: VHEMBE:  LM: Makhado  "
        CType(Me.PicLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMBus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TR_PicLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicLV As System.Windows.Forms.PictureBox
    Friend WithEvents tLV_FL As System.Windows.Forms.TextBox
    Friend WithEvents tHV_FL As System.Windows.Forms.TextBox
    Friend WithEvents PicHV As System.Windows.Forms.PictureBox
    Friend WithEvents tBus_FL As System.Windows.Forms.TextBox
    Friend WithEvents PicBus As System.Windows.Forms.PictureBox
    Friend WithEvents tMBus_FL As System.Windows.Forms.TextBox
    Friend WithEvents PicMBus As System.Windows.Forms.PictureBox
    Friend WithEvents butReset As System.Windows.Forms.Button
    Friend WithEvents ListReport As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tCurTime As System.Windows.Forms.TextBox
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents rbBF As System.Windows.Forms.RadioButton
    Friend WithEvents rbBL As System.Windows.Forms.RadioButton
    Friend WithEvents rbBR As System.Windows.Forms.RadioButton
    Friend WithEvents rbFF As System.Windows.Forms.RadioButton
    Friend WithEvents rbFR As System.Windows.Forms.RadioButton
    Friend WithEvents rbFL As System.Windows.Forms.RadioButton
    Friend WithEvents tLV_BR As System.Windows.Forms.TextBox
    Friend WithEvents tLV_BF As System.Windows.Forms.TextBox
    Friend WithEvents tLV_BL As System.Windows.Forms.TextBox
    Friend WithEvents tLV_FR As System.Windows.Forms.TextBox
    Friend WithEvents tLV_FF As System.Windows.Forms.TextBox
    Friend WithEvents tMBus_FF As System.Windows.Forms.TextBox
    Friend WithEvents tBus_BR As System.Windows.Forms.TextBox
    Friend WithEvents tBus_BF As System.Windows.Forms.TextBox
    Friend WithEvents tBus_BL As System.Windows.Forms.TextBox
    Friend WithEvents tBus_FR As System.Windows.Forms.TextBox
    Friend WithEvents tBus_FF As System.Windows.Forms.TextBox
    Friend WithEvents tHV_BR As System.Windows.Forms.TextBox
    Friend WithEvents tHV_BF As System.Windows.Forms.TextBox
    Friend WithEvents tHV_BL As System.Windows.Forms.TextBox
    Friend WithEvents tHV_FR As System.Windows.Forms.TextBox
    Friend WithEvents tHV_FF As System.Windows.Forms.TextBox
    Friend WithEvents tMBus_BR As System.Windows.Forms.TextBox
    Friend WithEvents tMBus_BF As System.Windows.Forms.TextBox
    Friend WithEvents tMBus_BL As System.Windows.Forms.TextBox
    Friend WithEvents tMBus_FR As System.Windows.Forms.TextBox
    Friend WithEvents TR_PicLocation As System.Windows.Forms.PictureBox
    Friend WithEvents cmbSO As System.Windows.Forms.ListBox
    Friend WithEvents butClearTRPic As System.Windows.Forms.Button
    Friend WithEvents butPaintTR As System.Windows.Forms.Button
    Friend WithEvents butTR_GetSketch_Clip As System.Windows.Forms.Button
    Friend WithEvents butTR_GetSketch As System.Windows.Forms.Button
    Friend WithEvents butTC_GetFromGPS As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tTC_Road As System.Windows.Forms.TextBox
    Friend WithEvents tTC_DM As System.Windows.Forms.TextBox
    Friend WithEvents tTC_GPS As System.Windows.Forms.TextBox
    Friend WithEvents tTC_LM As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tTC_Village As System.Windows.Forms.TextBox
    Friend WithEvents tTC_Operator As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tTC_DOW As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tTC_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tTC_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tTC_km As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tTC_Direction As System.Windows.Forms.TextBox
    Friend WithEvents ButSave As System.Windows.Forms.Button
End Class
