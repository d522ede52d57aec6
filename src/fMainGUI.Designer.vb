Partial Class fMainGUI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMainGUI))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.butPreviousScale = New System.Windows.Forms.Button()
        Me.butInitialScale = New System.Windows.Forms.Button()
        Me.butZoomIn = New System.Windows.Forms.Button()
        Me.butZoomOut = New System.Windows.Forms.Button()
        Me.butPan = New System.Windows.Forms.Button()
        Me.butCentreGPS = New System.Windows.Forms.Button()
        Me.butSelectLink = New System.Windows.Forms.Button()
        Me.butNewLink = New System.Windows.Forms.Button()
        Me.butMarkNA = New System.Windows.Forms.Button()
        Me.butSetup = New System.Windows.Forms.Button()
        Me.butRedraw = New System.Windows.Forms.Button()
        Me.butDone = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LSelectedLink = New System.Windows.Forms.Label()
        Me.labGPSLat = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListXY = New System.Windows.Forms.ListBox()
        Me.labMousePosition = New System.Windows.Forms.Label()
        Me.labScale = New System.Windows.Forms.Label()
        Me.labLatLon = New System.Windows.Forms.Label()
        Me.butLB = New System.Windows.Forms.Button()
        Me.butLR = New System.Windows.Forms.Button()
        Me.butLBrown = New System.Windows.Forms.Button()
        Me.butLY = New System.Windows.Forms.Button()
        Me.butBLGreen = New System.Windows.Forms.Button()
        Me.butLGreen = New System.Windows.Forms.Button()
        Me.butDR = New System.Windows.Forms.Button()
        Me.butDBrown = New System.Windows.Forms.Button()
        Me.butDY = New System.Windows.Forms.Button()
        Me.butBDGreen = New System.Windows.Forms.Button()
        Me.butDGreen = New System.Windows.Forms.Button()
        Me.butDB = New System.Windows.Forms.Button()
        Me.LFont14 = New System.Windows.Forms.Label()
        Me.LFont10 = New System.Windows.Forms.Label()
        Me.LFont12 = New System.Windows.Forms.Label()
        Me.LFont16 = New System.Windows.Forms.Label()
        Me.LFont08 = New System.Windows.Forms.Label()
        Me.cLinkLabels = New System.Windows.Forms.CheckBox()
        Me.butFit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labLM = New System.Windows.Forms.Label()
        Me.cShowGrid = New System.Windows.Forms.CheckBox()
        Me.ListLinks = New System.Windows.Forms.ListBox()
        Me.butShpFile = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.butUpdateStatus = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cBorders = New System.Windows.Forms.CheckBox()
        Me.cNRoads = New System.Windows.Forms.CheckBox()
        Me.cRALRoads = New System.Windows.Forms.CheckBox()
        Me.cPlaces = New System.Windows.Forms.CheckBox()
        Me.boxSetup = New System.Windows.Forms.GroupBox()
        Me.cmboLM = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cshpLinks = New System.Windows.Forms.CheckBox()
        Me.cshpPlaces = New System.Windows.Forms.CheckBox()
        Me.cshpRALRoads = New System.Windows.Forms.CheckBox()
        Me.cshpNRoads = New System.Windows.Forms.CheckBox()
        Me.cshpLMBorders = New System.Windows.Forms.CheckBox()
        Me.labshpLinks = New System.Windows.Forms.Label()
        Me.labshpPlaces = New System.Windows.Forms.Label()
        Me.labshpRALRoads = New System.Windows.Forms.Label()
        Me.labshpNRoads = New System.Windows.Forms.Label()
        Me.labshpLMBorders = New System.Windows.Forms.Label()
        Me.tShpLinks = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tShpDirectory = New System.Windows.Forms.TextBox()
        Me.labDirectory = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tShpPlaces = New System.Windows.Forms.TextBox()
        Me.tShpRALRoads = New System.Windows.Forms.TextBox()
        Me.tShpNRoads = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tShpLMBorders = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmboDistrict = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.butCloseSetupBox = New System.Windows.Forms.Button()
        Me.cmboLM0 = New System.Windows.Forms.ComboBox()
        Me.labDistrict = New System.Windows.Forms.Label()
        Me.butSelectPlace = New System.Windows.Forms.Button()
        Me.ListPlaces = New System.Windows.Forms.ListBox()
        Me.ListLM = New System.Windows.Forms.ListBox()
        Me.ListNRoads = New System.Windows.Forms.ListBox()
        Me.ListRAL = New System.Windows.Forms.ListBox()
        Me.cBordersL = New System.Windows.Forms.CheckBox()
        Me.cNRoadsL = New System.Windows.Forms.CheckBox()
        Me.cPlacesL = New System.Windows.Forms.CheckBox()
        Me.cRALRoadsL = New System.Windows.Forms.CheckBox()
        Me.LSelectedPlace = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListStatus = New System.Windows.Forms.ListBox()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.wAddLink = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tAddVillage = New System.Windows.Forms.TextBox()
        Me.rbQUARETRA12 = New System.Windows.Forms.RadioButton()
        Me.rbQUARETRA9 = New System.Windows.Forms.RadioButton()
        Me.tLatLonEnd = New System.Windows.Forms.TextBox()
        Me.tLatLonStart = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tCurrentLM = New System.Windows.Forms.TextBox()
        Me.tCurrentDistrict = New System.Windows.Forms.TextBox()
        Me.lAddLink_Name = New System.Windows.Forms.Label()
        Me.butAddLink = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tAddLink_Link = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tAddLink_Road = New System.Windows.Forms.TextBox()
        Me.butClosewAddLink = New System.Windows.Forms.Button()
        Me.ListVillages = New System.Windows.Forms.ListBox()
        Me.labClickEnd = New System.Windows.Forms.Label()
        Me.labGPSLon = New System.Windows.Forms.Label()
        Me.wMarkNA = New System.Windows.Forms.GroupBox()
        Me.lnaVillage = New System.Windows.Forms.Label()
        Me.tnaVillage = New System.Windows.Forms.TextBox()
        Me.rbConstruction = New System.Windows.Forms.RadioButton()
        Me.rbNA = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tCurrentLM1 = New System.Windows.Forms.TextBox()
        Me.tCurrentDistrict1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.butMarkNAOK = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tNALink = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tNARoad = New System.Windows.Forms.TextBox()
        Me.butClosewMarkNA = New System.Windows.Forms.Button()
        Me.LabClickStart = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.labReadshp = New System.Windows.Forms.Label()
        Me.labStatus = New System.Windows.Forms.Label()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.L1 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.ListLinksdup = New System.Windows.Forms.ListBox()
        Me.cUseBin = New System.Windows.Forms.CheckBox()
        Me.labLMs = New System.Windows.Forms.Label()
        Me.ListStatusNew = New System.Windows.Forms.ListBox()
        Me.ListBMSLinks = New System.Windows.Forms.ListBox()
        Me.tListLinks = New System.Windows.Forms.TextBox()
        Me.tListBMSLinks = New System.Windows.Forms.TextBox()
        Me.labLatLon1 = New System.Windows.Forms.Label()
        Me.cBridges = New System.Windows.Forms.CheckBox()
        Me.cMC = New System.Windows.Forms.CheckBox()
        Me.cLC = New System.Windows.Forms.CheckBox()
        Me.cLCLabels = New System.Windows.Forms.CheckBox()
        Me.cMCLabels = New System.Windows.Forms.CheckBox()
        Me.cBridgesLabels = New System.Windows.Forms.CheckBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.PictureBox2BMS = New System.Windows.Forms.PictureBox()
        Me.PicPad = New System.Windows.Forms.PictureBox()
        Me.labGPSPos = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PicGPS = New System.Windows.Forms.PictureBox()
        Me.boxSetup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.wAddLink.SuspendLayout()
        Me.wMarkNA.SuspendLayout()
        CType(Me.PictureBox2BMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1428, 65)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 27)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "READ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(1310, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(225, 56)
        Me.ListBox1.TabIndex = 2
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(1282, 4)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(225, 69)
        Me.ListBox2.TabIndex = 3
        '
        'butPreviousScale
        '
        Me.butPreviousScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butPreviousScale.Enabled = False
        Me.butPreviousScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butPreviousScale.Location = New System.Drawing.Point(1118, 223)
        Me.butPreviousScale.Name = "butPreviousScale"
        Me.butPreviousScale.Size = New System.Drawing.Size(123, 52)
        Me.butPreviousScale.TabIndex = 5
        Me.butPreviousScale.Text = "Previous Scale"
        Me.butPreviousScale.UseVisualStyleBackColor = False
        '
        'butInitialScale
        '
        Me.butInitialScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butInitialScale.Enabled = False
        Me.butInitialScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butInitialScale.Location = New System.Drawing.Point(955, 224)
        Me.butInitialScale.Name = "butInitialScale"
        Me.butInitialScale.Size = New System.Drawing.Size(123, 51)
        Me.butInitialScale.TabIndex = 6
        Me.butInitialScale.Text = "Initial Scale"
        Me.butInitialScale.UseVisualStyleBackColor = False
        '
        'butZoomIn
        '
        Me.butZoomIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butZoomIn.Enabled = False
        Me.butZoomIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butZoomIn.Location = New System.Drawing.Point(956, 281)
        Me.butZoomIn.Name = "butZoomIn"
        Me.butZoomIn.Size = New System.Drawing.Size(123, 49)
        Me.butZoomIn.TabIndex = 8
        Me.butZoomIn.Text = "Zoom In"
        Me.butZoomIn.UseVisualStyleBackColor = False
        '
        'butZoomOut
        '
        Me.butZoomOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butZoomOut.Enabled = False
        Me.butZoomOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butZoomOut.Location = New System.Drawing.Point(1118, 281)
        Me.butZoomOut.Name = "butZoomOut"
        Me.butZoomOut.Size = New System.Drawing.Size(123, 49)
        Me.butZoomOut.TabIndex = 7
        Me.butZoomOut.Text = "Zoom Out"
        Me.butZoomOut.UseVisualStyleBackColor = False
        '
        'butPan
        '
        Me.butPan.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butPan.Enabled = False
        Me.butPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butPan.Location = New System.Drawing.Point(955, 336)
        Me.butPan.Name = "butPan"
        Me.butPan.Size = New System.Drawing.Size(123, 49)
        Me.butPan.TabIndex = 10
        Me.butPan.Text = "Pan"
        Me.butPan.UseVisualStyleBackColor = False
        '
        'butCentreGPS
        '
        Me.butCentreGPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butCentreGPS.Enabled = False
        Me.butCentreGPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butCentreGPS.Location = New System.Drawing.Point(956, 632)
        Me.butCentreGPS.Name = "butCentreGPS"
        Me.butCentreGPS.Size = New System.Drawing.Size(123, 49)
        Me.butCentreGPS.TabIndex = 9
        Me.butCentreGPS.Text = "Center GPS"
        Me.butCentreGPS.UseVisualStyleBackColor = False
        '
        'butSelectLink
        '
        Me.butSelectLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butSelectLink.Enabled = False
        Me.butSelectLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butSelectLink.Location = New System.Drawing.Point(956, 391)
        Me.butSelectLink.Name = "butSelectLink"
        Me.butSelectLink.Size = New System.Drawing.Size(122, 49)
        Me.butSelectLink.TabIndex = 17
        Me.butSelectLink.Text = "Select Link"
        Me.butSelectLink.UseVisualStyleBackColor = False
        '
        'butNewLink
        '
        Me.butNewLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butNewLink.Enabled = False
        Me.butNewLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butNewLink.Location = New System.Drawing.Point(956, 560)
        Me.butNewLink.Name = "butNewLink"
        Me.butNewLink.Size = New System.Drawing.Size(123, 49)
        Me.butNewLink.TabIndex = 16
        Me.butNewLink.Text = "Add New Link"
        Me.butNewLink.UseVisualStyleBackColor = False
        '
        'butMarkNA
        '
        Me.butMarkNA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butMarkNA.Enabled = False
        Me.butMarkNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butMarkNA.Location = New System.Drawing.Point(1118, 560)
        Me.butMarkNA.Name = "butMarkNA"
        Me.butMarkNA.Size = New System.Drawing.Size(123, 49)
        Me.butMarkNA.TabIndex = 15
        Me.butMarkNA.Text = "Mark NA or Construction"
        Me.butMarkNA.UseVisualStyleBackColor = False
        '
        'butSetup
        '
        Me.butSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butSetup.Location = New System.Drawing.Point(951, 6)
        Me.butSetup.Name = "butSetup"
        Me.butSetup.Size = New System.Drawing.Size(123, 49)
        Me.butSetup.TabIndex = 14
        Me.butSetup.Text = "SETUP"
        Me.butSetup.UseVisualStyleBackColor = False
        '
        'butRedraw
        '
        Me.butRedraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butRedraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butRedraw.Location = New System.Drawing.Point(1118, 6)
        Me.butRedraw.Name = "butRedraw"
        Me.butRedraw.Size = New System.Drawing.Size(123, 49)
        Me.butRedraw.TabIndex = 13
        Me.butRedraw.Text = "READ shp FILES"
        Me.butRedraw.UseVisualStyleBackColor = False
        '
        'butDone
        '
        Me.butDone.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butDone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butDone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butDone.Location = New System.Drawing.Point(956, 689)
        Me.butDone.Name = "butDone"
        Me.butDone.Size = New System.Drawing.Size(123, 49)
        Me.butDone.TabIndex = 12
        Me.butDone.Text = "LOAD"
        Me.butDone.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(803, 804)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Selected Link:"
        '
        'LSelectedLink
        '
        Me.LSelectedLink.AutoSize = True
        Me.LSelectedLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LSelectedLink.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LSelectedLink.Location = New System.Drawing.Point(962, 446)
        Me.LSelectedLink.Name = "LSelectedLink"
        Me.LSelectedLink.Size = New System.Drawing.Size(116, 15)
        Me.LSelectedLink.TabIndex = 19
        Me.LSelectedLink.Text = "No Link Selected"
        '
        'labGPSLat
        '
        Me.labGPSLat.AutoSize = True
        Me.labGPSLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labGPSLat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labGPSLat.Location = New System.Drawing.Point(1105, 639)
        Me.labGPSLat.Name = "labGPSLat"
        Me.labGPSLat.Size = New System.Drawing.Size(116, 13)
        Me.labGPSLat.TabIndex = 21
        Me.labGPSLat.Text = "GPS not connected"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1003, 804)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "GPS "
        '
        'ListXY
        '
        Me.ListXY.FormattingEnabled = True
        Me.ListXY.Location = New System.Drawing.Point(1343, 75)
        Me.ListXY.Name = "ListXY"
        Me.ListXY.Size = New System.Drawing.Size(178, 56)
        Me.ListXY.TabIndex = 22
        '
        'labMousePosition
        '
        Me.labMousePosition.AutoSize = True
        Me.labMousePosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labMousePosition.Location = New System.Drawing.Point(1381, 449)
        Me.labMousePosition.Name = "labMousePosition"
        Me.labMousePosition.Size = New System.Drawing.Size(28, 15)
        Me.labMousePosition.TabIndex = 23
        Me.labMousePosition.Text = "X,Y"
        '
        'labScale
        '
        Me.labScale.AutoSize = True
        Me.labScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labScale.Location = New System.Drawing.Point(1381, 474)
        Me.labScale.Name = "labScale"
        Me.labScale.Size = New System.Drawing.Size(42, 15)
        Me.labScale.TabIndex = 24
        Me.labScale.Text = "sx, sy"
        '
        'labLatLon
        '
        Me.labLatLon.BackColor = System.Drawing.Color.White
        Me.labLatLon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labLatLon.Location = New System.Drawing.Point(730, 730)
        Me.labLatLon.Name = "labLatLon"
        Me.labLatLon.Size = New System.Drawing.Size(209, 19)
        Me.labLatLon.TabIndex = 25
        '
        'butLB
        '
        Me.butLB.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLB.Location = New System.Drawing.Point(1480, 522)
        Me.butLB.Name = "butLB"
        Me.butLB.Size = New System.Drawing.Size(107, 41)
        Me.butLB.TabIndex = 26
        Me.butLB.Text = "Fit to shp"
        Me.butLB.UseVisualStyleBackColor = False
        '
        'butLR
        '
        Me.butLR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLR.Location = New System.Drawing.Point(1480, 569)
        Me.butLR.Name = "butLR"
        Me.butLR.Size = New System.Drawing.Size(107, 41)
        Me.butLR.TabIndex = 31
        Me.butLR.Text = "Select Link"
        Me.butLR.UseVisualStyleBackColor = False
        '
        'butLBrown
        '
        Me.butLBrown.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butLBrown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLBrown.Location = New System.Drawing.Point(1480, 619)
        Me.butLBrown.Name = "butLBrown"
        Me.butLBrown.Size = New System.Drawing.Size(107, 41)
        Me.butLBrown.TabIndex = 30
        Me.butLBrown.Text = "New Link"
        Me.butLBrown.UseVisualStyleBackColor = False
        '
        'butLY
        '
        Me.butLY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLY.Location = New System.Drawing.Point(1480, 669)
        Me.butLY.Name = "butLY"
        Me.butLY.Size = New System.Drawing.Size(107, 41)
        Me.butLY.TabIndex = 29
        Me.butLY.Text = "Mark NA"
        Me.butLY.UseVisualStyleBackColor = False
        '
        'butBLGreen
        '
        Me.butBLGreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butBLGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butBLGreen.Location = New System.Drawing.Point(1250, 792)
        Me.butBLGreen.Name = "butBLGreen"
        Me.butBLGreen.Size = New System.Drawing.Size(107, 41)
        Me.butBLGreen.TabIndex = 28
        Me.butBLGreen.Text = "SETUP"
        Me.butBLGreen.UseVisualStyleBackColor = False
        '
        'butLGreen
        '
        Me.butLGreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butLGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butLGreen.Location = New System.Drawing.Point(1164, 802)
        Me.butLGreen.Name = "butLGreen"
        Me.butLGreen.Size = New System.Drawing.Size(107, 41)
        Me.butLGreen.TabIndex = 27
        Me.butLGreen.Text = "REDRAW"
        Me.butLGreen.UseVisualStyleBackColor = False
        '
        'butDR
        '
        Me.butDR.BackColor = System.Drawing.Color.Red
        Me.butDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butDR.ForeColor = System.Drawing.Color.White
        Me.butDR.Location = New System.Drawing.Point(1605, 569)
        Me.butDR.Name = "butDR"
        Me.butDR.Size = New System.Drawing.Size(107, 41)
        Me.butDR.TabIndex = 36
        Me.butDR.Text = "Select Link"
        Me.butDR.UseVisualStyleBackColor = False
        '
        'butDBrown
        '
        Me.butDBrown.BackColor = System.Drawing.Color.Maroon
        Me.butDBrown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butDBrown.ForeColor = System.Drawing.Color.White
        Me.butDBrown.Location = New System.Drawing.Point(1605, 619)
        Me.butDBrown.Name = "butDBrown"
        Me.butDBrown.Size = New System.Drawing.Size(107, 41)
        Me.butDBrown.TabIndex = 35
        Me.butDBrown.Text = "New Link"
        Me.butDBrown.UseVisualStyleBackColor = False
        '
        'butDY
        '
        Me.butDY.BackColor = System.Drawing.Color.Olive
        Me.butDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butDY.ForeColor = System.Drawing.Color.White
        Me.butDY.Location = New System.Drawing.Point(1605, 669)
        Me.butDY.Name = "butDY"
        Me.butDY.Size = New System.Drawing.Size(107, 41)
        Me.butDY.TabIndex = 34
        Me.butDY.Text = "Mark NA"
        Me.butDY.UseVisualStyleBackColor = False
        '
        'butBDGreen
        '
        Me.butBDGreen.BackColor = System.Drawing.Color.Lime
        Me.butBDGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butBDGreen.ForeColor = System.Drawing.Color.White
        Me.butBDGreen.Location = New System.Drawing.Point(1320, 719)
        Me.butBDGreen.Name = "butBDGreen"
        Me.butBDGreen.Size = New System.Drawing.Size(107, 41)
        Me.butBDGreen.TabIndex = 33
        Me.butBDGreen.Text = "SETUP"
        Me.butBDGreen.UseVisualStyleBackColor = False
        '
        'butDGreen
        '
        Me.butDGreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butDGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butDGreen.ForeColor = System.Drawing.Color.White
        Me.butDGreen.Location = New System.Drawing.Point(1320, 769)
        Me.butDGreen.Name = "butDGreen"
        Me.butDGreen.Size = New System.Drawing.Size(107, 41)
        Me.butDGreen.TabIndex = 32
        Me.butDGreen.Text = "REDRAW"
        Me.butDGreen.UseVisualStyleBackColor = False
        '
        'butDB
        '
        Me.butDB.BackColor = System.Drawing.Color.Blue
        Me.butDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butDB.ForeColor = System.Drawing.Color.White
        Me.butDB.Location = New System.Drawing.Point(1605, 522)
        Me.butDB.Name = "butDB"
        Me.butDB.Size = New System.Drawing.Size(107, 41)
        Me.butDB.TabIndex = 37
        Me.butDB.Text = "Fit to shp"
        Me.butDB.UseVisualStyleBackColor = False
        '
        'LFont14
        '
        Me.LFont14.AutoSize = True
        Me.LFont14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont14.Location = New System.Drawing.Point(1634, 245)
        Me.LFont14.Name = "LFont14"
        Me.LFont14.Size = New System.Drawing.Size(58, 17)
        Me.LFont14.TabIndex = 394
        Me.LFont14.Text = "Font14"
        '
        'LFont10
        '
        Me.LFont10.AutoSize = True
        Me.LFont10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont10.Location = New System.Drawing.Point(1634, 299)
        Me.LFont10.Name = "LFont10"
        Me.LFont10.Size = New System.Drawing.Size(45, 15)
        Me.LFont10.TabIndex = 393
        Me.LFont10.Text = "Font10"
        '
        'LFont12
        '
        Me.LFont12.AutoSize = True
        Me.LFont12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont12.Location = New System.Drawing.Point(1633, 272)
        Me.LFont12.Name = "LFont12"
        Me.LFont12.Size = New System.Drawing.Size(45, 15)
        Me.LFont12.TabIndex = 392
        Me.LFont12.Text = "Font12"
        '
        'LFont16
        '
        Me.LFont16.AutoSize = True
        Me.LFont16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont16.Location = New System.Drawing.Point(1633, 217)
        Me.LFont16.Name = "LFont16"
        Me.LFont16.Size = New System.Drawing.Size(60, 20)
        Me.LFont16.TabIndex = 391
        Me.LFont16.Text = "Font16"
        '
        'LFont08
        '
        Me.LFont08.AutoSize = True
        Me.LFont08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LFont08.Location = New System.Drawing.Point(1634, 317)
        Me.LFont08.Name = "LFont08"
        Me.LFont08.Size = New System.Drawing.Size(28, 9)
        Me.LFont08.TabIndex = 395
        Me.LFont08.Text = "Font10"
        '
        'cLinkLabels
        '
        Me.cLinkLabels.AutoSize = True
        Me.cLinkLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cLinkLabels.Location = New System.Drawing.Point(1118, 62)
        Me.cLinkLabels.Name = "cLinkLabels"
        Me.cLinkLabels.Size = New System.Drawing.Size(80, 17)
        Me.cLinkLabels.TabIndex = 396
        Me.cLinkLabels.Text = "Link Labels"
        Me.cLinkLabels.UseVisualStyleBackColor = True
        '
        'butFit
        '
        Me.butFit.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.butFit.Enabled = False
        Me.butFit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butFit.Location = New System.Drawing.Point(1118, 336)
        Me.butFit.Name = "butFit"
        Me.butFit.Size = New System.Drawing.Size(123, 49)
        Me.butFit.TabIndex = 397
        Me.butFit.Text = "FIT Selected"
        Me.butFit.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1381, 532)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 15)
        Me.Label2.TabIndex = 401
        Me.Label2.Text = "X,Y"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(746, 807)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 402
        Me.Label5.Text = "shp File"
        '
        'labLM
        '
        Me.labLM.AutoSize = True
        Me.labLM.BackColor = System.Drawing.Color.White
        Me.labLM.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labLM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labLM.Location = New System.Drawing.Point(223, 730)
        Me.labLM.Name = "labLM"
        Me.labLM.Size = New System.Drawing.Size(127, 20)
        Me.labLM.TabIndex = 403
        Me.labLM.Text = "None Selected"
        '
        'cShowGrid
        '
        Me.cShowGrid.AutoSize = True
        Me.cShowGrid.Checked = True
        Me.cShowGrid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cShowGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cShowGrid.Location = New System.Drawing.Point(953, 62)
        Me.cShowGrid.Name = "cShowGrid"
        Me.cShowGrid.Size = New System.Drawing.Size(75, 17)
        Me.cShowGrid.TabIndex = 404
        Me.cShowGrid.Text = "Show Grid"
        Me.cShowGrid.UseVisualStyleBackColor = True
        '
        'ListLinks
        '
        Me.ListLinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListLinks.FormattingEnabled = True
        Me.ListLinks.ItemHeight = 17
        Me.ListLinks.Location = New System.Drawing.Point(956, 473)
        Me.ListLinks.Name = "ListLinks"
        Me.ListLinks.Size = New System.Drawing.Size(131, 174)
        Me.ListLinks.Sorted = True
        Me.ListLinks.TabIndex = 405
        Me.ListLinks.Visible = False
        '
        'butShpFile
        '
        Me.butShpFile.Location = New System.Drawing.Point(1342, 513)
        Me.butShpFile.Name = "butShpFile"
        Me.butShpFile.Size = New System.Drawing.Size(65, 28)
        Me.butShpFile.TabIndex = 406
        Me.butShpFile.Text = "shp File"
        Me.butShpFile.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "shp Files|*.shp"
        '
        'butUpdateStatus
        '
        Me.butUpdateStatus.Location = New System.Drawing.Point(1439, 448)
        Me.butUpdateStatus.Name = "butUpdateStatus"
        Me.butUpdateStatus.Size = New System.Drawing.Size(158, 41)
        Me.butUpdateStatus.TabIndex = 407
        Me.butUpdateStatus.Text = "Update STATUS Table"
        Me.butUpdateStatus.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1397, 563)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 41)
        Me.Button1.TabIndex = 408
        Me.Button1.Text = "Update STATUS Table"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cBorders
        '
        Me.cBorders.AutoSize = True
        Me.cBorders.Checked = True
        Me.cBorders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cBorders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBorders.Location = New System.Drawing.Point(953, 81)
        Me.cBorders.Name = "cBorders"
        Me.cBorders.Size = New System.Drawing.Size(62, 17)
        Me.cBorders.TabIndex = 409
        Me.cBorders.Text = "Borders"
        Me.cBorders.UseVisualStyleBackColor = True
        '
        'cNRoads
        '
        Me.cNRoads.AutoSize = True
        Me.cNRoads.Checked = True
        Me.cNRoads.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cNRoads.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cNRoads.Location = New System.Drawing.Point(953, 100)
        Me.cNRoads.Name = "cNRoads"
        Me.cNRoads.Size = New System.Drawing.Size(99, 17)
        Me.cNRoads.TabIndex = 410
        Me.cNRoads.Text = "National Roads"
        Me.cNRoads.UseVisualStyleBackColor = True
        '
        'cRALRoads
        '
        Me.cRALRoads.AutoSize = True
        Me.cRALRoads.Checked = True
        Me.cRALRoads.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cRALRoads.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cRALRoads.Location = New System.Drawing.Point(953, 138)
        Me.cRALRoads.Name = "cRALRoads"
        Me.cRALRoads.Size = New System.Drawing.Size(81, 17)
        Me.cRALRoads.TabIndex = 411
        Me.cRALRoads.Text = "RAL Roads"
        Me.cRALRoads.UseVisualStyleBackColor = True
        '
        'cPlaces
        '
        Me.cPlaces.AutoSize = True
        Me.cPlaces.Checked = True
        Me.cPlaces.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPlaces.Location = New System.Drawing.Point(953, 119)
        Me.cPlaces.Name = "cPlaces"
        Me.cPlaces.Size = New System.Drawing.Size(58, 17)
        Me.cPlaces.TabIndex = 412
        Me.cPlaces.Text = "Places"
        Me.cPlaces.UseVisualStyleBackColor = True
        '
        'boxSetup
        '
        Me.boxSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.boxSetup.Controls.Add(Me.cmboLM)
        Me.boxSetup.Controls.Add(Me.GroupBox1)
        Me.boxSetup.Controls.Add(Me.Label7)
        Me.boxSetup.Controls.Add(Me.cmboDistrict)
        Me.boxSetup.Controls.Add(Me.Label6)
        Me.boxSetup.Controls.Add(Me.butCloseSetupBox)
        Me.boxSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.boxSetup.Location = New System.Drawing.Point(396, 4)
        Me.boxSetup.Name = "boxSetup"
        Me.boxSetup.Size = New System.Drawing.Size(544, 416)
        Me.boxSetup.TabIndex = 413
        Me.boxSetup.TabStop = False
        Me.boxSetup.Text = "SETUP"
        Me.boxSetup.Visible = False
        '
        'cmboLM
        '
        Me.cmboLM.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmboLM.FormattingEnabled = True
        Me.cmboLM.Items.AddRange(New Object() {"CAPRICORN - AGANANG", "CAPRICORN - BLOUBERG", "CAPRICORN - LEPELE-NKUMPI", "CAPRICORN - MOLEMOLE", "CAPRICORN - POLOKWANE", "MOPANI - BAPHALABORWA", "MOPANI - GIYANI", "MOPANI - TZANEEN", "MOPANI - MARULENG", "MOPANI - LETABA"})
        Me.cmboLM.Location = New System.Drawing.Point(135, 71)
        Me.cmboLM.Name = "cmboLM"
        Me.cmboLM.Size = New System.Drawing.Size(395, 28)
        Me.cmboLM.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.cshpLinks)
        Me.GroupBox1.Controls.Add(Me.cshpPlaces)
        Me.GroupBox1.Controls.Add(Me.cshpRALRoads)
        Me.GroupBox1.Controls.Add(Me.cshpNRoads)
        Me.GroupBox1.Controls.Add(Me.cshpLMBorders)
        Me.GroupBox1.Controls.Add(Me.labshpLinks)
        Me.GroupBox1.Controls.Add(Me.labshpPlaces)
        Me.GroupBox1.Controls.Add(Me.labshpRALRoads)
        Me.GroupBox1.Controls.Add(Me.labshpNRoads)
        Me.GroupBox1.Controls.Add(Me.labshpLMBorders)
        Me.GroupBox1.Controls.Add(Me.tShpLinks)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.tShpDirectory)
        Me.GroupBox1.Controls.Add(Me.labDirectory)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.tShpPlaces)
        Me.GroupBox1.Controls.Add(Me.tShpRALRoads)
        Me.GroupBox1.Controls.Add(Me.tShpNRoads)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tShpLMBorders)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(517, 288)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "shp Files"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(446, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 15)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Available"
        '
        'cshpLinks
        '
        Me.cshpLinks.AutoSize = True
        Me.cshpLinks.Location = New System.Drawing.Point(468, 172)
        Me.cshpLinks.Name = "cshpLinks"
        Me.cshpLinks.Size = New System.Drawing.Size(15, 14)
        Me.cshpLinks.TabIndex = 34
        Me.cshpLinks.UseVisualStyleBackColor = True
        '
        'cshpPlaces
        '
        Me.cshpPlaces.AutoSize = True
        Me.cshpPlaces.Location = New System.Drawing.Point(468, 136)
        Me.cshpPlaces.Name = "cshpPlaces"
        Me.cshpPlaces.Size = New System.Drawing.Size(15, 14)
        Me.cshpPlaces.TabIndex = 33
        Me.cshpPlaces.UseVisualStyleBackColor = True
        '
        'cshpRALRoads
        '
        Me.cshpRALRoads.AutoSize = True
        Me.cshpRALRoads.Location = New System.Drawing.Point(468, 102)
        Me.cshpRALRoads.Name = "cshpRALRoads"
        Me.cshpRALRoads.Size = New System.Drawing.Size(15, 14)
        Me.cshpRALRoads.TabIndex = 32
        Me.cshpRALRoads.UseVisualStyleBackColor = True
        '
        'cshpNRoads
        '
        Me.cshpNRoads.AutoSize = True
        Me.cshpNRoads.Location = New System.Drawing.Point(468, 68)
        Me.cshpNRoads.Name = "cshpNRoads"
        Me.cshpNRoads.Size = New System.Drawing.Size(15, 14)
        Me.cshpNRoads.TabIndex = 31
        Me.cshpNRoads.UseVisualStyleBackColor = True
        '
        'cshpLMBorders
        '
        Me.cshpLMBorders.AutoSize = True
        Me.cshpLMBorders.Location = New System.Drawing.Point(468, 34)
        Me.cshpLMBorders.Name = "cshpLMBorders"
        Me.cshpLMBorders.Size = New System.Drawing.Size(15, 14)
        Me.cshpLMBorders.TabIndex = 30
        Me.cshpLMBorders.UseVisualStyleBackColor = True
        '
        'labshpLinks
        '
        Me.labshpLinks.AutoSize = True
        Me.labshpLinks.Location = New System.Drawing.Point(221, 171)
        Me.labshpLinks.Name = "labshpLinks"
        Me.labshpLinks.Size = New System.Drawing.Size(41, 15)
        Me.labshpLinks.TabIndex = 29
        Me.labshpLinks.Text = "Links"
        '
        'labshpPlaces
        '
        Me.labshpPlaces.AutoSize = True
        Me.labshpPlaces.Location = New System.Drawing.Point(221, 135)
        Me.labshpPlaces.Name = "labshpPlaces"
        Me.labshpPlaces.Size = New System.Drawing.Size(50, 15)
        Me.labshpPlaces.TabIndex = 28
        Me.labshpPlaces.Text = "Places"
        '
        'labshpRALRoads
        '
        Me.labshpRALRoads.AutoSize = True
        Me.labshpRALRoads.Location = New System.Drawing.Point(221, 101)
        Me.labshpRALRoads.Name = "labshpRALRoads"
        Me.labshpRALRoads.Size = New System.Drawing.Size(78, 15)
        Me.labshpRALRoads.TabIndex = 27
        Me.labshpRALRoads.Text = "RAL Roads"
        '
        'labshpNRoads
        '
        Me.labshpNRoads.AutoSize = True
        Me.labshpNRoads.Location = New System.Drawing.Point(221, 67)
        Me.labshpNRoads.Name = "labshpNRoads"
        Me.labshpNRoads.Size = New System.Drawing.Size(62, 15)
        Me.labshpNRoads.TabIndex = 26
        Me.labshpNRoads.Text = "N Roads"
        '
        'labshpLMBorders
        '
        Me.labshpLMBorders.AutoSize = True
        Me.labshpLMBorders.Location = New System.Drawing.Point(221, 33)
        Me.labshpLMBorders.Name = "labshpLMBorders"
        Me.labshpLMBorders.Size = New System.Drawing.Size(81, 15)
        Me.labshpLMBorders.TabIndex = 25
        Me.labshpLMBorders.Text = "LM Borders"
        '
        'tShpLinks
        '
        Me.tShpLinks.Location = New System.Drawing.Point(107, 168)
        Me.tShpLinks.Name = "tShpLinks"
        Me.tShpLinks.Size = New System.Drawing.Size(108, 21)
        Me.tShpLinks.TabIndex = 24
        Me.tShpLinks.Text = "LINKS"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 171)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 15)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Links"
        '
        'tShpDirectory
        '
        Me.tShpDirectory.Location = New System.Drawing.Point(107, 202)
        Me.tShpDirectory.Multiline = True
        Me.tShpDirectory.Name = "tShpDirectory"
        Me.tShpDirectory.Size = New System.Drawing.Size(404, 72)
        Me.tShpDirectory.TabIndex = 22
        '
        'labDirectory
        '
        Me.labDirectory.AutoSize = True
        Me.labDirectory.Location = New System.Drawing.Point(87, 174)
        Me.labDirectory.Name = "labDirectory"
        Me.labDirectory.Size = New System.Drawing.Size(0, 15)
        Me.labDirectory.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 230)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 15)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "shp Directory"
        '
        'tShpPlaces
        '
        Me.tShpPlaces.Location = New System.Drawing.Point(107, 132)
        Me.tShpPlaces.Name = "tShpPlaces"
        Me.tShpPlaces.Size = New System.Drawing.Size(108, 21)
        Me.tShpPlaces.TabIndex = 17
        Me.tShpPlaces.Text = "PLACES"
        '
        'tShpRALRoads
        '
        Me.tShpRALRoads.Location = New System.Drawing.Point(107, 98)
        Me.tShpRALRoads.Name = "tShpRALRoads"
        Me.tShpRALRoads.Size = New System.Drawing.Size(108, 21)
        Me.tShpRALRoads.TabIndex = 16
        Me.tShpRALRoads.Text = "RALROADS"
        '
        'tShpNRoads
        '
        Me.tShpNRoads.Location = New System.Drawing.Point(107, 64)
        Me.tShpNRoads.Name = "tShpNRoads"
        Me.tShpNRoads.Size = New System.Drawing.Size(108, 21)
        Me.tShpNRoads.TabIndex = 15
        Me.tShpNRoads.Text = "NROADS"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 15)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Places"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 15)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "RAL Roads"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 15)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "N Roads"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 15)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "LM Borders"
        '
        'tShpLMBorders
        '
        Me.tShpLMBorders.Location = New System.Drawing.Point(107, 30)
        Me.tShpLMBorders.Name = "tShpLMBorders"
        Me.tShpLMBorders.Size = New System.Drawing.Size(108, 21)
        Me.tShpLMBorders.TabIndex = 10
        Me.tShpLMBorders.Text = "LM"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Local Municipality"
        '
        'cmboDistrict
        '
        Me.cmboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmboDistrict.FormattingEnabled = True
        Me.cmboDistrict.Items.AddRange(New Object() {"CAPRICORN", "MOPANI", "VHEMBE", "WATERBERG"})
        Me.cmboDistrict.Location = New System.Drawing.Point(135, 23)
        Me.cmboDistrict.Name = "cmboDistrict"
        Me.cmboDistrict.Size = New System.Drawing.Size(265, 28)
        Me.cmboDistrict.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "District"
        '
        'butCloseSetupBox
        '
        Me.butCloseSetupBox.BackColor = System.Drawing.Color.Red
        Me.butCloseSetupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butCloseSetupBox.ForeColor = System.Drawing.Color.White
        Me.butCloseSetupBox.Location = New System.Drawing.Point(495, 9)
        Me.butCloseSetupBox.Name = "butCloseSetupBox"
        Me.butCloseSetupBox.Size = New System.Drawing.Size(48, 42)
        Me.butCloseSetupBox.TabIndex = 0
        Me.butCloseSetupBox.Text = "X"
        Me.butCloseSetupBox.UseVisualStyleBackColor = False
        '
        'cmboLM0
        '
        Me.cmboLM0.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmboLM0.FormattingEnabled = True
        Me.cmboLM0.Items.AddRange(New Object() {"WATERBERG-BELABELA-BelaBela", "WATERBERG-BELABELA-Pienaarsrivier", "WATERBERG-LEPHALALE-AbbotspoortDikgopeng", "WATERBERG-LEPHALALE-Bangalong", "WATERBERG-LEPHALALE-BosscheDiesch", "WATERBERG-LEPHALALE-Disappointment", "WATERBERG-LEPHALALE-Enterprise", "WATERBERG-LEPHALALE-Friendship", "WATERBERG-LEPHALALE-Gedroogte", "WATERBERG-LEPHALALE-Honey", "WATERBERG-LEPHALALE-HugoDeGroot", "WATERBERG-LEPHALALE-Immelman", "WATERBERG-LEPHALALE-Kauletse", "WATERBERG-LEPHALALE-Kitty", "WATERBERG-LEPHALALE-Lephalalale(Elisras)", "WATERBERG-LEPHALALE-Lephalale(Elisras)", "WATERBERG-LEPHALALE-Letora", "WATERBERG-LEPHALALE-Madibeng", "WATERBERG-LEPHALALE-Maeteletsa", "WATERBERG-LEPHALALE-Marapong", "WATERBERG-LEPHALALE-Martinique", "WATERBERG-LEPHALALE-Mathlati", "WATERBERG-LEPHALALE-Melinda", "WATERBERG-LEPHALALE-Melkbosch", "WATERBERG-LEPHALALE-Mokurwanyane", "WATERBERG-LEPHALALE-Monyeki", "WATERBERG-LEPHALALE-Neckar", "WATERBERG-LEPHALALE-Olifantsdrift", "WATERBERG-LEPHALALE-Registrasie", "WATERBERG-LEPHALALE-Rietfontein", "WATERBERG-LEPHALALE-RobRoy1", "WATERBERG-LEPHALALE-RobRoy2", "WATERBERG-LEPHALALE-Rooipoort", "WATERBERG-LEPHALALE-Seleka", "WATERBERG-LEPHALALE-Setateng", "WATERBERG-LEPHALALE-Strydomsdrift", "WATERBERG-LEPHALALE-Thornlands", "WATERBERG-LEPHALALE-Tshelamfake", "WATERBERG-LEPHALALE-UnknownG", "WATERBERG-LEPHALALE-VanLeeuwen", "WATERBERG-LEPHALALE-Witpoort", "WATERBERG-LEPHALALE-Zoetendalsvlei", "WATERBERG-MODIMOLLE-Alma", "WATERBERG-MODIMOLLE-Modimolle(Nylstroom)", "WATERBERG-MODIMOLLE-Vaalwater", "WATERBERG-MOGALAKWENA-Akasia", "WATERBERG-MOGALAKWENA-Bakenberg", "WATERBERG-MOGALAKWENA-Bavaria", "WATERBERG-MOGALAKWENA-Bokwidi", "WATERBERG-MOGALAKWENA-Brada", "WATERBERG-MOGALAKWENA-Breda", "WATERBERG-MOGALAKWENA-Buffelshoek", "WATERBERG-MOGALAKWENA-Chere", "WATERBERG-MOGALAKWENA-ChroomPark", "WATERBERG-MOGALAKWENA-Cleremont", "WATERBERG-MOGALAKWENA-Daggakraal", "WATERBERG-MOGALAKWENA-Diphitshi", "WATERBERG-MOGALAKWENA-Dukakgomo", "WATERBERG-MOGALAKWENA-Duren", "WATERBERG-MOGALAKWENA-Fothane", "WATERBERG-MOGALAKWENA-Galakwena", "WATERBERG-MOGALAKWENA-Galakwinstroom", "WATERBERG-MOGALAKWENA-Galilea", "WATERBERG-MOGALAKWENA-GoedeHoop", "WATERBERG-MOGALAKWENA-Hans", "WATERBERG-MOGALAKWENA-Hlako", "WATERBERG-MOGALAKWENA-HlogoYaNku", "WATERBERG-MOGALAKWENA-Jakkalskuil", "WATERBERG-MOGALAKWENA-Kabeana", "WATERBERG-MOGALAKWENA-Kaditshwene", "WATERBERG-MOGALAKWENA-Kgopeng", "WATERBERG-MOGALAKWENA-Kgopong", "WATERBERG-MOGALAKWENA-Kgubudi", "WATERBERG-MOGALAKWENA-Khala", "WATERBERG-MOGALAKWENA-Kromkloof", "WATERBERG-MOGALAKWENA-Kwakwalata", "WATERBERG-MOGALAKWENA-Lebelo", "WATERBERG-MOGALAKWENA-Lekalakala", "WATERBERG-MOGALAKWENA-Lekhureng", "WATERBERG-MOGALAKWENA-Lelaka", "WATERBERG-MOGALAKWENA-Lennes", "WATERBERG-MOGALAKWENA-Lesodi", "WATERBERG-MOGALAKWENA-Letwaba", "WATERBERG-MOGALAKWENA-Lyden", "WATERBERG-MOGALAKWENA-Mabuela", "WATERBERG-MOGALAKWENA-MabuladihlareI", "WATERBERG-MOGALAKWENA-MabuladihlareII", "WATERBERG-MOGALAKWENA-Mabusela", "WATERBERG-MOGALAKWENA-MabuselaRooivaal", "WATERBERG-MOGALAKWENA-Macalacaskop", "WATERBERG-MOGALAKWENA-Macalakaskop", "WATERBERG-MOGALAKWENA-MachikiriTweefont", "WATERBERG-MOGALAKWENA-Madiba", "WATERBERG-MOGALAKWENA-Magagamatala", "WATERBERG-MOGALAKWENA-Magoba", "WATERBERG-MOGALAKWENA-Magongwa", "WATERBERG-MOGALAKWENA-Magope", "WATERBERG-MOGALAKWENA-Mahwelereng", "WATERBERG-MOGALAKWENA-Makekeng", "WATERBERG-MOGALAKWENA-Malapile", "WATERBERG-MOGALAKWENA-Malokong", "WATERBERG-MOGALAKWENA-Mamaala", "WATERBERG-MOGALAKWENA-Manaka", "WATERBERG-MOGALAKWENA-Mapela", "WATERBERG-MOGALAKWENA-Maribashoek", "WATERBERG-MOGALAKWENA-Marken", "WATERBERG-MOGALAKWENA-Maruleneng", "WATERBERG-MOGALAKWENA-Masenya", "WATERBERG-MOGALAKWENA-Masipa", "WATERBERG-MOGALAKWENA-Masoge", "WATERBERG-MOGALAKWENA-Matebeleng", "WATERBERG-MOGALAKWENA-Mathapo", "WATERBERG-MOGALAKWENA-Matheka", "WATERBERG-MOGALAKWENA-Mathekga", "WATERBERG-MOGALAKWENA-Matjitjileng", "WATERBERG-MOGALAKWENA-Matlou", "WATERBERG-MOGALAKWENA-Matopa", "WATERBERG-MOGALAKWENA-Matoreng", "WATERBERG-MOGALAKWENA-Mattanau", "WATERBERG-MOGALAKWENA-Mesopotamia", "WATERBERG-MOGALAKWENA-MiiiniumPark", "WATERBERG-MOGALAKWENA-MiiniumPark", "WATERBERG-MOGALAKWENA-Mmahlogo", "WATERBERG-MOGALAKWENA-Mmalepeteke", "WATERBERG-MOGALAKWENA-Mmamatlakala", "WATERBERG-MOGALAKWENA-Mogalakwena", "WATERBERG-MOGALAKWENA-Mokaba", "WATERBERG-MOGALAKWENA-Mokopane", "WATERBERG-MOGALAKWENA-Molekana", "WATERBERG-MOGALAKWENA-Monare", "WATERBERG-MOGALAKWENA-MonteChristo", "WATERBERG-MOGALAKWENA-Moshate", "WATERBERG-MOGALAKWENA-Moshuka", "WATERBERG-MOGALAKWENA-Mosidi", "WATERBERG-MOGALAKWENA-Mphello", "WATERBERG-MOGALAKWENA-Mushi", "WATERBERG-MOGALAKWENA-Nakonkwetlou", "WATERBERG-MOGALAKWENA-Nelly", "WATERBERG-MOGALAKWENA-Nkidikitlana", "WATERBERG-MOGALAKWENA-Nong", "WATERBERG-MOGALAKWENA-Nylpark", "WATERBERG-MOGALAKWENA-Paulos", "WATERBERG-MOGALAKWENA-Phafola", "WATERBERG-MOGALAKWENA-Phatsane", "WATERBERG-MOGALAKWENA-Pholotsi", "WATERBERG-MOGALAKWENA-Polen", "WATERBERG-MOGALAKWENA-Preezberg", "WATERBERG-MOGALAKWENA-Pudiyakgopa", "WATERBERG-MOGALAKWENA-PukaRooibok", "WATERBERG-MOGALAKWENA-Raadslid", "WATERBERG-MOGALAKWENA-Ramela", "WATERBERG-MOGALAKWENA-Ramorulana", "WATERBERG-MOGALAKWENA-Ramosesane", "WATERBERG-MOGALAKWENA-Ramu(Ditlotswana)", "WATERBERG-MOGALAKWENA-Rantlakala", "WATERBERG-MOGALAKWENA-Rantlakane", "WATERBERG-MOGALAKWENA-Raowele", "WATERBERG-MOGALAKWENA-Rapadi", "WATERBERG-MOGALAKWENA-Rebone", "WATERBERG-MOGALAKWENA-Rietfontein", "WATERBERG-MOGALAKWENA-SandlsootMashale", "WATERBERG-MOGALAKWENA-SandslootMashale", "WATERBERG-MOGALAKWENA-Seema", "WATERBERG-MOGALAKWENA-Segole1", "WATERBERG-MOGALAKWENA-Segole2", "WATERBERG-MOGALAKWENA-Seirappes", "WATERBERG-MOGALAKWENA-Sekgakgapeng", "WATERBERG-MOGALAKWENA-Sekgakgapong", "WATERBERG-MOGALAKWENA-Sekgoboko", "WATERBERG-MOGALAKWENA-SekhaoleloArmoed", "WATERBERG-MOGALAKWENA-Sekuruwe", "WATERBERG-MOGALAKWENA-Senita", "WATERBERG-MOGALAKWENA-Sepharane", "WATERBERG-MOGALAKWENA-Setuphiline", "WATERBERG-MOGALAKWENA-Skimming", "WATERBERG-MOGALAKWENA-Skirkfontein", "WATERBERG-MOGALAKWENA-Sodoma", "WATERBERG-MOGALAKWENA-STERKWATER", "WATERBERG-MOGALAKWENA-Taolome", "WATERBERG-MOGALAKWENA-Taueatswala", "WATERBERG-MOGALAKWENA-ThabaLeshoba", "WATERBERG-MOGALAKWENA-Tiberius", "WATERBERG-MOGALAKWENA-Tsebishi", "WATERBERG-MOGALAKWENA-Tshaba", "WATERBERG-MOGALAKWENA-Tshamahansi", "WATERBERG-MOGALAKWENA-Tshipane", "WATERBERG-MOGALAKWENA-Uitspan", "WATERBERG-MOGALAKWENA-Uitzicht", "WATERBERG-MOGALAKWENA-UnknownA", "WATERBERG-MOGALAKWENA-UnknownB", "WATERBERG-MOGALAKWENA-UnknownC", "WATERBERG-MOGALAKWENA-UnknownD", "WATERBERG-MOGALAKWENA-UnknownE", "WATERBERG-MOGALAKWENA-UnknownF", "WATERBERG-MOGALAKWENA-UnknownH", "WATERBERG-MOGALAKWENA-VanWyksPan", "WATERBERG-MOGALAKWENA-Vernietmorglik", "WATERBERG-MOGALAKWENA-Vianen", "WATERBERG-MOGALAKWENA-Weltervreden", "WATERBERG-MOGALAKWENA-Wydhoek", "WATERBERG-MOOKGOPHONG-Mookgophong(Naboomspruit)", "WATERBERG-MOOKGOPHONG-Roedtan", "WATERBERG-MOOKGOPHONG-Unknown(Thusang)", "WATERBERG-THABAZIMBI-Dwaalboom", "WATERBERG-THABAZIMBI-Northam", "WATERBERG-THABAZIMBI-Northham", "WATERBERG-THABAZIMBI-RooibergTinMine", "WATERBERG-THABAZIMBI-Thabazimbi", "WATERBERG-THABAZIMBI-UnknownI"})
        Me.cmboLM0.Location = New System.Drawing.Point(597, 764)
        Me.cmboLM0.Name = "cmboLM0"
        Me.cmboLM0.Size = New System.Drawing.Size(318, 28)
        Me.cmboLM0.TabIndex = 5
        '
        'labDistrict
        '
        Me.labDistrict.AutoSize = True
        Me.labDistrict.BackColor = System.Drawing.Color.White
        Me.labDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labDistrict.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labDistrict.Location = New System.Drawing.Point(3, 730)
        Me.labDistrict.Name = "labDistrict"
        Me.labDistrict.Size = New System.Drawing.Size(127, 20)
        Me.labDistrict.TabIndex = 414
        Me.labDistrict.Text = "None Selected"
        '
        'butSelectPlace
        '
        Me.butSelectPlace.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butSelectPlace.Enabled = False
        Me.butSelectPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butSelectPlace.Location = New System.Drawing.Point(1119, 393)
        Me.butSelectPlace.Name = "butSelectPlace"
        Me.butSelectPlace.Size = New System.Drawing.Size(123, 49)
        Me.butSelectPlace.TabIndex = 416
        Me.butSelectPlace.Text = "Select Place"
        Me.butSelectPlace.UseVisualStyleBackColor = False
        Me.butSelectPlace.Visible = False
        '
        'ListPlaces
        '
        Me.ListPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListPlaces.FormattingEnabled = True
        Me.ListPlaces.ItemHeight = 17
        Me.ListPlaces.Location = New System.Drawing.Point(1108, 473)
        Me.ListPlaces.Name = "ListPlaces"
        Me.ListPlaces.Size = New System.Drawing.Size(153, 106)
        Me.ListPlaces.Sorted = True
        Me.ListPlaces.TabIndex = 418
        Me.ListPlaces.Visible = False
        '
        'ListLM
        '
        Me.ListLM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListLM.FormattingEnabled = True
        Me.ListLM.ItemHeight = 17
        Me.ListLM.Location = New System.Drawing.Point(1368, 448)
        Me.ListLM.Name = "ListLM"
        Me.ListLM.Size = New System.Drawing.Size(107, 191)
        Me.ListLM.Sorted = True
        Me.ListLM.TabIndex = 419
        '
        'ListNRoads
        '
        Me.ListNRoads.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListNRoads.FormattingEnabled = True
        Me.ListNRoads.ItemHeight = 17
        Me.ListNRoads.Location = New System.Drawing.Point(1342, 448)
        Me.ListNRoads.Name = "ListNRoads"
        Me.ListNRoads.Size = New System.Drawing.Size(107, 191)
        Me.ListNRoads.Sorted = True
        Me.ListNRoads.TabIndex = 420
        '
        'ListRAL
        '
        Me.ListRAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListRAL.FormattingEnabled = True
        Me.ListRAL.ItemHeight = 17
        Me.ListRAL.Location = New System.Drawing.Point(1455, 448)
        Me.ListRAL.Name = "ListRAL"
        Me.ListRAL.Size = New System.Drawing.Size(107, 191)
        Me.ListRAL.Sorted = True
        Me.ListRAL.TabIndex = 421
        '
        'cBordersL
        '
        Me.cBordersL.AutoSize = True
        Me.cBordersL.Checked = True
        Me.cBordersL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cBordersL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBordersL.Location = New System.Drawing.Point(1118, 81)
        Me.cBordersL.Name = "cBordersL"
        Me.cBordersL.Size = New System.Drawing.Size(91, 17)
        Me.cBordersL.TabIndex = 422
        Me.cBordersL.Text = "Border Labels"
        Me.cBordersL.UseVisualStyleBackColor = True
        '
        'cNRoadsL
        '
        Me.cNRoadsL.AutoSize = True
        Me.cNRoadsL.Checked = True
        Me.cNRoadsL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cNRoadsL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cNRoadsL.Location = New System.Drawing.Point(1118, 100)
        Me.cNRoadsL.Name = "cNRoadsL"
        Me.cNRoadsL.Size = New System.Drawing.Size(133, 17)
        Me.cNRoadsL.TabIndex = 423
        Me.cNRoadsL.Text = "National Roads Labels"
        Me.cNRoadsL.UseVisualStyleBackColor = True
        '
        'cPlacesL
        '
        Me.cPlacesL.AutoSize = True
        Me.cPlacesL.Checked = True
        Me.cPlacesL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cPlacesL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPlacesL.Location = New System.Drawing.Point(1118, 119)
        Me.cPlacesL.Name = "cPlacesL"
        Me.cPlacesL.Size = New System.Drawing.Size(87, 17)
        Me.cPlacesL.TabIndex = 424
        Me.cPlacesL.Text = "Place Labels"
        Me.cPlacesL.UseVisualStyleBackColor = True
        '
        'cRALRoadsL
        '
        Me.cRALRoadsL.AutoSize = True
        Me.cRALRoadsL.Checked = True
        Me.cRALRoadsL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cRALRoadsL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cRALRoadsL.Location = New System.Drawing.Point(1118, 138)
        Me.cRALRoadsL.Name = "cRALRoadsL"
        Me.cRALRoadsL.Size = New System.Drawing.Size(110, 17)
        Me.cRALRoadsL.TabIndex = 425
        Me.cRALRoadsL.Text = "RAL Road Labels"
        Me.cRALRoadsL.UseVisualStyleBackColor = True
        '
        'LSelectedPlace
        '
        Me.LSelectedPlace.AutoSize = True
        Me.LSelectedPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LSelectedPlace.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LSelectedPlace.Location = New System.Drawing.Point(1116, 447)
        Me.LSelectedPlace.Name = "LSelectedPlace"
        Me.LSelectedPlace.Size = New System.Drawing.Size(125, 15)
        Me.LSelectedPlace.TabIndex = 426
        Me.LSelectedPlace.Text = "No Place Selected"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ListStatus
        '
        Me.ListStatus.FormattingEnabled = True
        Me.ListStatus.Location = New System.Drawing.Point(597, 573)
        Me.ListStatus.Name = "ListStatus"
        Me.ListStatus.Size = New System.Drawing.Size(318, 108)
        Me.ListStatus.TabIndex = 427
        Me.ListStatus.Visible = False
        '
        'lStatus
        '
        Me.lStatus.AutoSize = True
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(1508, 389)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(66, 17)
        Me.lStatus.TabIndex = 428
        Me.lStatus.Text = "Label15"
        '
        'wAddLink
        '
        Me.wAddLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wAddLink.Controls.Add(Me.Label19)
        Me.wAddLink.Controls.Add(Me.tAddVillage)
        Me.wAddLink.Controls.Add(Me.rbQUARETRA12)
        Me.wAddLink.Controls.Add(Me.rbQUARETRA9)
        Me.wAddLink.Controls.Add(Me.tLatLonEnd)
        Me.wAddLink.Controls.Add(Me.tLatLonStart)
        Me.wAddLink.Controls.Add(Me.Label18)
        Me.wAddLink.Controls.Add(Me.Label17)
        Me.wAddLink.Controls.Add(Me.Label15)
        Me.wAddLink.Controls.Add(Me.Label16)
        Me.wAddLink.Controls.Add(Me.tCurrentLM)
        Me.wAddLink.Controls.Add(Me.tCurrentDistrict)
        Me.wAddLink.Controls.Add(Me.lAddLink_Name)
        Me.wAddLink.Controls.Add(Me.butAddLink)
        Me.wAddLink.Controls.Add(Me.Label35)
        Me.wAddLink.Controls.Add(Me.tAddLink_Link)
        Me.wAddLink.Controls.Add(Me.Label22)
        Me.wAddLink.Controls.Add(Me.tAddLink_Road)
        Me.wAddLink.Controls.Add(Me.butClosewAddLink)
        Me.wAddLink.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.wAddLink.Location = New System.Drawing.Point(1310, 391)
        Me.wAddLink.Name = "wAddLink"
        Me.wAddLink.Size = New System.Drawing.Size(308, 374)
        Me.wAddLink.TabIndex = 429
        Me.wAddLink.TabStop = False
        Me.wAddLink.Text = "Add new Link"
        Me.wAddLink.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 19)
        Me.Label19.TabIndex = 384
        Me.Label19.Text = "Village"
        '
        'tAddVillage
        '
        Me.tAddVillage.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAddVillage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tAddVillage.Location = New System.Drawing.Point(115, 98)
        Me.tAddVillage.Name = "tAddVillage"
        Me.tAddVillage.Size = New System.Drawing.Size(100, 23)
        Me.tAddVillage.TabIndex = 383
        '
        'rbQUARETRA12
        '
        Me.rbQUARETRA12.AutoSize = True
        Me.rbQUARETRA12.Checked = True
        Me.rbQUARETRA12.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.rbQUARETRA12.Location = New System.Drawing.Point(150, 273)
        Me.rbQUARETRA12.Name = "rbQUARETRA12"
        Me.rbQUARETRA12.Size = New System.Drawing.Size(80, 23)
        Me.rbQUARETRA12.TabIndex = 382
        Me.rbQUARETRA12.TabStop = True
        Me.rbQUARETRA12.Text = "QUARETRA12"
        Me.rbQUARETRA12.UseVisualStyleBackColor = True
        '
        'rbQUARETRA9
        '
        Me.rbQUARETRA9.AutoSize = True
        Me.rbQUARETRA9.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.rbQUARETRA9.Location = New System.Drawing.Point(39, 273)
        Me.rbQUARETRA9.Name = "rbQUARETRA9"
        Me.rbQUARETRA9.Size = New System.Drawing.Size(71, 23)
        Me.rbQUARETRA9.TabIndex = 381
        Me.rbQUARETRA9.Text = "QUARETRA9"
        Me.rbQUARETRA9.UseVisualStyleBackColor = True
        '
        'tLatLonEnd
        '
        Me.tLatLonEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tLatLonEnd.Enabled = False
        Me.tLatLonEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLatLonEnd.Location = New System.Drawing.Point(115, 234)
        Me.tLatLonEnd.Name = "tLatLonEnd"
        Me.tLatLonEnd.Size = New System.Drawing.Size(185, 23)
        Me.tLatLonEnd.TabIndex = 380
        '
        'tLatLonStart
        '
        Me.tLatLonStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tLatLonStart.Enabled = False
        Me.tLatLonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tLatLonStart.Location = New System.Drawing.Point(115, 201)
        Me.tLatLonStart.Name = "tLatLonStart"
        Me.tLatLonStart.Size = New System.Drawing.Size(185, 23)
        Me.tLatLonStart.TabIndex = 379
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 236)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 19)
        Me.Label18.TabIndex = 378
        Me.Label18.Text = "End"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 203)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 19)
        Me.Label17.TabIndex = 377
        Me.Label17.Text = "Start"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 19)
        Me.Label15.TabIndex = 376
        Me.Label15.Text = "LM"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 19)
        Me.Label16.TabIndex = 375
        Me.Label16.Text = "District"
        '
        'tCurrentLM
        '
        Me.tCurrentLM.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tCurrentLM.Enabled = False
        Me.tCurrentLM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tCurrentLM.Location = New System.Drawing.Point(115, 62)
        Me.tCurrentLM.Name = "tCurrentLM"
        Me.tCurrentLM.Size = New System.Drawing.Size(100, 23)
        Me.tCurrentLM.TabIndex = 374
        '
        'tCurrentDistrict
        '
        Me.tCurrentDistrict.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tCurrentDistrict.Enabled = False
        Me.tCurrentDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tCurrentDistrict.Location = New System.Drawing.Point(115, 29)
        Me.tCurrentDistrict.Name = "tCurrentDistrict"
        Me.tCurrentDistrict.Size = New System.Drawing.Size(100, 23)
        Me.tCurrentDistrict.TabIndex = 373
        '
        'lAddLink_Name
        '
        Me.lAddLink_Name.AutoSize = True
        Me.lAddLink_Name.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lAddLink_Name.Location = New System.Drawing.Point(13, 195)
        Me.lAddLink_Name.Name = "lAddLink_Name"
        Me.lAddLink_Name.Size = New System.Drawing.Size(0, 15)
        Me.lAddLink_Name.TabIndex = 372
        '
        'butAddLink
        '
        Me.butAddLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butAddLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butAddLink.Location = New System.Drawing.Point(51, 306)
        Me.butAddLink.Name = "butAddLink"
        Me.butAddLink.Size = New System.Drawing.Size(222, 48)
        Me.butAddLink.TabIndex = 371
        Me.butAddLink.Text = "ADD LINK"
        Me.butAddLink.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(11, 170)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(68, 19)
        Me.Label35.TabIndex = 370
        Me.Label35.Text = "Link No"
        '
        'tAddLink_Link
        '
        Me.tAddLink_Link.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAddLink_Link.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tAddLink_Link.Location = New System.Drawing.Point(115, 168)
        Me.tAddLink_Link.Name = "tAddLink_Link"
        Me.tAddLink_Link.Size = New System.Drawing.Size(100, 23)
        Me.tAddLink_Link.TabIndex = 369
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(11, 137)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 19)
        Me.Label22.TabIndex = 368
        Me.Label22.Text = "ROAD No"
        '
        'tAddLink_Road
        '
        Me.tAddLink_Road.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tAddLink_Road.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tAddLink_Road.Location = New System.Drawing.Point(115, 135)
        Me.tAddLink_Road.Name = "tAddLink_Road"
        Me.tAddLink_Road.Size = New System.Drawing.Size(100, 23)
        Me.tAddLink_Road.TabIndex = 367
        '
        'butClosewAddLink
        '
        Me.butClosewAddLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butClosewAddLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClosewAddLink.Location = New System.Drawing.Point(248, 23)
        Me.butClosewAddLink.Name = "butClosewAddLink"
        Me.butClosewAddLink.Size = New System.Drawing.Size(52, 48)
        Me.butClosewAddLink.TabIndex = 366
        Me.butClosewAddLink.Text = "x"
        Me.butClosewAddLink.UseVisualStyleBackColor = False
        '
        'ListVillages
        '
        Me.ListVillages.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListVillages.FormattingEnabled = True
        Me.ListVillages.ItemHeight = 17
        Me.ListVillages.Location = New System.Drawing.Point(1269, 280)
        Me.ListVillages.Name = "ListVillages"
        Me.ListVillages.Size = New System.Drawing.Size(154, 106)
        Me.ListVillages.Sorted = True
        Me.ListVillages.TabIndex = 449
        '
        'labClickEnd
        '
        Me.labClickEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.labClickEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labClickEnd.Location = New System.Drawing.Point(313, 807)
        Me.labClickEnd.Name = "labClickEnd"
        Me.labClickEnd.Size = New System.Drawing.Size(664, 41)
        Me.labClickEnd.TabIndex = 435
        Me.labClickEnd.Text = "CLICK END POINT OF NEW LINK"
        Me.labClickEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labClickEnd.Visible = False
        '
        'labGPSLon
        '
        Me.labGPSLon.AutoSize = True
        Me.labGPSLon.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labGPSLon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labGPSLon.Location = New System.Drawing.Point(958, 742)
        Me.labGPSLon.Name = "labGPSLon"
        Me.labGPSLon.Size = New System.Drawing.Size(116, 13)
        Me.labGPSLon.TabIndex = 430
        Me.labGPSLon.Text = "GPS not connected"
        '
        'wMarkNA
        '
        Me.wMarkNA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wMarkNA.Controls.Add(Me.lnaVillage)
        Me.wMarkNA.Controls.Add(Me.tnaVillage)
        Me.wMarkNA.Controls.Add(Me.rbConstruction)
        Me.wMarkNA.Controls.Add(Me.rbNA)
        Me.wMarkNA.Controls.Add(Me.Label20)
        Me.wMarkNA.Controls.Add(Me.Label21)
        Me.wMarkNA.Controls.Add(Me.tCurrentLM1)
        Me.wMarkNA.Controls.Add(Me.tCurrentDistrict1)
        Me.wMarkNA.Controls.Add(Me.Label23)
        Me.wMarkNA.Controls.Add(Me.butMarkNAOK)
        Me.wMarkNA.Controls.Add(Me.Label24)
        Me.wMarkNA.Controls.Add(Me.tNALink)
        Me.wMarkNA.Controls.Add(Me.Label25)
        Me.wMarkNA.Controls.Add(Me.tNARoad)
        Me.wMarkNA.Controls.Add(Me.butClosewMarkNA)
        Me.wMarkNA.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.wMarkNA.Location = New System.Drawing.Point(42, 218)
        Me.wMarkNA.Name = "wMarkNA"
        Me.wMarkNA.Size = New System.Drawing.Size(308, 345)
        Me.wMarkNA.TabIndex = 433
        Me.wMarkNA.TabStop = False
        Me.wMarkNA.Text = "Mark Link as NA or Constr."
        Me.wMarkNA.Visible = False
        '
        'lnaVillage
        '
        Me.lnaVillage.AutoSize = True
        Me.lnaVillage.BackColor = System.Drawing.Color.Transparent
        Me.lnaVillage.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lnaVillage.Location = New System.Drawing.Point(12, 101)
        Me.lnaVillage.Name = "lnaVillage"
        Me.lnaVillage.Size = New System.Drawing.Size(60, 19)
        Me.lnaVillage.TabIndex = 380
        Me.lnaVillage.Text = "Village"
        '
        'tnaVillage
        '
        Me.tnaVillage.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tnaVillage.Enabled = False
        Me.tnaVillage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tnaVillage.Location = New System.Drawing.Point(116, 99)
        Me.tnaVillage.Name = "tnaVillage"
        Me.tnaVillage.Size = New System.Drawing.Size(100, 23)
        Me.tnaVillage.TabIndex = 379
        '
        'rbConstruction
        '
        Me.rbConstruction.AutoSize = True
        Me.rbConstruction.Checked = True
        Me.rbConstruction.Location = New System.Drawing.Point(63, 247)
        Me.rbConstruction.Name = "rbConstruction"
        Me.rbConstruction.Size = New System.Drawing.Size(151, 28)
        Me.rbConstruction.TabIndex = 378
        Me.rbConstruction.TabStop = True
        Me.rbConstruction.Text = "Construction"
        Me.rbConstruction.UseVisualStyleBackColor = True
        '
        'rbNA
        '
        Me.rbNA.AutoSize = True
        Me.rbNA.Location = New System.Drawing.Point(63, 212)
        Me.rbNA.Name = "rbNA"
        Me.rbNA.Size = New System.Drawing.Size(167, 28)
        Me.rbNA.TabIndex = 377
        Me.rbNA.Text = "Not Accessible"
        Me.rbNA.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 19)
        Me.Label20.TabIndex = 376
        Me.Label20.Text = "LM"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 19)
        Me.Label21.TabIndex = 375
        Me.Label21.Text = "District"
        '
        'tCurrentLM1
        '
        Me.tCurrentLM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tCurrentLM1.Enabled = False
        Me.tCurrentLM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tCurrentLM1.Location = New System.Drawing.Point(116, 62)
        Me.tCurrentLM1.Name = "tCurrentLM1"
        Me.tCurrentLM1.Size = New System.Drawing.Size(100, 23)
        Me.tCurrentLM1.TabIndex = 374
        '
        'tCurrentDistrict1
        '
        Me.tCurrentDistrict1.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tCurrentDistrict1.Enabled = False
        Me.tCurrentDistrict1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tCurrentDistrict1.Location = New System.Drawing.Point(116, 29)
        Me.tCurrentDistrict1.Name = "tCurrentDistrict1"
        Me.tCurrentDistrict1.Size = New System.Drawing.Size(100, 23)
        Me.tCurrentDistrict1.TabIndex = 373
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 195)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 15)
        Me.Label23.TabIndex = 372
        '
        'butMarkNAOK
        '
        Me.butMarkNAOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butMarkNAOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butMarkNAOK.Location = New System.Drawing.Point(44, 287)
        Me.butMarkNAOK.Name = "butMarkNAOK"
        Me.butMarkNAOK.Size = New System.Drawing.Size(222, 48)
        Me.butMarkNAOK.TabIndex = 371
        Me.butMarkNAOK.Text = "MARK LINK"
        Me.butMarkNAOK.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 175)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 19)
        Me.Label24.TabIndex = 370
        Me.Label24.Text = "Link No"
        '
        'tNALink
        '
        Me.tNALink.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tNALink.Enabled = False
        Me.tNALink.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tNALink.Location = New System.Drawing.Point(116, 173)
        Me.tNALink.Name = "tNALink"
        Me.tNALink.Size = New System.Drawing.Size(100, 23)
        Me.tNALink.TabIndex = 369
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(11, 141)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 19)
        Me.Label25.TabIndex = 368
        Me.Label25.Text = "ROAD No"
        '
        'tNARoad
        '
        Me.tNARoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.tNARoad.Enabled = False
        Me.tNARoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tNARoad.Location = New System.Drawing.Point(115, 139)
        Me.tNARoad.Name = "tNARoad"
        Me.tNARoad.Size = New System.Drawing.Size(100, 23)
        Me.tNARoad.TabIndex = 367
        '
        'butClosewMarkNA
        '
        Me.butClosewMarkNA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butClosewMarkNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butClosewMarkNA.Location = New System.Drawing.Point(248, 25)
        Me.butClosewMarkNA.Name = "butClosewMarkNA"
        Me.butClosewMarkNA.Size = New System.Drawing.Size(52, 48)
        Me.butClosewMarkNA.TabIndex = 366
        Me.butClosewMarkNA.Text = "x"
        Me.butClosewMarkNA.UseVisualStyleBackColor = False
        '
        'LabClickStart
        '
        Me.LabClickStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabClickStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabClickStart.Location = New System.Drawing.Point(3, 791)
        Me.LabClickStart.Name = "LabClickStart"
        Me.LabClickStart.Size = New System.Drawing.Size(664, 41)
        Me.LabClickStart.TabIndex = 434
        Me.LabClickStart.Text = "CLICK START POINT OF NEW LINK"
        Me.LabClickStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabClickStart.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 5000
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1045, 807)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "1250 x 780"
        '
        'labReadshp
        '
        Me.labReadshp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.labReadshp.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labReadshp.Location = New System.Drawing.Point(30, 791)
        Me.labReadshp.Name = "labReadshp"
        Me.labReadshp.Size = New System.Drawing.Size(947, 83)
        Me.labReadshp.TabIndex = 438
        Me.labReadshp.Text = "READING shp File......Please be Patient"
        Me.labReadshp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labReadshp.Visible = False
        '
        'labStatus
        '
        Me.labStatus.AutoSize = True
        Me.labStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labStatus.Location = New System.Drawing.Point(962, 450)
        Me.labStatus.Name = "labStatus"
        Me.labStatus.Size = New System.Drawing.Size(15, 15)
        Me.labStatus.TabIndex = 440
        Me.labStatus.Text = "?"
        Me.labStatus.Visible = False
        '
        'butCancel
        '
        Me.butCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.butCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butCancel.Location = New System.Drawing.Point(1118, 689)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(123, 49)
        Me.butCancel.TabIndex = 441
        Me.butCancel.Text = "CANCEL"
        Me.butCancel.UseVisualStyleBackColor = False
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L1.Location = New System.Drawing.Point(1058, 83)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(31, 13)
        Me.L1.TabIndex = 442
        Me.L1.Text = "(100)"
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L2.Location = New System.Drawing.Point(1058, 102)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(31, 13)
        Me.L2.TabIndex = 443
        Me.L2.Text = "(100)"
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L3.Location = New System.Drawing.Point(1058, 140)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(31, 13)
        Me.L3.TabIndex = 444
        Me.L3.Text = "(100)"
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L4.Location = New System.Drawing.Point(1058, 121)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(31, 13)
        Me.L4.TabIndex = 445
        Me.L4.Text = "(100)"
        '
        'L5
        '
        Me.L5.AutoSize = True
        Me.L5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L5.Location = New System.Drawing.Point(1204, 64)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(31, 13)
        Me.L5.TabIndex = 446
        Me.L5.Text = "(100)"
        Me.L5.Visible = False
        '
        'ListLinksdup
        '
        Me.ListLinksdup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListLinksdup.FormattingEnabled = True
        Me.ListLinksdup.Location = New System.Drawing.Point(1344, 252)
        Me.ListLinksdup.Name = "ListLinksdup"
        Me.ListLinksdup.Size = New System.Drawing.Size(176, 43)
        Me.ListLinksdup.Sorted = True
        Me.ListLinksdup.TabIndex = 447
        '
        'cUseBin
        '
        Me.cUseBin.AutoSize = True
        Me.cUseBin.Checked = True
        Me.cUseBin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cUseBin.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cUseBin.Location = New System.Drawing.Point(1294, 41)
        Me.cUseBin.Name = "cUseBin"
        Me.cUseBin.Size = New System.Drawing.Size(83, 21)
        Me.cUseBin.TabIndex = 448
        Me.cUseBin.Text = "Use Bin"
        Me.cUseBin.UseVisualStyleBackColor = True
        Me.cUseBin.Visible = False
        '
        'labLMs
        '
        Me.labLMs.AutoSize = True
        Me.labLMs.BackColor = System.Drawing.Color.White
        Me.labLMs.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labLMs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labLMs.Location = New System.Drawing.Point(464, 730)
        Me.labLMs.Name = "labLMs"
        Me.labLMs.Size = New System.Drawing.Size(127, 20)
        Me.labLMs.TabIndex = 450
        Me.labLMs.Text = "None Selected"
        '
        'ListStatusNew
        '
        Me.ListStatusNew.FormattingEnabled = True
        Me.ListStatusNew.Location = New System.Drawing.Point(597, 467)
        Me.ListStatusNew.Name = "ListStatusNew"
        Me.ListStatusNew.Size = New System.Drawing.Size(318, 95)
        Me.ListStatusNew.TabIndex = 451
        Me.ListStatusNew.Visible = False
        '
        'ListBMSLinks
        '
        Me.ListBMSLinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListBMSLinks.FormattingEnabled = True
        Me.ListBMSLinks.ItemHeight = 17
        Me.ListBMSLinks.Location = New System.Drawing.Point(1108, 534)
        Me.ListBMSLinks.Name = "ListBMSLinks"
        Me.ListBMSLinks.Size = New System.Drawing.Size(130, 174)
        Me.ListBMSLinks.Sorted = True
        Me.ListBMSLinks.TabIndex = 452
        Me.ListBMSLinks.Visible = False
        '
        'tListLinks
        '
        Me.tListLinks.Location = New System.Drawing.Point(955, 448)
        Me.tListLinks.Name = "tListLinks"
        Me.tListLinks.Size = New System.Drawing.Size(130, 19)
        Me.tListLinks.TabIndex = 453
        Me.tListLinks.Text = "All Links"
        Me.tListLinks.Visible = False
        '
        'tListBMSLinks
        '
        Me.tListBMSLinks.Location = New System.Drawing.Point(1111, 449)
        Me.tListBMSLinks.Name = "tListBMSLinks"
        Me.tListBMSLinks.Size = New System.Drawing.Size(130, 19)
        Me.tListBMSLinks.TabIndex = 454
        Me.tListBMSLinks.Text = "Links with Structures"
        Me.tListBMSLinks.Visible = False
        '
        'labLatLon1
        '
        Me.labLatLon1.BackColor = System.Drawing.Color.White
        Me.labLatLon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labLatLon1.Location = New System.Drawing.Point(730, 711)
        Me.labLatLon1.Name = "labLatLon1"
        Me.labLatLon1.Size = New System.Drawing.Size(209, 19)
        Me.labLatLon1.TabIndex = 455
        '
        'cBridges
        '
        Me.cBridges.AutoSize = True
        Me.cBridges.Checked = True
        Me.cBridges.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cBridges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBridges.Location = New System.Drawing.Point(953, 157)
        Me.cBridges.Name = "cBridges"
        Me.cBridges.Size = New System.Drawing.Size(61, 17)
        Me.cBridges.TabIndex = 456
        Me.cBridges.Text = "Bridges"
        Me.cBridges.UseVisualStyleBackColor = True
        '
        'cMC
        '
        Me.cMC.AutoSize = True
        Me.cMC.Checked = True
        Me.cMC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMC.Location = New System.Drawing.Point(953, 176)
        Me.cMC.Name = "cMC"
        Me.cMC.Size = New System.Drawing.Size(93, 17)
        Me.cMC.TabIndex = 457
        Me.cMC.Text = "Major Culverts"
        Me.cMC.UseVisualStyleBackColor = True
        '
        'cLC
        '
        Me.cLC.AutoSize = True
        Me.cLC.Checked = True
        Me.cLC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cLC.Location = New System.Drawing.Point(953, 195)
        Me.cLC.Name = "cLC"
        Me.cLC.Size = New System.Drawing.Size(101, 17)
        Me.cLC.TabIndex = 458
        Me.cLC.Text = "Lesser  Culverts"
        Me.cLC.UseVisualStyleBackColor = True
        '
        'cLCLabels
        '
        Me.cLCLabels.AutoSize = True
        Me.cLCLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cLCLabels.Location = New System.Drawing.Point(1118, 195)
        Me.cLCLabels.Name = "cLCLabels"
        Me.cLCLabels.Size = New System.Drawing.Size(127, 17)
        Me.cLCLabels.TabIndex = 462
        Me.cLCLabels.Text = "Lesser Culvert Labels"
        Me.cLCLabels.UseVisualStyleBackColor = True
        '
        'cMCLabels
        '
        Me.cMCLabels.AutoSize = True
        Me.cMCLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMCLabels.Location = New System.Drawing.Point(1118, 176)
        Me.cMCLabels.Name = "cMCLabels"
        Me.cMCLabels.Size = New System.Drawing.Size(122, 17)
        Me.cMCLabels.TabIndex = 461
        Me.cMCLabels.Text = "Major Culvert Labels"
        Me.cMCLabels.UseVisualStyleBackColor = True
        '
        'cBridgesLabels
        '
        Me.cBridgesLabels.AutoSize = True
        Me.cBridgesLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBridgesLabels.Location = New System.Drawing.Point(1118, 157)
        Me.cBridgesLabels.Name = "cBridgesLabels"
        Me.cBridgesLabels.Size = New System.Drawing.Size(90, 17)
        Me.cBridgesLabels.TabIndex = 460
        Me.cBridgesLabels.Text = "Bridge Labels"
        Me.cBridgesLabels.UseVisualStyleBackColor = True
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(1282, 184)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(225, 69)
        Me.ListBox3.TabIndex = 463
        '
        'PictureBox2BMS
        '
        Me.PictureBox2BMS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2BMS.Image = CType(resources.GetObject("PictureBox2BMS.Image"), System.Drawing.Image)
        Me.PictureBox2BMS.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox2BMS.Name = "PictureBox2BMS"
        Me.PictureBox2BMS.Size = New System.Drawing.Size(125, 160)
        Me.PictureBox2BMS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2BMS.TabIndex = 459
        Me.PictureBox2BMS.TabStop = False
        Me.PictureBox2BMS.Visible = False
        '
        'PicPad
        '
        Me.PicPad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPad.Location = New System.Drawing.Point(356, 534)
        Me.PicPad.Name = "PicPad"
        Me.PicPad.Size = New System.Drawing.Size(235, 209)
        Me.PicPad.TabIndex = 432
        Me.PicPad.TabStop = False
        Me.PicPad.Visible = False
        '
        'labGPSPos
        '
        Me.labGPSPos.AutoSize = True
        Me.labGPSPos.BackColor = System.Drawing.Color.White
        Me.labGPSPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.labGPSPos.ForeColor = System.Drawing.Color.Red
        Me.labGPSPos.Image = CType(resources.GetObject("labGPSPos.Image"), System.Drawing.Image)
        Me.labGPSPos.Location = New System.Drawing.Point(944, 797)
        Me.labGPSPos.Name = "labGPSPos"
        Me.labGPSPos.Size = New System.Drawing.Size(14, 13)
        Me.labGPSPos.TabIndex = 431
        Me.labGPSPos.Text = "+"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(125, 160)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PicGPS
        '
        Me.PicGPS.BackColor = System.Drawing.Color.Azure
        Me.PicGPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicGPS.Location = New System.Drawing.Point(0, 1)
        Me.PicGPS.Name = "PicGPS"
        Me.PicGPS.Size = New System.Drawing.Size(945, 754)
        Me.PicGPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGPS.TabIndex = 4
        Me.PicGPS.TabStop = False
        '
        'fMainGUI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 762)
        Me.ControlBox = False
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.cLCLabels)
        Me.Controls.Add(Me.cMCLabels)
        Me.Controls.Add(Me.cBridgesLabels)
        Me.Controls.Add(Me.ListLinks)
        Me.Controls.Add(Me.PictureBox2BMS)
        Me.Controls.Add(Me.cLC)
        Me.Controls.Add(Me.cMC)
        Me.Controls.Add(Me.cBridges)
        Me.Controls.Add(Me.ListVillages)
        Me.Controls.Add(Me.labLatLon1)
        Me.Controls.Add(Me.tListBMSLinks)
        Me.Controls.Add(Me.tListLinks)
        Me.Controls.Add(Me.ListBMSLinks)
        Me.Controls.Add(Me.cmboLM0)
        Me.Controls.Add(Me.ListStatusNew)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListStatus)
        Me.Controls.Add(Me.ListPlaces)
        Me.Controls.Add(Me.LabClickStart)
        Me.Controls.Add(Me.labClickEnd)
        Me.Controls.Add(Me.wAddLink)
        Me.Controls.Add(Me.labReadshp)
        Me.Controls.Add(Me.labLMs)
        Me.Controls.Add(Me.wMarkNA)
        Me.Controls.Add(Me.cUseBin)
        Me.Controls.Add(Me.ListLinksdup)
        Me.Controls.Add(Me.L5)
        Me.Controls.Add(Me.L4)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.labStatus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PicPad)
        Me.Controls.Add(Me.labGPSPos)
        Me.Controls.Add(Me.labGPSLon)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.LSelectedPlace)
        Me.Controls.Add(Me.boxSetup)
        Me.Controls.Add(Me.cRALRoadsL)
        Me.Controls.Add(Me.cPlacesL)
        Me.Controls.Add(Me.cNRoadsL)
        Me.Controls.Add(Me.cBordersL)
        Me.Controls.Add(Me.ListRAL)
        Me.Controls.Add(Me.ListNRoads)
        Me.Controls.Add(Me.ListLM)
        Me.Controls.Add(Me.butSelectPlace)
        Me.Controls.Add(Me.labDistrict)
        Me.Controls.Add(Me.cPlaces)
        Me.Controls.Add(Me.cRALRoads)
        Me.Controls.Add(Me.cNRoads)
        Me.Controls.Add(Me.cBorders)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.butUpdateStatus)
        Me.Controls.Add(Me.butShpFile)
        Me.Controls.Add(Me.cShowGrid)
        Me.Controls.Add(Me.labLM)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ListXY)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.butFit)
        Me.Controls.Add(Me.cLinkLabels)
        Me.Controls.Add(Me.LFont08)
        Me.Controls.Add(Me.LFont14)
        Me.Controls.Add(Me.LFont10)
        Me.Controls.Add(Me.LFont12)
        Me.Controls.Add(Me.LFont16)
        Me.Controls.Add(Me.butDB)
        Me.Controls.Add(Me.butDR)
        Me.Controls.Add(Me.butDBrown)
        Me.Controls.Add(Me.butDY)
        Me.Controls.Add(Me.butBDGreen)
        Me.Controls.Add(Me.butDGreen)
        Me.Controls.Add(Me.butLR)
        Me.Controls.Add(Me.butLBrown)
        Me.Controls.Add(Me.butLY)
        Me.Controls.Add(Me.butBLGreen)
        Me.Controls.Add(Me.butLGreen)
        Me.Controls.Add(Me.butLB)
        Me.Controls.Add(Me.labLatLon)
        Me.Controls.Add(Me.labScale)
        Me.Controls.Add(Me.labMousePosition)
        Me.Controls.Add(Me.labGPSLat)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LSelectedLink)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.butSelectLink)
        Me.Controls.Add(Me.butNewLink)
        Me.Controls.Add(Me.butMarkNA)
        Me.Controls.Add(Me.butSetup)
        Me.Controls.Add(Me.butRedraw)
        Me.Controls.Add(Me.butDone)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.butPan)
        Me.Controls.Add(Me.butCentreGPS)
        Me.Controls.Add(Me.butZoomIn)
        Me.Controls.Add(Me.butZoomOut)
        Me.Controls.Add(Me.butInitialScale)
        Me.Controls.Add(Me.butPreviousScale)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PicGPS)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fMainGUI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VISUAL ASSESSMENT : Graphical User Interface"
        Me.boxSetup.ResumeLayout(False)
        Me.boxSetup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.wAddLink.ResumeLayout(False)
        Me.wAddLink.PerformLayout()
        Me.wMarkNA.ResumeLayout(False)
        Me.wMarkNA.PerformLayout()
        CType(Me.PictureBox2BMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGPS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
