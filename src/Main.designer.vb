Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.gbFindEthernet = New System.Windows.Forms.GroupBox()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.btnSearchQUALALIO = New System.Windows.Forms.Button()
        Me.lbQUALALIO = New System.Windows.Forms.ListBox()
        Me.gbNetworkAdapter = New System.Windows.Forms.GroupBox()
        Me.btnRefreshNetwork = New System.Windows.Forms.Button()
        Me.lbNetworkAdapter = New System.Windows.Forms.ListBox()
        Me.gbGetEth1 = New System.Windows.Forms.GroupBox()
        Me.cbTCPmodeEth1Get = New System.Windows.Forms.ComboBox()
        Me.tbEth1PortGet = New System.Windows.Forms.TextBox()
        Me.lbGetProtocolEth1 = New System.Windows.Forms.Label()
        Me.cbEth1ProtocolGet = New System.Windows.Forms.ComboBox()
        Me.lbGetPortEth1 = New System.Windows.Forms.Label()
        Me.tbEth1IPGet = New System.Windows.Forms.TextBox()
        Me.lbIPGetEth1 = New System.Windows.Forms.Label()
        Me.btnGetEth1 = New System.Windows.Forms.Button()
        Me.BWGetEth = New System.ComponentModel.BackgroundWorker()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.TimerSetGetDSP = New System.Windows.Forms.Timer(Me.components)
        Me.gbSetxPicoIP = New System.Windows.Forms.GroupBox()
        Me.btnSetxPicoIP = New System.Windows.Forms.Button()
        Me.mtbIPxPicoNew = New System.Windows.Forms.MaskedTextBox()
        Me.lbIPxPicoNew = New System.Windows.Forms.Label()
        Me.TimerXPico = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbFaderBlock = New System.Windows.Forms.Label()
        Me.cbFaderBlock = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr8 = New System.Windows.Forms.Label()
        Me.cbF8 = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr7 = New System.Windows.Forms.Label()
        Me.cbF7 = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr6 = New System.Windows.Forms.Label()
        Me.cbF6 = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr5 = New System.Windows.Forms.Label()
        Me.cbF5 = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr4 = New System.Windows.Forms.Label()
        Me.cbF4 = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr3 = New System.Windows.Forms.Label()
        Me.cbF3 = New System.Windows.Forms.ComboBox()
        Me.lbFaderNr2 = New System.Windows.Forms.Label()
        Me.cbF2 = New System.Windows.Forms.ComboBox()
        Me.lbMaxLvl = New System.Windows.Forms.Label()
        Me.lbFaderNr1 = New System.Windows.Forms.Label()
        Me.cbF1 = New System.Windows.Forms.ComboBox()
        Me.lbLED4 = New System.Windows.Forms.Label()
        Me.lbLED3 = New System.Windows.Forms.Label()
        Me.lbLED2 = New System.Windows.Forms.Label()
        Me.lbLED1 = New System.Windows.Forms.Label()
        Me.lbButton4 = New System.Windows.Forms.Label()
        Me.lbButton3 = New System.Windows.Forms.Label()
        Me.lbButton2 = New System.Windows.Forms.Label()
        Me.lbButton1 = New System.Windows.Forms.Label()
        Me.lbLEDCh = New System.Windows.Forms.Label()
        Me.lbLEDBlock = New System.Windows.Forms.Label()
        Me.cbLEDBlock = New System.Windows.Forms.ComboBox()
        Me.lbButtonBlock = New System.Windows.Forms.Label()
        Me.cbButtonBlock = New System.Windows.Forms.ComboBox()
        Me.gbSetEth1 = New System.Windows.Forms.GroupBox()
        Me.lbSetPortEth1 = New System.Windows.Forms.Label()
        Me.mtbPortEth1 = New System.Windows.Forms.MaskedTextBox()
        Me.cbProtocolEth1 = New System.Windows.Forms.ComboBox()
        Me.btnSetEth1new = New System.Windows.Forms.Button()
        Me.mtbIPDSPEth1New = New System.Windows.Forms.MaskedTextBox()
        Me.lbIPSetEth1 = New System.Windows.Forms.Label()
        Me.BWSetEth = New System.ComponentModel.BackgroundWorker()
        Me.lbNexiaInfo2 = New System.Windows.Forms.Label()
        Me.lbNexiaInfo1 = New System.Windows.Forms.Label()
        Me.lbNexiaSystem = New System.Windows.Forms.Label()
        Me.cbNexiaSystem = New System.Windows.Forms.ComboBox()
        Me.lbDSP = New System.Windows.Forms.Label()
        Me.cbBiampDSP = New System.Windows.Forms.ComboBox()
        Me.btnGetSettings = New System.Windows.Forms.Button()
        Me.btnIdentify = New System.Windows.Forms.Button()
        Me.gbFader1 = New System.Windows.Forms.GroupBox()
        Me.gbButton1 = New System.Windows.Forms.GroupBox()
        Me.gbLED1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pbLogo1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForSWUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tcQUALALIO = New System.Windows.Forms.TabControl()
        Me.ARVIGOmoto3 = New System.Windows.Forms.TabPage()
        Me.gbdbtolevel = New System.Windows.Forms.GroupBox()
        Me.mtbCalc = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbdB = New System.Windows.Forms.Label()
        Me.tbCalcResult = New System.Windows.Forms.TextBox()
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.btnSendSettings = New System.Windows.Forms.Button()
        Me.gbFWVersion = New System.Windows.Forms.GroupBox()
        Me.tbFWVersion = New System.Windows.Forms.TextBox()
        Me.btnGetFWVersion = New System.Windows.Forms.Button()
        Me.gbFader = New System.Windows.Forms.GroupBox()
        Me.cbxHeartbeat = New System.Windows.Forms.CheckBox()
        Me.mtbHB = New System.Windows.Forms.MaskedTextBox()
        Me.lbHB = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.mtbL5 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbL4 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbL3 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbL2 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbL1 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbB5 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbB4 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbB3 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbB2 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbB1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbFaderID = New System.Windows.Forms.Label()
        Me.mtbmaxF16 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF15 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF14 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF13 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF12 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF11 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF10 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF9 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF8 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF7 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF6 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF5 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF4 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF3 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF2 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbmaxF1 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF16 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF15 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF14 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF13 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF12 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF11 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF10 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF9 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF8 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF7 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF6 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF5 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF4 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF3 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF2 = New System.Windows.Forms.MaskedTextBox()
        Me.mtbF1 = New System.Windows.Forms.MaskedTextBox()
        Me.btnAllLog = New System.Windows.Forms.Button()
        Me.btnAllLin = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbButtonOn = New System.Windows.Forms.ComboBox()
        Me.lbFmode1 = New System.Windows.Forms.Label()
        Me.lbFcurve1 = New System.Windows.Forms.Label()
        Me.cbButtonOff = New System.Windows.Forms.ComboBox()
        Me.lbF16 = New System.Windows.Forms.Label()
        Me.lbF15 = New System.Windows.Forms.Label()
        Me.lbF14 = New System.Windows.Forms.Label()
        Me.lbF13 = New System.Windows.Forms.Label()
        Me.lbF12 = New System.Windows.Forms.Label()
        Me.lbF11 = New System.Windows.Forms.Label()
        Me.lbF9 = New System.Windows.Forms.Label()
        Me.lbF10 = New System.Windows.Forms.Label()
        Me.lbF8 = New System.Windows.Forms.Label()
        Me.lbF7 = New System.Windows.Forms.Label()
        Me.lbF6 = New System.Windows.Forms.Label()
        Me.lbF5 = New System.Windows.Forms.Label()
        Me.lbF4 = New System.Windows.Forms.Label()
        Me.lbF3 = New System.Windows.Forms.Label()
        Me.lbF2 = New System.Windows.Forms.Label()
        Me.lbF1 = New System.Windows.Forms.Label()
        Me.cbF16dis = New System.Windows.Forms.CheckBox()
        Me.cbF15dis = New System.Windows.Forms.CheckBox()
        Me.cbF14dis = New System.Windows.Forms.CheckBox()
        Me.cbF13dis = New System.Windows.Forms.CheckBox()
        Me.cbF12dis = New System.Windows.Forms.CheckBox()
        Me.cbF11dis = New System.Windows.Forms.CheckBox()
        Me.cbF10dis = New System.Windows.Forms.CheckBox()
        Me.cbF9dis = New System.Windows.Forms.CheckBox()
        Me.cbF8dis = New System.Windows.Forms.CheckBox()
        Me.cbF7dis = New System.Windows.Forms.CheckBox()
        Me.cbF6dis = New System.Windows.Forms.CheckBox()
        Me.cbF5dis = New System.Windows.Forms.CheckBox()
        Me.cbF4dis = New System.Windows.Forms.CheckBox()
        Me.cbF3dis = New System.Windows.Forms.CheckBox()
        Me.cbF2dis = New System.Windows.Forms.CheckBox()
        Me.cbF1dis = New System.Windows.Forms.CheckBox()
        Me.pF16c = New System.Windows.Forms.Panel()
        Me.rbF16c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF16c_1 = New System.Windows.Forms.RadioButton()
        Me.pF15c = New System.Windows.Forms.Panel()
        Me.rbF15c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF15c_1 = New System.Windows.Forms.RadioButton()
        Me.pF14c = New System.Windows.Forms.Panel()
        Me.rbF14c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF14c_1 = New System.Windows.Forms.RadioButton()
        Me.pF13c = New System.Windows.Forms.Panel()
        Me.rbF13c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF13c_1 = New System.Windows.Forms.RadioButton()
        Me.pF12c = New System.Windows.Forms.Panel()
        Me.rbF12c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF12c_1 = New System.Windows.Forms.RadioButton()
        Me.pF11c = New System.Windows.Forms.Panel()
        Me.rbF11c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF11c_1 = New System.Windows.Forms.RadioButton()
        Me.pF10c = New System.Windows.Forms.Panel()
        Me.rbF10c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF10c_1 = New System.Windows.Forms.RadioButton()
        Me.pF9c = New System.Windows.Forms.Panel()
        Me.rbF9c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF9c_1 = New System.Windows.Forms.RadioButton()
        Me.pF8c = New System.Windows.Forms.Panel()
        Me.rbF8c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF8c_1 = New System.Windows.Forms.RadioButton()
        Me.pF7c = New System.Windows.Forms.Panel()
        Me.rbF7c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF7c_1 = New System.Windows.Forms.RadioButton()
        Me.pF6c = New System.Windows.Forms.Panel()
        Me.rbF6c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF6c_1 = New System.Windows.Forms.RadioButton()
        Me.pF5c = New System.Windows.Forms.Panel()
        Me.rbF5c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF5c_1 = New System.Windows.Forms.RadioButton()
        Me.pF4c = New System.Windows.Forms.Panel()
        Me.rbF4c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF4c_1 = New System.Windows.Forms.RadioButton()
        Me.pF3c = New System.Windows.Forms.Panel()
        Me.rbF3c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF3c_1 = New System.Windows.Forms.RadioButton()
        Me.pF2c = New System.Windows.Forms.Panel()
        Me.rbF2c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF2c_1 = New System.Windows.Forms.RadioButton()
        Me.pF1c = New System.Windows.Forms.Panel()
        Me.rbF1c_2 = New System.Windows.Forms.RadioButton()
        Me.rbF1c_1 = New System.Windows.Forms.RadioButton()
        Me.cbDualFader = New System.Windows.Forms.CheckBox()
        Me.NetworkSetup = New System.Windows.Forms.TabPage()
        Me.Calibration = New System.Windows.Forms.TabPage()
        Me.btnStartCalibration = New System.Windows.Forms.Button()
        Me.btnGetCalValues = New System.Windows.Forms.Button()
        Me.ARVIGOnano = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pbProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.TimerDisconnect = New System.Windows.Forms.Timer(Me.components)
        Me.TimerGetSettings = New System.Windows.Forms.Timer(Me.components)
        Me.gbFindEthernet.SuspendLayout()
        Me.gbNetworkAdapter.SuspendLayout()
        Me.gbGetEth1.SuspendLayout()
        Me.gbSetEth1.SuspendLayout()
        Me.gbFader1.SuspendLayout()
        Me.gbButton1.SuspendLayout()
        Me.gbLED1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbLogo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.tcQUALALIO.SuspendLayout()
        Me.ARVIGOmoto3.SuspendLayout()
        Me.gbdbtolevel.SuspendLayout()
        Me.gbFWVersion.SuspendLayout()
        Me.gbFader.SuspendLayout()
        Me.pF16c.SuspendLayout()
        Me.pF15c.SuspendLayout()
        Me.pF14c.SuspendLayout()
        Me.pF13c.SuspendLayout()
        Me.pF12c.SuspendLayout()
        Me.pF11c.SuspendLayout()
        Me.pF10c.SuspendLayout()
        Me.pF9c.SuspendLayout()
        Me.pF8c.SuspendLayout()
        Me.pF7c.SuspendLayout()
        Me.pF6c.SuspendLayout()
        Me.pF5c.SuspendLayout()
        Me.pF4c.SuspendLayout()
        Me.pF3c.SuspendLayout()
        Me.pF2c.SuspendLayout()
        Me.pF1c.SuspendLayout()
        Me.NetworkSetup.SuspendLayout()
        Me.Calibration.SuspendLayout()
        Me.ARVIGOnano.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbFindEthernet
        '
        Me.gbFindEthernet.Controls.Add(Me.btnConnect)
        Me.gbFindEthernet.Controls.Add(Me.btnSearchQUALALIO)
        Me.gbFindEthernet.Controls.Add(Me.lbQUALALIO)
        Me.gbFindEthernet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFindEthernet.Location = New System.Drawing.Point(12, 35)
        Me.gbFindEthernet.Name = "gbFindEthernet"
        Me.gbFindEthernet.Size = New System.Drawing.Size(424, 87)
        Me.gbFindEthernet.TabIndex = 52
        Me.gbFindEthernet.TabStop = False
        Me.gbFindEthernet.Text = "Find ARVIGOmoto in Network"
        '
        'btnConnect
        '
        Me.btnConnect.Enabled = False
        Me.btnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.Location = New System.Drawing.Point(343, 56)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnConnect.TabIndex = 67
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'btnSearchQUALALIO
        '
        Me.btnSearchQUALALIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchQUALALIO.Location = New System.Drawing.Point(343, 19)
        Me.btnSearchQUALALIO.Name = "btnSearchQUALALIO"
        Me.btnSearchQUALALIO.Size = New System.Drawing.Size(75, 23)
        Me.btnSearchQUALALIO.TabIndex = 1
        Me.btnSearchQUALALIO.Text = "Search"
        Me.btnSearchQUALALIO.UseVisualStyleBackColor = True
        '
        'lbQUALALIO
        '
        Me.lbQUALALIO.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbQUALALIO.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbQUALALIO.FormattingEnabled = True
        Me.lbQUALALIO.ItemHeight = 14
        Me.lbQUALALIO.Location = New System.Drawing.Point(6, 19)
        Me.lbQUALALIO.Name = "lbQUALALIO"
        Me.lbQUALALIO.Size = New System.Drawing.Size(331, 60)
        Me.lbQUALALIO.TabIndex = 1
        '
        'gbNetworkAdapter
        '
        Me.gbNetworkAdapter.Controls.Add(Me.btnRefreshNetwork)
        Me.gbNetworkAdapter.Controls.Add(Me.lbNetworkAdapter)
        Me.gbNetworkAdapter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNetworkAdapter.Location = New System.Drawing.Point(442, 35)
        Me.gbNetworkAdapter.Name = "gbNetworkAdapter"
        Me.gbNetworkAdapter.Size = New System.Drawing.Size(261, 87)
        Me.gbNetworkAdapter.TabIndex = 62
        Me.gbNetworkAdapter.TabStop = False
        Me.gbNetworkAdapter.Text = "Network adapter"
        Me.gbNetworkAdapter.Visible = False
        '
        'btnRefreshNetwork
        '
        Me.btnRefreshNetwork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshNetwork.Location = New System.Drawing.Point(180, 19)
        Me.btnRefreshNetwork.Name = "btnRefreshNetwork"
        Me.btnRefreshNetwork.Size = New System.Drawing.Size(75, 23)
        Me.btnRefreshNetwork.TabIndex = 0
        Me.btnRefreshNetwork.Text = "Refresh"
        Me.btnRefreshNetwork.UseVisualStyleBackColor = True
        Me.btnRefreshNetwork.Visible = False
        '
        'lbNetworkAdapter
        '
        Me.lbNetworkAdapter.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbNetworkAdapter.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNetworkAdapter.FormattingEnabled = True
        Me.lbNetworkAdapter.ItemHeight = 14
        Me.lbNetworkAdapter.Location = New System.Drawing.Point(6, 19)
        Me.lbNetworkAdapter.Name = "lbNetworkAdapter"
        Me.lbNetworkAdapter.Size = New System.Drawing.Size(168, 60)
        Me.lbNetworkAdapter.TabIndex = 0
        '
        'gbGetEth1
        '
        Me.gbGetEth1.Controls.Add(Me.cbTCPmodeEth1Get)
        Me.gbGetEth1.Controls.Add(Me.tbEth1PortGet)
        Me.gbGetEth1.Controls.Add(Me.lbGetProtocolEth1)
        Me.gbGetEth1.Controls.Add(Me.cbEth1ProtocolGet)
        Me.gbGetEth1.Controls.Add(Me.lbGetPortEth1)
        Me.gbGetEth1.Controls.Add(Me.tbEth1IPGet)
        Me.gbGetEth1.Controls.Add(Me.lbIPGetEth1)
        Me.gbGetEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGetEth1.Location = New System.Drawing.Point(328, 81)
        Me.gbGetEth1.Name = "gbGetEth1"
        Me.gbGetEth1.Size = New System.Drawing.Size(272, 117)
        Me.gbGetEth1.TabIndex = 2
        Me.gbGetEth1.TabStop = False
        Me.gbGetEth1.Text = "Get DSP IP"
        '
        'cbTCPmodeEth1Get
        '
        Me.cbTCPmodeEth1Get.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTCPmodeEth1Get.Enabled = False
        Me.cbTCPmodeEth1Get.FormattingEnabled = True
        Me.cbTCPmodeEth1Get.Items.AddRange(New Object() {"Client", "Server"})
        Me.cbTCPmodeEth1Get.Location = New System.Drawing.Point(187, 32)
        Me.cbTCPmodeEth1Get.Name = "cbTCPmodeEth1Get"
        Me.cbTCPmodeEth1Get.Size = New System.Drawing.Size(75, 21)
        Me.cbTCPmodeEth1Get.TabIndex = 2
        Me.cbTCPmodeEth1Get.Visible = False
        '
        'tbEth1PortGet
        '
        Me.tbEth1PortGet.Enabled = False
        Me.tbEth1PortGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEth1PortGet.Location = New System.Drawing.Point(81, 85)
        Me.tbEth1PortGet.Name = "tbEth1PortGet"
        Me.tbEth1PortGet.Size = New System.Drawing.Size(100, 20)
        Me.tbEth1PortGet.TabIndex = 6
        Me.tbEth1PortGet.Visible = False
        '
        'lbGetProtocolEth1
        '
        Me.lbGetProtocolEth1.AutoSize = True
        Me.lbGetProtocolEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGetProtocolEth1.Location = New System.Drawing.Point(9, 35)
        Me.lbGetProtocolEth1.Name = "lbGetProtocolEth1"
        Me.lbGetProtocolEth1.Size = New System.Drawing.Size(46, 13)
        Me.lbGetProtocolEth1.TabIndex = 0
        Me.lbGetProtocolEth1.Text = "Protocol"
        Me.lbGetProtocolEth1.Visible = False
        '
        'cbEth1ProtocolGet
        '
        Me.cbEth1ProtocolGet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEth1ProtocolGet.Enabled = False
        Me.cbEth1ProtocolGet.FormattingEnabled = True
        Me.cbEth1ProtocolGet.Items.AddRange(New Object() {"TCP", "UDP"})
        Me.cbEth1ProtocolGet.Location = New System.Drawing.Point(81, 32)
        Me.cbEth1ProtocolGet.Name = "cbEth1ProtocolGet"
        Me.cbEth1ProtocolGet.Size = New System.Drawing.Size(67, 21)
        Me.cbEth1ProtocolGet.TabIndex = 1
        Me.cbEth1ProtocolGet.Visible = False
        '
        'lbGetPortEth1
        '
        Me.lbGetPortEth1.AutoSize = True
        Me.lbGetPortEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGetPortEth1.Location = New System.Drawing.Point(9, 88)
        Me.lbGetPortEth1.Name = "lbGetPortEth1"
        Me.lbGetPortEth1.Size = New System.Drawing.Size(43, 13)
        Me.lbGetPortEth1.TabIndex = 5
        Me.lbGetPortEth1.Text = "Port Nr."
        Me.lbGetPortEth1.Visible = False
        '
        'tbEth1IPGet
        '
        Me.tbEth1IPGet.Enabled = False
        Me.tbEth1IPGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEth1IPGet.Location = New System.Drawing.Point(81, 59)
        Me.tbEth1IPGet.Name = "tbEth1IPGet"
        Me.tbEth1IPGet.Size = New System.Drawing.Size(100, 20)
        Me.tbEth1IPGet.TabIndex = 4
        '
        'lbIPGetEth1
        '
        Me.lbIPGetEth1.AutoSize = True
        Me.lbIPGetEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIPGetEth1.Location = New System.Drawing.Point(6, 62)
        Me.lbIPGetEth1.Name = "lbIPGetEth1"
        Me.lbIPGetEth1.Size = New System.Drawing.Size(61, 13)
        Me.lbIPGetEth1.TabIndex = 3
        Me.lbIPGetEth1.Text = " IP-Address"
        '
        'btnGetEth1
        '
        Me.btnGetEth1.Enabled = False
        Me.btnGetEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetEth1.Location = New System.Drawing.Point(213, 44)
        Me.btnGetEth1.Name = "btnGetEth1"
        Me.btnGetEth1.Size = New System.Drawing.Size(47, 23)
        Me.btnGetEth1.TabIndex = 7
        Me.btnGetEth1.Text = "Get"
        Me.btnGetEth1.UseVisualStyleBackColor = True
        '
        'BWGetEth
        '
        Me.BWGetEth.WorkerSupportsCancellation = True
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(693, 242)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(242, 316)
        Me.RichTextBox4.TabIndex = 64
        Me.RichTextBox4.Text = ""
        Me.RichTextBox4.Visible = False
        '
        'TimerSetGetDSP
        '
        Me.TimerSetGetDSP.Interval = 150
        '
        'gbSetxPicoIP
        '
        Me.gbSetxPicoIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSetxPicoIP.Location = New System.Drawing.Point(5, 6)
        Me.gbSetxPicoIP.Name = "gbSetxPicoIP"
        Me.gbSetxPicoIP.Size = New System.Drawing.Size(272, 63)
        Me.gbSetxPicoIP.TabIndex = 66
        Me.gbSetxPicoIP.TabStop = False
        Me.gbSetxPicoIP.Text = "Set ARVIGO IP"
        '
        'btnSetxPicoIP
        '
        Me.btnSetxPicoIP.Enabled = False
        Me.btnSetxPicoIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetxPicoIP.Location = New System.Drawing.Point(161, 20)
        Me.btnSetxPicoIP.Name = "btnSetxPicoIP"
        Me.btnSetxPicoIP.Size = New System.Drawing.Size(47, 23)
        Me.btnSetxPicoIP.TabIndex = 2
        Me.btnSetxPicoIP.Text = "Set"
        Me.btnSetxPicoIP.UseVisualStyleBackColor = True
        '
        'mtbIPxPicoNew
        '
        Me.mtbIPxPicoNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtbIPxPicoNew.Location = New System.Drawing.Point(57, 23)
        Me.mtbIPxPicoNew.Mask = "000.000.000.000"
        Me.mtbIPxPicoNew.Name = "mtbIPxPicoNew"
        Me.mtbIPxPicoNew.Size = New System.Drawing.Size(100, 20)
        Me.mtbIPxPicoNew.TabIndex = 1
        '
        'lbIPxPicoNew
        '
        Me.lbIPxPicoNew.AutoSize = True
        Me.lbIPxPicoNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIPxPicoNew.Location = New System.Drawing.Point(6, 25)
        Me.lbIPxPicoNew.Name = "lbIPxPicoNew"
        Me.lbIPxPicoNew.Size = New System.Drawing.Size(48, 13)
        Me.lbIPxPicoNew.TabIndex = 0
        Me.lbIPxPicoNew.Text = "ARVIGO"
        '
        'TimerXPico
        '
        Me.TimerXPico.Interval = 50
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(685, 301)
        Me.TextBox1.MaxLength = 48000
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(229, 20)
        Me.TextBox1.TabIndex = 67
        Me.TextBox1.Visible = False
        '
        'lbFaderBlock
        '
        Me.lbFaderBlock.AutoSize = True
        Me.lbFaderBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderBlock.Location = New System.Drawing.Point(6, 19)
        Me.lbFaderBlock.Name = "lbFaderBlock"
        Me.lbFaderBlock.Size = New System.Drawing.Size(64, 13)
        Me.lbFaderBlock.TabIndex = 86
        Me.lbFaderBlock.Text = "Fader Block"
        '
        'cbFaderBlock
        '
        Me.cbFaderBlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFaderBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFaderBlock.FormattingEnabled = True
        Me.cbFaderBlock.Items.AddRange(New Object() {"Block 0 (1 - 8)", "Block 1 (9 - 16)", "Block 2 (17 - 24)", "Block 3 (25 - 32)", "Block 4 (33 - 40)", "Block 5 (41 - 48)", "Block 6 (49 - 56)", "Block 7 (57 - 64)", "Block 8 (65 - 72)", "Block 9 (73 - 80)"})
        Me.cbFaderBlock.Location = New System.Drawing.Point(6, 35)
        Me.cbFaderBlock.Name = "cbFaderBlock"
        Me.cbFaderBlock.Size = New System.Drawing.Size(106, 21)
        Me.cbFaderBlock.TabIndex = 85
        '
        'lbFaderNr8
        '
        Me.lbFaderNr8.AutoSize = True
        Me.lbFaderNr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr8.Location = New System.Drawing.Point(683, 67)
        Me.lbFaderNr8.Name = "lbFaderNr8"
        Me.lbFaderNr8.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr8.TabIndex = 84
        Me.lbFaderNr8.Text = "Level8"
        '
        'cbF8
        '
        Me.cbF8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF8.FormattingEnabled = True
        Me.cbF8.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF8.Location = New System.Drawing.Point(686, 83)
        Me.cbF8.Name = "cbF8"
        Me.cbF8.Size = New System.Drawing.Size(62, 21)
        Me.cbF8.TabIndex = 83
        '
        'lbFaderNr7
        '
        Me.lbFaderNr7.AutoSize = True
        Me.lbFaderNr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr7.Location = New System.Drawing.Point(597, 67)
        Me.lbFaderNr7.Name = "lbFaderNr7"
        Me.lbFaderNr7.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr7.TabIndex = 82
        Me.lbFaderNr7.Text = "Level7"
        '
        'cbF7
        '
        Me.cbF7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF7.FormattingEnabled = True
        Me.cbF7.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF7.Location = New System.Drawing.Point(600, 83)
        Me.cbF7.Name = "cbF7"
        Me.cbF7.Size = New System.Drawing.Size(62, 21)
        Me.cbF7.TabIndex = 81
        '
        'lbFaderNr6
        '
        Me.lbFaderNr6.AutoSize = True
        Me.lbFaderNr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr6.Location = New System.Drawing.Point(511, 67)
        Me.lbFaderNr6.Name = "lbFaderNr6"
        Me.lbFaderNr6.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr6.TabIndex = 80
        Me.lbFaderNr6.Text = "Level6"
        '
        'cbF6
        '
        Me.cbF6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF6.FormattingEnabled = True
        Me.cbF6.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF6.Location = New System.Drawing.Point(514, 83)
        Me.cbF6.Name = "cbF6"
        Me.cbF6.Size = New System.Drawing.Size(62, 21)
        Me.cbF6.TabIndex = 79
        '
        'lbFaderNr5
        '
        Me.lbFaderNr5.AutoSize = True
        Me.lbFaderNr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr5.Location = New System.Drawing.Point(425, 67)
        Me.lbFaderNr5.Name = "lbFaderNr5"
        Me.lbFaderNr5.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr5.TabIndex = 78
        Me.lbFaderNr5.Text = "Level5"
        '
        'cbF5
        '
        Me.cbF5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF5.FormattingEnabled = True
        Me.cbF5.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF5.Location = New System.Drawing.Point(428, 83)
        Me.cbF5.Name = "cbF5"
        Me.cbF5.Size = New System.Drawing.Size(62, 21)
        Me.cbF5.TabIndex = 77
        '
        'lbFaderNr4
        '
        Me.lbFaderNr4.AutoSize = True
        Me.lbFaderNr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr4.Location = New System.Drawing.Point(339, 67)
        Me.lbFaderNr4.Name = "lbFaderNr4"
        Me.lbFaderNr4.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr4.TabIndex = 76
        Me.lbFaderNr4.Text = "Level4"
        '
        'cbF4
        '
        Me.cbF4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF4.FormattingEnabled = True
        Me.cbF4.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF4.Location = New System.Drawing.Point(342, 83)
        Me.cbF4.Name = "cbF4"
        Me.cbF4.Size = New System.Drawing.Size(62, 21)
        Me.cbF4.TabIndex = 75
        '
        'lbFaderNr3
        '
        Me.lbFaderNr3.AutoSize = True
        Me.lbFaderNr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr3.Location = New System.Drawing.Point(253, 67)
        Me.lbFaderNr3.Name = "lbFaderNr3"
        Me.lbFaderNr3.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr3.TabIndex = 74
        Me.lbFaderNr3.Text = "Level3"
        '
        'cbF3
        '
        Me.cbF3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF3.FormattingEnabled = True
        Me.cbF3.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF3.Location = New System.Drawing.Point(256, 83)
        Me.cbF3.Name = "cbF3"
        Me.cbF3.Size = New System.Drawing.Size(62, 21)
        Me.cbF3.TabIndex = 73
        '
        'lbFaderNr2
        '
        Me.lbFaderNr2.AutoSize = True
        Me.lbFaderNr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr2.Location = New System.Drawing.Point(167, 67)
        Me.lbFaderNr2.Name = "lbFaderNr2"
        Me.lbFaderNr2.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr2.TabIndex = 72
        Me.lbFaderNr2.Text = "Level2"
        '
        'cbF2
        '
        Me.cbF2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF2.FormattingEnabled = True
        Me.cbF2.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF2.Location = New System.Drawing.Point(170, 83)
        Me.cbF2.Name = "cbF2"
        Me.cbF2.Size = New System.Drawing.Size(62, 21)
        Me.cbF2.TabIndex = 71
        '
        'lbMaxLvl
        '
        Me.lbMaxLvl.AutoSize = True
        Me.lbMaxLvl.Location = New System.Drawing.Point(15, 91)
        Me.lbMaxLvl.Name = "lbMaxLvl"
        Me.lbMaxLvl.Size = New System.Drawing.Size(58, 13)
        Me.lbMaxLvl.TabIndex = 70
        Me.lbMaxLvl.Text = "max. Level"
        '
        'lbFaderNr1
        '
        Me.lbFaderNr1.AutoSize = True
        Me.lbFaderNr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFaderNr1.Location = New System.Drawing.Point(86, 67)
        Me.lbFaderNr1.Name = "lbFaderNr1"
        Me.lbFaderNr1.Size = New System.Drawing.Size(39, 13)
        Me.lbFaderNr1.TabIndex = 69
        Me.lbFaderNr1.Text = "Level1"
        '
        'cbF1
        '
        Me.cbF1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbF1.FormattingEnabled = True
        Me.cbF1.Items.AddRange(New Object() {"12 dB", "11 dB", "10 dB", "9 dB", "8 dB", "7 dB", "6 dB", "5 dB", "4 dB", "3 dB", "2 dB", "1 dB", "0 dB", "-1 dB", "-2 dB", "-3 dB", "-4 dB", "-5 dB", "-6 dB", "-7 dB", "-8 dB", "-9 dB", "-10 dB", "-11 dB", "-12 dB"})
        Me.cbF1.Location = New System.Drawing.Point(89, 83)
        Me.cbF1.Name = "cbF1"
        Me.cbF1.Size = New System.Drawing.Size(62, 21)
        Me.cbF1.TabIndex = 68
        '
        'lbLED4
        '
        Me.lbLED4.AutoSize = True
        Me.lbLED4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLED4.Location = New System.Drawing.Point(44, 120)
        Me.lbLED4.Name = "lbLED4"
        Me.lbLED4.Size = New System.Drawing.Size(67, 13)
        Me.lbLED4.TabIndex = 99
        Me.lbLED4.Text = "LogicMeterX"
        '
        'lbLED3
        '
        Me.lbLED3.AutoSize = True
        Me.lbLED3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLED3.Location = New System.Drawing.Point(44, 107)
        Me.lbLED3.Name = "lbLED3"
        Me.lbLED3.Size = New System.Drawing.Size(67, 13)
        Me.lbLED3.TabIndex = 98
        Me.lbLED3.Text = "LogicMeterX"
        '
        'lbLED2
        '
        Me.lbLED2.AutoSize = True
        Me.lbLED2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLED2.Location = New System.Drawing.Point(44, 94)
        Me.lbLED2.Name = "lbLED2"
        Me.lbLED2.Size = New System.Drawing.Size(67, 13)
        Me.lbLED2.TabIndex = 97
        Me.lbLED2.Text = "LogicMeterX"
        '
        'lbLED1
        '
        Me.lbLED1.AutoSize = True
        Me.lbLED1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLED1.Location = New System.Drawing.Point(44, 81)
        Me.lbLED1.Name = "lbLED1"
        Me.lbLED1.Size = New System.Drawing.Size(67, 13)
        Me.lbLED1.TabIndex = 96
        Me.lbLED1.Text = "LogicMeterX"
        '
        'lbButton4
        '
        Me.lbButton4.AutoSize = True
        Me.lbButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbButton4.Location = New System.Drawing.Point(44, 120)
        Me.lbButton4.Name = "lbButton4"
        Me.lbButton4.Size = New System.Drawing.Size(65, 13)
        Me.lbButton4.TabIndex = 95
        Me.lbButton4.Text = "LogicStateX"
        '
        'lbButton3
        '
        Me.lbButton3.AutoSize = True
        Me.lbButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbButton3.Location = New System.Drawing.Point(44, 107)
        Me.lbButton3.Name = "lbButton3"
        Me.lbButton3.Size = New System.Drawing.Size(65, 13)
        Me.lbButton3.TabIndex = 94
        Me.lbButton3.Text = "LogicStateX"
        '
        'lbButton2
        '
        Me.lbButton2.AutoSize = True
        Me.lbButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbButton2.Location = New System.Drawing.Point(44, 94)
        Me.lbButton2.Name = "lbButton2"
        Me.lbButton2.Size = New System.Drawing.Size(65, 13)
        Me.lbButton2.TabIndex = 93
        Me.lbButton2.Text = "LogicStateX"
        '
        'lbButton1
        '
        Me.lbButton1.AutoSize = True
        Me.lbButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbButton1.Location = New System.Drawing.Point(44, 81)
        Me.lbButton1.Name = "lbButton1"
        Me.lbButton1.Size = New System.Drawing.Size(65, 13)
        Me.lbButton1.TabIndex = 92
        Me.lbButton1.Text = "LogicStateX"
        '
        'lbLEDCh
        '
        Me.lbLEDCh.AutoSize = True
        Me.lbLEDCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLEDCh.Location = New System.Drawing.Point(44, 59)
        Me.lbLEDCh.Name = "lbLEDCh"
        Me.lbLEDCh.Size = New System.Drawing.Size(55, 13)
        Me.lbLEDCh.TabIndex = 91
        Me.lbLEDCh.Text = "CH1- CH4"
        '
        'lbLEDBlock
        '
        Me.lbLEDBlock.AutoSize = True
        Me.lbLEDBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLEDBlock.Location = New System.Drawing.Point(44, 19)
        Me.lbLEDBlock.Name = "lbLEDBlock"
        Me.lbLEDBlock.Size = New System.Drawing.Size(58, 13)
        Me.lbLEDBlock.TabIndex = 90
        Me.lbLEDBlock.Text = "LED Block"
        '
        'cbLEDBlock
        '
        Me.cbLEDBlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLEDBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLEDBlock.FormattingEnabled = True
        Me.cbLEDBlock.Items.AddRange(New Object() {"LogicMeter1", "LogicMeter2", "LogicMeter3", "LogicMeter4", "LogicMeter5", "LogicMeter6", "LogicMeter7", "LogicMeter8", "LogicMeter9", "LogicMeter10"})
        Me.cbLEDBlock.Location = New System.Drawing.Point(44, 35)
        Me.cbLEDBlock.Name = "cbLEDBlock"
        Me.cbLEDBlock.Size = New System.Drawing.Size(115, 21)
        Me.cbLEDBlock.TabIndex = 89
        '
        'lbButtonBlock
        '
        Me.lbButtonBlock.AutoSize = True
        Me.lbButtonBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbButtonBlock.Location = New System.Drawing.Point(44, 19)
        Me.lbButtonBlock.Name = "lbButtonBlock"
        Me.lbButtonBlock.Size = New System.Drawing.Size(68, 13)
        Me.lbButtonBlock.TabIndex = 88
        Me.lbButtonBlock.Text = "Button Block"
        '
        'cbButtonBlock
        '
        Me.cbButtonBlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbButtonBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButtonBlock.FormattingEnabled = True
        Me.cbButtonBlock.Items.AddRange(New Object() {"LogicState 1 - 4", "LogicState 5 - 8", "LogicState 9- 12", "LogicState 13- 16", "LogicState 17 -20", "LogicState 21 - 24", "LogicState 25 - 28", "LogicState 29 - 32", "LogicState 33 - 36", "LogicState 37 - 40"})
        Me.cbButtonBlock.Location = New System.Drawing.Point(44, 35)
        Me.cbButtonBlock.Name = "cbButtonBlock"
        Me.cbButtonBlock.Size = New System.Drawing.Size(115, 21)
        Me.cbButtonBlock.TabIndex = 87
        '
        'gbSetEth1
        '
        Me.gbSetEth1.Controls.Add(Me.btnSetxPicoIP)
        Me.gbSetEth1.Controls.Add(Me.mtbIPxPicoNew)
        Me.gbSetEth1.Controls.Add(Me.lbSetPortEth1)
        Me.gbSetEth1.Controls.Add(Me.lbIPxPicoNew)
        Me.gbSetEth1.Controls.Add(Me.mtbPortEth1)
        Me.gbSetEth1.Controls.Add(Me.cbProtocolEth1)
        Me.gbSetEth1.Controls.Add(Me.btnSetEth1new)
        Me.gbSetEth1.Controls.Add(Me.btnGetEth1)
        Me.gbSetEth1.Controls.Add(Me.mtbIPDSPEth1New)
        Me.gbSetEth1.Controls.Add(Me.lbIPSetEth1)
        Me.gbSetEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSetEth1.Location = New System.Drawing.Point(611, 67)
        Me.gbSetEth1.Name = "gbSetEth1"
        Me.gbSetEth1.Size = New System.Drawing.Size(272, 83)
        Me.gbSetEth1.TabIndex = 100
        Me.gbSetEth1.TabStop = False
        Me.gbSetEth1.Text = "IP Settings"
        '
        'lbSetPortEth1
        '
        Me.lbSetPortEth1.AutoSize = True
        Me.lbSetPortEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetPortEth1.Location = New System.Drawing.Point(6, 68)
        Me.lbSetPortEth1.Name = "lbSetPortEth1"
        Me.lbSetPortEth1.Size = New System.Drawing.Size(43, 13)
        Me.lbSetPortEth1.TabIndex = 5
        Me.lbSetPortEth1.Text = "Port Nr."
        Me.lbSetPortEth1.Visible = False
        '
        'mtbPortEth1
        '
        Me.mtbPortEth1.Location = New System.Drawing.Point(73, 68)
        Me.mtbPortEth1.Name = "mtbPortEth1"
        Me.mtbPortEth1.Size = New System.Drawing.Size(39, 20)
        Me.mtbPortEth1.TabIndex = 6
        Me.mtbPortEth1.Text = "48630"
        Me.mtbPortEth1.Visible = False
        '
        'cbProtocolEth1
        '
        Me.cbProtocolEth1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProtocolEth1.FormattingEnabled = True
        Me.cbProtocolEth1.Items.AddRange(New Object() {"TCP", "UDP"})
        Me.cbProtocolEth1.Location = New System.Drawing.Point(129, 68)
        Me.cbProtocolEth1.Name = "cbProtocolEth1"
        Me.cbProtocolEth1.Size = New System.Drawing.Size(67, 21)
        Me.cbProtocolEth1.TabIndex = 1
        Me.cbProtocolEth1.Visible = False
        '
        'btnSetEth1new
        '
        Me.btnSetEth1new.Enabled = False
        Me.btnSetEth1new.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetEth1new.Location = New System.Drawing.Point(161, 44)
        Me.btnSetEth1new.Name = "btnSetEth1new"
        Me.btnSetEth1new.Size = New System.Drawing.Size(47, 23)
        Me.btnSetEth1new.TabIndex = 7
        Me.btnSetEth1new.Text = "Set"
        Me.btnSetEth1new.UseVisualStyleBackColor = True
        '
        'mtbIPDSPEth1New
        '
        Me.mtbIPDSPEth1New.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtbIPDSPEth1New.Location = New System.Drawing.Point(57, 46)
        Me.mtbIPDSPEth1New.Mask = "000.000.000.000"
        Me.mtbIPDSPEth1New.Name = "mtbIPDSPEth1New"
        Me.mtbIPDSPEth1New.Size = New System.Drawing.Size(100, 20)
        Me.mtbIPDSPEth1New.TabIndex = 4
        '
        'lbIPSetEth1
        '
        Me.lbIPSetEth1.AutoSize = True
        Me.lbIPSetEth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIPSetEth1.Location = New System.Drawing.Point(5, 48)
        Me.lbIPSetEth1.Name = "lbIPSetEth1"
        Me.lbIPSetEth1.Size = New System.Drawing.Size(29, 13)
        Me.lbIPSetEth1.TabIndex = 3
        Me.lbIPSetEth1.Text = "DSP"
        '
        'BWSetEth
        '
        Me.BWSetEth.WorkerSupportsCancellation = True
        '
        'lbNexiaInfo2
        '
        Me.lbNexiaInfo2.AutoSize = True
        Me.lbNexiaInfo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNexiaInfo2.Location = New System.Drawing.Point(277, 45)
        Me.lbNexiaInfo2.Name = "lbNexiaInfo2"
        Me.lbNexiaInfo2.Size = New System.Drawing.Size(72, 13)
        Me.lbNexiaInfo2.TabIndex = 106
        Me.lbNexiaInfo2.Text = "Audia / Nexia"
        '
        'lbNexiaInfo1
        '
        Me.lbNexiaInfo1.AutoSize = True
        Me.lbNexiaInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNexiaInfo1.Location = New System.Drawing.Point(277, 32)
        Me.lbNexiaInfo1.Name = "lbNexiaInfo1"
        Me.lbNexiaInfo1.Size = New System.Drawing.Size(140, 13)
        Me.lbNexiaInfo1.TabIndex = 105
        Me.lbNexiaInfo1.Text = "use System 1 for standalone"
        '
        'lbNexiaSystem
        '
        Me.lbNexiaSystem.AutoSize = True
        Me.lbNexiaSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNexiaSystem.Location = New System.Drawing.Point(156, 19)
        Me.lbNexiaSystem.Name = "lbNexiaSystem"
        Me.lbNexiaSystem.Size = New System.Drawing.Size(81, 13)
        Me.lbNexiaSystem.TabIndex = 104
        Me.lbNexiaSystem.Text = "System Number"
        '
        'cbNexiaSystem
        '
        Me.cbNexiaSystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNexiaSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNexiaSystem.FormattingEnabled = True
        Me.cbNexiaSystem.Items.AddRange(New Object() {"Nexia System 1", "Nexia System 2", "Nexia System 3", "Nexia System 4"})
        Me.cbNexiaSystem.Location = New System.Drawing.Point(156, 35)
        Me.cbNexiaSystem.Name = "cbNexiaSystem"
        Me.cbNexiaSystem.Size = New System.Drawing.Size(115, 21)
        Me.cbNexiaSystem.TabIndex = 103
        '
        'lbDSP
        '
        Me.lbDSP.AutoSize = True
        Me.lbDSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDSP.Location = New System.Drawing.Point(6, 19)
        Me.lbDSP.Name = "lbDSP"
        Me.lbDSP.Size = New System.Drawing.Size(61, 13)
        Me.lbDSP.TabIndex = 102
        Me.lbDSP.Text = "Biamp DSP"
        '
        'cbBiampDSP
        '
        Me.cbBiampDSP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBiampDSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBiampDSP.FormattingEnabled = True
        Me.cbBiampDSP.Items.AddRange(New Object() {"Tesira", "Audia / Nexia"})
        Me.cbBiampDSP.Location = New System.Drawing.Point(6, 35)
        Me.cbBiampDSP.Name = "cbBiampDSP"
        Me.cbBiampDSP.Size = New System.Drawing.Size(115, 21)
        Me.cbBiampDSP.TabIndex = 101
        '
        'btnGetSettings
        '
        Me.btnGetSettings.Enabled = False
        Me.btnGetSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetSettings.Location = New System.Drawing.Point(606, 507)
        Me.btnGetSettings.Name = "btnGetSettings"
        Me.btnGetSettings.Size = New System.Drawing.Size(81, 23)
        Me.btnGetSettings.TabIndex = 107
        Me.btnGetSettings.Text = "Get Settings"
        Me.btnGetSettings.UseVisualStyleBackColor = True
        '
        'btnIdentify
        '
        Me.btnIdentify.Enabled = False
        Me.btnIdentify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIdentify.Location = New System.Drawing.Point(404, 30)
        Me.btnIdentify.Name = "btnIdentify"
        Me.btnIdentify.Size = New System.Drawing.Size(75, 23)
        Me.btnIdentify.TabIndex = 110
        Me.btnIdentify.Text = "Identify ARVIGO"
        Me.btnIdentify.UseVisualStyleBackColor = True
        '
        'gbFader1
        '
        Me.gbFader1.Controls.Add(Me.lbFaderBlock)
        Me.gbFader1.Controls.Add(Me.cbF1)
        Me.gbFader1.Controls.Add(Me.lbFaderNr1)
        Me.gbFader1.Controls.Add(Me.lbMaxLvl)
        Me.gbFader1.Controls.Add(Me.cbF2)
        Me.gbFader1.Controls.Add(Me.lbFaderNr2)
        Me.gbFader1.Controls.Add(Me.cbF3)
        Me.gbFader1.Controls.Add(Me.lbFaderNr3)
        Me.gbFader1.Controls.Add(Me.cbF4)
        Me.gbFader1.Controls.Add(Me.lbFaderNr4)
        Me.gbFader1.Controls.Add(Me.cbF5)
        Me.gbFader1.Controls.Add(Me.lbFaderNr5)
        Me.gbFader1.Controls.Add(Me.cbF6)
        Me.gbFader1.Controls.Add(Me.lbFaderNr6)
        Me.gbFader1.Controls.Add(Me.cbF7)
        Me.gbFader1.Controls.Add(Me.lbFaderNr7)
        Me.gbFader1.Controls.Add(Me.cbF8)
        Me.gbFader1.Controls.Add(Me.lbFaderNr8)
        Me.gbFader1.Controls.Add(Me.cbFaderBlock)
        Me.gbFader1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFader1.Location = New System.Drawing.Point(6, 148)
        Me.gbFader1.Name = "gbFader1"
        Me.gbFader1.Size = New System.Drawing.Size(769, 126)
        Me.gbFader1.TabIndex = 111
        Me.gbFader1.TabStop = False
        Me.gbFader1.Text = "Fader Settings"
        '
        'gbButton1
        '
        Me.gbButton1.Controls.Add(Me.cbButtonBlock)
        Me.gbButton1.Controls.Add(Me.lbButtonBlock)
        Me.gbButton1.Controls.Add(Me.lbButton1)
        Me.gbButton1.Controls.Add(Me.lbButton2)
        Me.gbButton1.Controls.Add(Me.lbButton3)
        Me.gbButton1.Controls.Add(Me.lbButton4)
        Me.gbButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbButton1.Location = New System.Drawing.Point(6, 280)
        Me.gbButton1.Name = "gbButton1"
        Me.gbButton1.Size = New System.Drawing.Size(200, 144)
        Me.gbButton1.TabIndex = 112
        Me.gbButton1.TabStop = False
        Me.gbButton1.Text = "Button Settings"
        '
        'gbLED1
        '
        Me.gbLED1.Controls.Add(Me.lbLEDBlock)
        Me.gbLED1.Controls.Add(Me.cbLEDBlock)
        Me.gbLED1.Controls.Add(Me.lbLEDCh)
        Me.gbLED1.Controls.Add(Me.lbLED1)
        Me.gbLED1.Controls.Add(Me.lbLED2)
        Me.gbLED1.Controls.Add(Me.lbLED3)
        Me.gbLED1.Controls.Add(Me.lbLED4)
        Me.gbLED1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbLED1.Location = New System.Drawing.Point(218, 280)
        Me.gbLED1.Name = "gbLED1"
        Me.gbLED1.Size = New System.Drawing.Size(200, 144)
        Me.gbLED1.TabIndex = 113
        Me.gbLED1.TabStop = False
        Me.gbLED1.Text = "LED Settings"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbDSP)
        Me.GroupBox1.Controls.Add(Me.cbBiampDSP)
        Me.GroupBox1.Controls.Add(Me.cbNexiaSystem)
        Me.GroupBox1.Controls.Add(Me.lbNexiaSystem)
        Me.GroupBox1.Controls.Add(Me.lbNexiaInfo1)
        Me.GroupBox1.Controls.Add(Me.lbNexiaInfo2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(429, 70)
        Me.GroupBox1.TabIndex = 114
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DSP Settings"
        '
        'pbLogo1
        '
        Me.pbLogo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbLogo1.Image = CType(resources.GetObject("pbLogo1.Image"), System.Drawing.Image)
        Me.pbLogo1.Location = New System.Drawing.Point(709, 52)
        Me.pbLogo1.Name = "pbLogo1"
        Me.pbLogo1.Size = New System.Drawing.Size(254, 70)
        Me.pbLogo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLogo1.TabIndex = 117
        Me.pbLogo1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(988, 24)
        Me.MenuStrip1.TabIndex = 118
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Gainsboro
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        Me.FileToolStripMenuItem.Visible = False
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.OpenToolStripMenuItem.Text = "Open Project"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SaveToolStripMenuItem.Text = "Save Project"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForSWUpdateToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.Gainsboro
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CheckForSWUpdateToolStripMenuItem
        '
        Me.CheckForSWUpdateToolStripMenuItem.Name = "CheckForSWUpdateToolStripMenuItem"
        Me.CheckForSWUpdateToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CheckForSWUpdateToolStripMenuItem.Text = "Check for SW Update"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.ForeColor = System.Drawing.Color.Gainsboro
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        Me.AboutToolStripMenuItem.Visible = False
        '
        'tcQUALALIO
        '
        Me.tcQUALALIO.Controls.Add(Me.ARVIGOmoto3)
        Me.tcQUALALIO.Controls.Add(Me.NetworkSetup)
        Me.tcQUALALIO.Controls.Add(Me.Calibration)
        Me.tcQUALALIO.Controls.Add(Me.ARVIGOnano)
        Me.tcQUALALIO.Location = New System.Drawing.Point(12, 128)
        Me.tcQUALALIO.Name = "tcQUALALIO"
        Me.tcQUALALIO.SelectedIndex = 0
        Me.tcQUALALIO.Size = New System.Drawing.Size(951, 592)
        Me.tcQUALALIO.TabIndex = 120
        '
        'ARVIGOmoto3
        '
        Me.ARVIGOmoto3.Controls.Add(Me.gbdbtolevel)
        Me.ARVIGOmoto3.Controls.Add(Me.gbSetEth1)
        Me.ARVIGOmoto3.Controls.Add(Me.btnSendSettings)
        Me.ARVIGOmoto3.Controls.Add(Me.gbFWVersion)
        Me.ARVIGOmoto3.Controls.Add(Me.gbFader)
        Me.ARVIGOmoto3.Controls.Add(Me.TextBox1)
        Me.ARVIGOmoto3.Controls.Add(Me.btnGetSettings)
        Me.ARVIGOmoto3.Controls.Add(Me.RichTextBox4)
        Me.ARVIGOmoto3.Location = New System.Drawing.Point(4, 22)
        Me.ARVIGOmoto3.Name = "ARVIGOmoto3"
        Me.ARVIGOmoto3.Size = New System.Drawing.Size(943, 566)
        Me.ARVIGOmoto3.TabIndex = 2
        Me.ARVIGOmoto3.Text = "ARVIGOmoto3"
        Me.ARVIGOmoto3.UseVisualStyleBackColor = True
        '
        'gbdbtolevel
        '
        Me.gbdbtolevel.Controls.Add(Me.mtbCalc)
        Me.gbdbtolevel.Controls.Add(Me.Label3)
        Me.gbdbtolevel.Controls.Add(Me.lbdB)
        Me.gbdbtolevel.Controls.Add(Me.tbCalcResult)
        Me.gbdbtolevel.Controls.Add(Me.btnConvert)
        Me.gbdbtolevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbdbtolevel.Location = New System.Drawing.Point(611, 160)
        Me.gbdbtolevel.Name = "gbdbtolevel"
        Me.gbdbtolevel.Size = New System.Drawing.Size(218, 64)
        Me.gbdbtolevel.TabIndex = 177
        Me.gbdbtolevel.TabStop = False
        Me.gbdbtolevel.Text = "dB to Level calculator"
        '
        'mtbCalc
        '
        Me.mtbCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtbCalc.Location = New System.Drawing.Point(9, 33)
        Me.mtbCalc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbCalc.Mask = "#00"
        Me.mtbCalc.Name = "mtbCalc"
        Me.mtbCalc.Size = New System.Drawing.Size(32, 20)
        Me.mtbCalc.TabIndex = 171
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 176
        Me.Label3.Text = "(-72dB to +12dB)"
        '
        'lbdB
        '
        Me.lbdB.AutoSize = True
        Me.lbdB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lbdB.Location = New System.Drawing.Point(43, 35)
        Me.lbdB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbdB.Name = "lbdB"
        Me.lbdB.Size = New System.Drawing.Size(20, 13)
        Me.lbdB.TabIndex = 175
        Me.lbdB.Text = "dB"
        '
        'tbCalcResult
        '
        Me.tbCalcResult.Enabled = False
        Me.tbCalcResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCalcResult.Location = New System.Drawing.Point(139, 33)
        Me.tbCalcResult.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tbCalcResult.Name = "tbCalcResult"
        Me.tbCalcResult.Size = New System.Drawing.Size(57, 20)
        Me.tbCalcResult.TabIndex = 174
        '
        'btnConvert
        '
        Me.btnConvert.Enabled = False
        Me.btnConvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvert.Location = New System.Drawing.Point(73, 31)
        Me.btnConvert.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(58, 23)
        Me.btnConvert.TabIndex = 173
        Me.btnConvert.Text = "Convert"
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'btnSendSettings
        '
        Me.btnSendSettings.Enabled = False
        Me.btnSendSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSettings.Location = New System.Drawing.Point(606, 536)
        Me.btnSendSettings.Name = "btnSendSettings"
        Me.btnSendSettings.Size = New System.Drawing.Size(81, 23)
        Me.btnSendSettings.TabIndex = 169
        Me.btnSendSettings.Text = "Send Settings"
        Me.btnSendSettings.UseVisualStyleBackColor = True
        '
        'gbFWVersion
        '
        Me.gbFWVersion.Controls.Add(Me.tbFWVersion)
        Me.gbFWVersion.Controls.Add(Me.btnGetFWVersion)
        Me.gbFWVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFWVersion.Location = New System.Drawing.Point(611, 12)
        Me.gbFWVersion.Name = "gbFWVersion"
        Me.gbFWVersion.Size = New System.Drawing.Size(195, 49)
        Me.gbFWVersion.TabIndex = 170
        Me.gbFWVersion.TabStop = False
        Me.gbFWVersion.Text = "Firmware version"
        '
        'tbFWVersion
        '
        Me.tbFWVersion.Enabled = False
        Me.tbFWVersion.Location = New System.Drawing.Point(6, 19)
        Me.tbFWVersion.Name = "tbFWVersion"
        Me.tbFWVersion.Size = New System.Drawing.Size(174, 20)
        Me.tbFWVersion.TabIndex = 57
        '
        'btnGetFWVersion
        '
        Me.btnGetFWVersion.Enabled = False
        Me.btnGetFWVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetFWVersion.Location = New System.Drawing.Point(184, 16)
        Me.btnGetFWVersion.Name = "btnGetFWVersion"
        Me.btnGetFWVersion.Size = New System.Drawing.Size(47, 23)
        Me.btnGetFWVersion.TabIndex = 43
        Me.btnGetFWVersion.Text = "Get"
        Me.btnGetFWVersion.UseVisualStyleBackColor = True
        Me.btnGetFWVersion.Visible = False
        '
        'gbFader
        '
        Me.gbFader.Controls.Add(Me.cbxHeartbeat)
        Me.gbFader.Controls.Add(Me.mtbHB)
        Me.gbFader.Controls.Add(Me.lbHB)
        Me.gbFader.Controls.Add(Me.Label4)
        Me.gbFader.Controls.Add(Me.Label5)
        Me.gbFader.Controls.Add(Me.mtbL5)
        Me.gbFader.Controls.Add(Me.mtbL4)
        Me.gbFader.Controls.Add(Me.mtbL3)
        Me.gbFader.Controls.Add(Me.mtbL2)
        Me.gbFader.Controls.Add(Me.mtbL1)
        Me.gbFader.Controls.Add(Me.mtbB5)
        Me.gbFader.Controls.Add(Me.mtbB4)
        Me.gbFader.Controls.Add(Me.mtbB3)
        Me.gbFader.Controls.Add(Me.mtbB2)
        Me.gbFader.Controls.Add(Me.mtbB1)
        Me.gbFader.Controls.Add(Me.Label7)
        Me.gbFader.Controls.Add(Me.Label8)
        Me.gbFader.Controls.Add(Me.Label9)
        Me.gbFader.Controls.Add(Me.Label10)
        Me.gbFader.Controls.Add(Me.Label11)
        Me.gbFader.Controls.Add(Me.Label2)
        Me.gbFader.Controls.Add(Me.lbFaderID)
        Me.gbFader.Controls.Add(Me.mtbmaxF16)
        Me.gbFader.Controls.Add(Me.mtbmaxF15)
        Me.gbFader.Controls.Add(Me.mtbmaxF14)
        Me.gbFader.Controls.Add(Me.mtbmaxF13)
        Me.gbFader.Controls.Add(Me.mtbmaxF12)
        Me.gbFader.Controls.Add(Me.mtbmaxF11)
        Me.gbFader.Controls.Add(Me.mtbmaxF10)
        Me.gbFader.Controls.Add(Me.mtbmaxF9)
        Me.gbFader.Controls.Add(Me.mtbmaxF8)
        Me.gbFader.Controls.Add(Me.mtbmaxF7)
        Me.gbFader.Controls.Add(Me.mtbmaxF6)
        Me.gbFader.Controls.Add(Me.mtbmaxF5)
        Me.gbFader.Controls.Add(Me.mtbmaxF4)
        Me.gbFader.Controls.Add(Me.mtbmaxF3)
        Me.gbFader.Controls.Add(Me.mtbmaxF2)
        Me.gbFader.Controls.Add(Me.mtbmaxF1)
        Me.gbFader.Controls.Add(Me.mtbF16)
        Me.gbFader.Controls.Add(Me.mtbF15)
        Me.gbFader.Controls.Add(Me.mtbF14)
        Me.gbFader.Controls.Add(Me.mtbF13)
        Me.gbFader.Controls.Add(Me.mtbF12)
        Me.gbFader.Controls.Add(Me.mtbF11)
        Me.gbFader.Controls.Add(Me.mtbF10)
        Me.gbFader.Controls.Add(Me.mtbF9)
        Me.gbFader.Controls.Add(Me.mtbF8)
        Me.gbFader.Controls.Add(Me.mtbF7)
        Me.gbFader.Controls.Add(Me.mtbF6)
        Me.gbFader.Controls.Add(Me.mtbF5)
        Me.gbFader.Controls.Add(Me.mtbF4)
        Me.gbFader.Controls.Add(Me.mtbF3)
        Me.gbFader.Controls.Add(Me.mtbF2)
        Me.gbFader.Controls.Add(Me.mtbF1)
        Me.gbFader.Controls.Add(Me.btnAllLog)
        Me.gbFader.Controls.Add(Me.btnAllLin)
        Me.gbFader.Controls.Add(Me.Label6)
        Me.gbFader.Controls.Add(Me.Label1)
        Me.gbFader.Controls.Add(Me.cbButtonOn)
        Me.gbFader.Controls.Add(Me.lbFmode1)
        Me.gbFader.Controls.Add(Me.lbFcurve1)
        Me.gbFader.Controls.Add(Me.cbButtonOff)
        Me.gbFader.Controls.Add(Me.lbF16)
        Me.gbFader.Controls.Add(Me.lbF15)
        Me.gbFader.Controls.Add(Me.lbF14)
        Me.gbFader.Controls.Add(Me.lbF13)
        Me.gbFader.Controls.Add(Me.lbF12)
        Me.gbFader.Controls.Add(Me.lbF11)
        Me.gbFader.Controls.Add(Me.lbF9)
        Me.gbFader.Controls.Add(Me.lbF10)
        Me.gbFader.Controls.Add(Me.lbF8)
        Me.gbFader.Controls.Add(Me.lbF7)
        Me.gbFader.Controls.Add(Me.lbF6)
        Me.gbFader.Controls.Add(Me.lbF5)
        Me.gbFader.Controls.Add(Me.lbF4)
        Me.gbFader.Controls.Add(Me.lbF3)
        Me.gbFader.Controls.Add(Me.lbF2)
        Me.gbFader.Controls.Add(Me.lbF1)
        Me.gbFader.Controls.Add(Me.cbF16dis)
        Me.gbFader.Controls.Add(Me.cbF15dis)
        Me.gbFader.Controls.Add(Me.cbF14dis)
        Me.gbFader.Controls.Add(Me.cbF13dis)
        Me.gbFader.Controls.Add(Me.cbF12dis)
        Me.gbFader.Controls.Add(Me.cbF11dis)
        Me.gbFader.Controls.Add(Me.cbF10dis)
        Me.gbFader.Controls.Add(Me.cbF9dis)
        Me.gbFader.Controls.Add(Me.cbF8dis)
        Me.gbFader.Controls.Add(Me.cbF7dis)
        Me.gbFader.Controls.Add(Me.cbF6dis)
        Me.gbFader.Controls.Add(Me.cbF5dis)
        Me.gbFader.Controls.Add(Me.cbF4dis)
        Me.gbFader.Controls.Add(Me.cbF3dis)
        Me.gbFader.Controls.Add(Me.cbF2dis)
        Me.gbFader.Controls.Add(Me.cbF1dis)
        Me.gbFader.Controls.Add(Me.pF16c)
        Me.gbFader.Controls.Add(Me.pF15c)
        Me.gbFader.Controls.Add(Me.pF14c)
        Me.gbFader.Controls.Add(Me.pF13c)
        Me.gbFader.Controls.Add(Me.pF12c)
        Me.gbFader.Controls.Add(Me.pF11c)
        Me.gbFader.Controls.Add(Me.pF10c)
        Me.gbFader.Controls.Add(Me.pF9c)
        Me.gbFader.Controls.Add(Me.pF8c)
        Me.gbFader.Controls.Add(Me.pF7c)
        Me.gbFader.Controls.Add(Me.pF6c)
        Me.gbFader.Controls.Add(Me.pF5c)
        Me.gbFader.Controls.Add(Me.pF4c)
        Me.gbFader.Controls.Add(Me.pF3c)
        Me.gbFader.Controls.Add(Me.pF2c)
        Me.gbFader.Controls.Add(Me.pF1c)
        Me.gbFader.Controls.Add(Me.cbDualFader)
        Me.gbFader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFader.Location = New System.Drawing.Point(7, 12)
        Me.gbFader.Name = "gbFader"
        Me.gbFader.Size = New System.Drawing.Size(593, 547)
        Me.gbFader.TabIndex = 114
        Me.gbFader.TabStop = False
        Me.gbFader.Text = "ARVIGO Configuration"
        '
        'cbxHeartbeat
        '
        Me.cbxHeartbeat.AutoSize = True
        Me.cbxHeartbeat.Location = New System.Drawing.Point(419, 256)
        Me.cbxHeartbeat.Name = "cbxHeartbeat"
        Me.cbxHeartbeat.Size = New System.Drawing.Size(73, 17)
        Me.cbxHeartbeat.TabIndex = 340
        Me.cbxHeartbeat.Text = "Heartbeat"
        Me.cbxHeartbeat.UseVisualStyleBackColor = True
        '
        'mtbHB
        '
        Me.mtbHB.Location = New System.Drawing.Point(489, 280)
        Me.mtbHB.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbHB.Mask = "0000"
        Me.mtbHB.Name = "mtbHB"
        Me.mtbHB.Size = New System.Drawing.Size(51, 20)
        Me.mtbHB.TabIndex = 339
        Me.mtbHB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbHB
        '
        Me.lbHB.AutoSize = True
        Me.lbHB.Location = New System.Drawing.Point(418, 283)
        Me.lbHB.Name = "lbHB"
        Me.lbHB.Size = New System.Drawing.Size(57, 13)
        Me.lbHB.TabIndex = 338
        Me.lbHB.Text = "Heartbeat:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(530, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 337
        Me.Label4.Text = "LED ID"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(469, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 336
        Me.Label5.Text = "Button ID"
        '
        'mtbL5
        '
        Me.mtbL5.Location = New System.Drawing.Point(533, 203)
        Me.mtbL5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbL5.Mask = "0000"
        Me.mtbL5.Name = "mtbL5"
        Me.mtbL5.Size = New System.Drawing.Size(51, 20)
        Me.mtbL5.TabIndex = 335
        Me.mtbL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbL4
        '
        Me.mtbL4.Location = New System.Drawing.Point(533, 177)
        Me.mtbL4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbL4.Mask = "0000"
        Me.mtbL4.Name = "mtbL4"
        Me.mtbL4.Size = New System.Drawing.Size(51, 20)
        Me.mtbL4.TabIndex = 334
        Me.mtbL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbL3
        '
        Me.mtbL3.Location = New System.Drawing.Point(533, 151)
        Me.mtbL3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbL3.Mask = "0000"
        Me.mtbL3.Name = "mtbL3"
        Me.mtbL3.Size = New System.Drawing.Size(51, 20)
        Me.mtbL3.TabIndex = 333
        Me.mtbL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbL2
        '
        Me.mtbL2.Location = New System.Drawing.Point(533, 124)
        Me.mtbL2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbL2.Mask = "0000"
        Me.mtbL2.Name = "mtbL2"
        Me.mtbL2.Size = New System.Drawing.Size(51, 20)
        Me.mtbL2.TabIndex = 332
        Me.mtbL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbL1
        '
        Me.mtbL1.Location = New System.Drawing.Point(533, 98)
        Me.mtbL1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbL1.Mask = "0000"
        Me.mtbL1.Name = "mtbL1"
        Me.mtbL1.Size = New System.Drawing.Size(51, 20)
        Me.mtbL1.TabIndex = 331
        Me.mtbL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbB5
        '
        Me.mtbB5.Location = New System.Drawing.Point(471, 203)
        Me.mtbB5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbB5.Mask = "0000"
        Me.mtbB5.Name = "mtbB5"
        Me.mtbB5.Size = New System.Drawing.Size(51, 20)
        Me.mtbB5.TabIndex = 330
        Me.mtbB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbB4
        '
        Me.mtbB4.Location = New System.Drawing.Point(471, 177)
        Me.mtbB4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbB4.Mask = "0000"
        Me.mtbB4.Name = "mtbB4"
        Me.mtbB4.Size = New System.Drawing.Size(51, 20)
        Me.mtbB4.TabIndex = 329
        Me.mtbB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbB3
        '
        Me.mtbB3.Location = New System.Drawing.Point(471, 151)
        Me.mtbB3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbB3.Mask = "0000"
        Me.mtbB3.Name = "mtbB3"
        Me.mtbB3.Size = New System.Drawing.Size(51, 20)
        Me.mtbB3.TabIndex = 328
        Me.mtbB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbB2
        '
        Me.mtbB2.Location = New System.Drawing.Point(471, 124)
        Me.mtbB2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbB2.Mask = "0000"
        Me.mtbB2.Name = "mtbB2"
        Me.mtbB2.Size = New System.Drawing.Size(51, 20)
        Me.mtbB2.TabIndex = 327
        Me.mtbB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbB1
        '
        Me.mtbB1.Location = New System.Drawing.Point(471, 98)
        Me.mtbB1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbB1.Mask = "0000"
        Me.mtbB1.Name = "mtbB1"
        Me.mtbB1.Size = New System.Drawing.Size(51, 20)
        Me.mtbB1.TabIndex = 326
        Me.mtbB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(418, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 325
        Me.Label7.Text = "Button 5:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(418, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 324
        Me.Label8.Text = "Button 4:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(418, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 323
        Me.Label9.Text = "Button 3:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(418, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 322
        Me.Label10.Text = "Button 2:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(418, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 321
        Me.Label11.Text = "Button 1:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(113, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 320
        Me.Label2.Text = "max. Level"
        '
        'lbFaderID
        '
        Me.lbFaderID.AutoSize = True
        Me.lbFaderID.Location = New System.Drawing.Point(52, 80)
        Me.lbFaderID.Name = "lbFaderID"
        Me.lbFaderID.Size = New System.Drawing.Size(54, 13)
        Me.lbFaderID.TabIndex = 319
        Me.lbFaderID.Text = "Control ID"
        '
        'mtbmaxF16
        '
        Me.mtbmaxF16.Location = New System.Drawing.Point(116, 488)
        Me.mtbmaxF16.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF16.Mask = "00000"
        Me.mtbmaxF16.Name = "mtbmaxF16"
        Me.mtbmaxF16.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF16.TabIndex = 318
        Me.mtbmaxF16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF15
        '
        Me.mtbmaxF15.Location = New System.Drawing.Point(116, 462)
        Me.mtbmaxF15.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF15.Mask = "00000"
        Me.mtbmaxF15.Name = "mtbmaxF15"
        Me.mtbmaxF15.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF15.TabIndex = 317
        Me.mtbmaxF15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF14
        '
        Me.mtbmaxF14.Location = New System.Drawing.Point(116, 436)
        Me.mtbmaxF14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF14.Mask = "00000"
        Me.mtbmaxF14.Name = "mtbmaxF14"
        Me.mtbmaxF14.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF14.TabIndex = 316
        Me.mtbmaxF14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF13
        '
        Me.mtbmaxF13.Location = New System.Drawing.Point(116, 410)
        Me.mtbmaxF13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF13.Mask = "00000"
        Me.mtbmaxF13.Name = "mtbmaxF13"
        Me.mtbmaxF13.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF13.TabIndex = 315
        Me.mtbmaxF13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF12
        '
        Me.mtbmaxF12.Location = New System.Drawing.Point(116, 384)
        Me.mtbmaxF12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF12.Mask = "00000"
        Me.mtbmaxF12.Name = "mtbmaxF12"
        Me.mtbmaxF12.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF12.TabIndex = 314
        Me.mtbmaxF12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF11
        '
        Me.mtbmaxF11.Location = New System.Drawing.Point(116, 358)
        Me.mtbmaxF11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF11.Mask = "00000"
        Me.mtbmaxF11.Name = "mtbmaxF11"
        Me.mtbmaxF11.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF11.TabIndex = 313
        Me.mtbmaxF11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF10
        '
        Me.mtbmaxF10.Location = New System.Drawing.Point(116, 332)
        Me.mtbmaxF10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF10.Mask = "00000"
        Me.mtbmaxF10.Name = "mtbmaxF10"
        Me.mtbmaxF10.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF10.TabIndex = 312
        Me.mtbmaxF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF9
        '
        Me.mtbmaxF9.Location = New System.Drawing.Point(116, 306)
        Me.mtbmaxF9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF9.Mask = "00000"
        Me.mtbmaxF9.Name = "mtbmaxF9"
        Me.mtbmaxF9.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF9.TabIndex = 311
        Me.mtbmaxF9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF8
        '
        Me.mtbmaxF8.Location = New System.Drawing.Point(116, 280)
        Me.mtbmaxF8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF8.Mask = "00000"
        Me.mtbmaxF8.Name = "mtbmaxF8"
        Me.mtbmaxF8.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF8.TabIndex = 310
        Me.mtbmaxF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF7
        '
        Me.mtbmaxF7.Location = New System.Drawing.Point(116, 254)
        Me.mtbmaxF7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF7.Mask = "00000"
        Me.mtbmaxF7.Name = "mtbmaxF7"
        Me.mtbmaxF7.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF7.TabIndex = 309
        Me.mtbmaxF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF6
        '
        Me.mtbmaxF6.Location = New System.Drawing.Point(116, 228)
        Me.mtbmaxF6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF6.Mask = "00000"
        Me.mtbmaxF6.Name = "mtbmaxF6"
        Me.mtbmaxF6.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF6.TabIndex = 308
        Me.mtbmaxF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF5
        '
        Me.mtbmaxF5.Location = New System.Drawing.Point(116, 202)
        Me.mtbmaxF5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF5.Mask = "00000"
        Me.mtbmaxF5.Name = "mtbmaxF5"
        Me.mtbmaxF5.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF5.TabIndex = 307
        Me.mtbmaxF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF4
        '
        Me.mtbmaxF4.Location = New System.Drawing.Point(116, 176)
        Me.mtbmaxF4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF4.Mask = "00000"
        Me.mtbmaxF4.Name = "mtbmaxF4"
        Me.mtbmaxF4.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF4.TabIndex = 306
        Me.mtbmaxF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF3
        '
        Me.mtbmaxF3.Location = New System.Drawing.Point(116, 150)
        Me.mtbmaxF3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF3.Mask = "00000"
        Me.mtbmaxF3.Name = "mtbmaxF3"
        Me.mtbmaxF3.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF3.TabIndex = 305
        Me.mtbmaxF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF2
        '
        Me.mtbmaxF2.Location = New System.Drawing.Point(116, 124)
        Me.mtbmaxF2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF2.Mask = "00000"
        Me.mtbmaxF2.Name = "mtbmaxF2"
        Me.mtbmaxF2.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF2.TabIndex = 304
        Me.mtbmaxF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbmaxF1
        '
        Me.mtbmaxF1.Location = New System.Drawing.Point(116, 98)
        Me.mtbmaxF1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbmaxF1.Mask = "00000"
        Me.mtbmaxF1.Name = "mtbmaxF1"
        Me.mtbmaxF1.Size = New System.Drawing.Size(51, 20)
        Me.mtbmaxF1.TabIndex = 303
        Me.mtbmaxF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF16
        '
        Me.mtbF16.Location = New System.Drawing.Point(55, 488)
        Me.mtbF16.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF16.Mask = "0000"
        Me.mtbF16.Name = "mtbF16"
        Me.mtbF16.Size = New System.Drawing.Size(51, 20)
        Me.mtbF16.TabIndex = 302
        Me.mtbF16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF15
        '
        Me.mtbF15.Location = New System.Drawing.Point(55, 462)
        Me.mtbF15.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF15.Mask = "0000"
        Me.mtbF15.Name = "mtbF15"
        Me.mtbF15.Size = New System.Drawing.Size(51, 20)
        Me.mtbF15.TabIndex = 301
        Me.mtbF15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF14
        '
        Me.mtbF14.Location = New System.Drawing.Point(55, 436)
        Me.mtbF14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF14.Mask = "0000"
        Me.mtbF14.Name = "mtbF14"
        Me.mtbF14.Size = New System.Drawing.Size(51, 20)
        Me.mtbF14.TabIndex = 300
        Me.mtbF14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF13
        '
        Me.mtbF13.Location = New System.Drawing.Point(55, 410)
        Me.mtbF13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF13.Mask = "0000"
        Me.mtbF13.Name = "mtbF13"
        Me.mtbF13.Size = New System.Drawing.Size(51, 20)
        Me.mtbF13.TabIndex = 299
        Me.mtbF13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF12
        '
        Me.mtbF12.Location = New System.Drawing.Point(55, 384)
        Me.mtbF12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF12.Mask = "0000"
        Me.mtbF12.Name = "mtbF12"
        Me.mtbF12.Size = New System.Drawing.Size(51, 20)
        Me.mtbF12.TabIndex = 298
        Me.mtbF12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF11
        '
        Me.mtbF11.Location = New System.Drawing.Point(55, 358)
        Me.mtbF11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF11.Mask = "0000"
        Me.mtbF11.Name = "mtbF11"
        Me.mtbF11.Size = New System.Drawing.Size(51, 20)
        Me.mtbF11.TabIndex = 297
        Me.mtbF11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF10
        '
        Me.mtbF10.Location = New System.Drawing.Point(55, 332)
        Me.mtbF10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF10.Mask = "0000"
        Me.mtbF10.Name = "mtbF10"
        Me.mtbF10.Size = New System.Drawing.Size(51, 20)
        Me.mtbF10.TabIndex = 296
        Me.mtbF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF9
        '
        Me.mtbF9.Location = New System.Drawing.Point(55, 306)
        Me.mtbF9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF9.Mask = "0000"
        Me.mtbF9.Name = "mtbF9"
        Me.mtbF9.Size = New System.Drawing.Size(51, 20)
        Me.mtbF9.TabIndex = 295
        Me.mtbF9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF8
        '
        Me.mtbF8.Location = New System.Drawing.Point(55, 280)
        Me.mtbF8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF8.Mask = "0000"
        Me.mtbF8.Name = "mtbF8"
        Me.mtbF8.Size = New System.Drawing.Size(51, 20)
        Me.mtbF8.TabIndex = 294
        Me.mtbF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF7
        '
        Me.mtbF7.Location = New System.Drawing.Point(55, 254)
        Me.mtbF7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF7.Mask = "0000"
        Me.mtbF7.Name = "mtbF7"
        Me.mtbF7.Size = New System.Drawing.Size(51, 20)
        Me.mtbF7.TabIndex = 293
        Me.mtbF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF6
        '
        Me.mtbF6.Location = New System.Drawing.Point(55, 228)
        Me.mtbF6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF6.Mask = "0000"
        Me.mtbF6.Name = "mtbF6"
        Me.mtbF6.Size = New System.Drawing.Size(51, 20)
        Me.mtbF6.TabIndex = 292
        Me.mtbF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF5
        '
        Me.mtbF5.Location = New System.Drawing.Point(55, 202)
        Me.mtbF5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF5.Mask = "0000"
        Me.mtbF5.Name = "mtbF5"
        Me.mtbF5.Size = New System.Drawing.Size(51, 20)
        Me.mtbF5.TabIndex = 291
        Me.mtbF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF4
        '
        Me.mtbF4.Location = New System.Drawing.Point(55, 176)
        Me.mtbF4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF4.Mask = "0000"
        Me.mtbF4.Name = "mtbF4"
        Me.mtbF4.Size = New System.Drawing.Size(51, 20)
        Me.mtbF4.TabIndex = 290
        Me.mtbF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF3
        '
        Me.mtbF3.Location = New System.Drawing.Point(55, 150)
        Me.mtbF3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF3.Mask = "0000"
        Me.mtbF3.Name = "mtbF3"
        Me.mtbF3.Size = New System.Drawing.Size(51, 20)
        Me.mtbF3.TabIndex = 289
        Me.mtbF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF2
        '
        Me.mtbF2.Location = New System.Drawing.Point(55, 124)
        Me.mtbF2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF2.Mask = "0000"
        Me.mtbF2.Name = "mtbF2"
        Me.mtbF2.Size = New System.Drawing.Size(51, 20)
        Me.mtbF2.TabIndex = 288
        Me.mtbF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mtbF1
        '
        Me.mtbF1.Location = New System.Drawing.Point(55, 98)
        Me.mtbF1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mtbF1.Mask = "0000"
        Me.mtbF1.Name = "mtbF1"
        Me.mtbF1.Size = New System.Drawing.Size(51, 20)
        Me.mtbF1.TabIndex = 287
        Me.mtbF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAllLog
        '
        Me.btnAllLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllLog.Location = New System.Drawing.Point(245, 514)
        Me.btnAllLog.Name = "btnAllLog"
        Me.btnAllLog.Size = New System.Drawing.Size(86, 23)
        Me.btnAllLog.TabIndex = 284
        Me.btnAllLog.Text = "all logarithmic"
        Me.btnAllLog.UseVisualStyleBackColor = True
        '
        'btnAllLin
        '
        Me.btnAllLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllLin.Location = New System.Drawing.Point(183, 514)
        Me.btnAllLin.Name = "btnAllLin"
        Me.btnAllLin.Size = New System.Drawing.Size(57, 23)
        Me.btnAllLin.TabIndex = 283
        Me.btnAllLin.Text = "all linear"
        Me.btnAllLin.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(367, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 236
        Me.Label6.Text = "Button LED Color Off:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(367, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 235
        Me.Label1.Text = "Button LED Color On:"
        '
        'cbButtonOn
        '
        Me.cbButtonOn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbButtonOn.FormattingEnabled = True
        Me.cbButtonOn.Items.AddRange(New Object() {"Off", "Red", "Yellow", "Green", "Blue", "Turquoise", "Violett", "White", "FENDEZO"})
        Me.cbButtonOn.Location = New System.Drawing.Point(489, 16)
        Me.cbButtonOn.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cbButtonOn.Name = "cbButtonOn"
        Me.cbButtonOn.Size = New System.Drawing.Size(82, 21)
        Me.cbButtonOn.TabIndex = 281
        '
        'lbFmode1
        '
        Me.lbFmode1.AutoSize = True
        Me.lbFmode1.Location = New System.Drawing.Point(334, 80)
        Me.lbFmode1.Name = "lbFmode1"
        Me.lbFmode1.Size = New System.Drawing.Size(63, 13)
        Me.lbFmode1.TabIndex = 166
        Me.lbFmode1.Text = "Fader mode"
        '
        'lbFcurve1
        '
        Me.lbFcurve1.AutoSize = True
        Me.lbFcurve1.Location = New System.Drawing.Point(180, 80)
        Me.lbFcurve1.Name = "lbFcurve1"
        Me.lbFcurve1.Size = New System.Drawing.Size(98, 13)
        Me.lbFcurve1.TabIndex = 165
        Me.lbFcurve1.Text = "Fader curve setting"
        '
        'cbButtonOff
        '
        Me.cbButtonOff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbButtonOff.FormattingEnabled = True
        Me.cbButtonOff.Items.AddRange(New Object() {"Off", "Red", "Yellow", "Green", "Blue", "Turquoise", "Violett", "White", "FENDEZO"})
        Me.cbButtonOff.Location = New System.Drawing.Point(489, 41)
        Me.cbButtonOff.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cbButtonOff.Name = "cbButtonOff"
        Me.cbButtonOff.Size = New System.Drawing.Size(82, 21)
        Me.cbButtonOff.TabIndex = 282
        '
        'lbF16
        '
        Me.lbF16.AutoSize = True
        Me.lbF16.Location = New System.Drawing.Point(1, 491)
        Me.lbF16.Name = "lbF16"
        Me.lbF16.Size = New System.Drawing.Size(52, 13)
        Me.lbF16.TabIndex = 164
        Me.lbF16.Text = "Fader 16:"
        '
        'lbF15
        '
        Me.lbF15.AutoSize = True
        Me.lbF15.Location = New System.Drawing.Point(1, 465)
        Me.lbF15.Name = "lbF15"
        Me.lbF15.Size = New System.Drawing.Size(52, 13)
        Me.lbF15.TabIndex = 163
        Me.lbF15.Text = "Fader 15:"
        '
        'lbF14
        '
        Me.lbF14.AutoSize = True
        Me.lbF14.Location = New System.Drawing.Point(1, 439)
        Me.lbF14.Name = "lbF14"
        Me.lbF14.Size = New System.Drawing.Size(52, 13)
        Me.lbF14.TabIndex = 162
        Me.lbF14.Text = "Fader 14:"
        '
        'lbF13
        '
        Me.lbF13.AutoSize = True
        Me.lbF13.Location = New System.Drawing.Point(1, 413)
        Me.lbF13.Name = "lbF13"
        Me.lbF13.Size = New System.Drawing.Size(52, 13)
        Me.lbF13.TabIndex = 161
        Me.lbF13.Text = "Fader 13:"
        '
        'lbF12
        '
        Me.lbF12.AutoSize = True
        Me.lbF12.Location = New System.Drawing.Point(1, 387)
        Me.lbF12.Name = "lbF12"
        Me.lbF12.Size = New System.Drawing.Size(52, 13)
        Me.lbF12.TabIndex = 160
        Me.lbF12.Text = "Fader 12:"
        '
        'lbF11
        '
        Me.lbF11.AutoSize = True
        Me.lbF11.Location = New System.Drawing.Point(1, 361)
        Me.lbF11.Name = "lbF11"
        Me.lbF11.Size = New System.Drawing.Size(52, 13)
        Me.lbF11.TabIndex = 159
        Me.lbF11.Text = "Fader 11:"
        '
        'lbF9
        '
        Me.lbF9.AutoSize = True
        Me.lbF9.Location = New System.Drawing.Point(1, 309)
        Me.lbF9.Name = "lbF9"
        Me.lbF9.Size = New System.Drawing.Size(46, 13)
        Me.lbF9.TabIndex = 158
        Me.lbF9.Text = "Fader 9:"
        '
        'lbF10
        '
        Me.lbF10.AutoSize = True
        Me.lbF10.Location = New System.Drawing.Point(1, 335)
        Me.lbF10.Name = "lbF10"
        Me.lbF10.Size = New System.Drawing.Size(52, 13)
        Me.lbF10.TabIndex = 157
        Me.lbF10.Text = "Fader 10:"
        '
        'lbF8
        '
        Me.lbF8.AutoSize = True
        Me.lbF8.Location = New System.Drawing.Point(1, 283)
        Me.lbF8.Name = "lbF8"
        Me.lbF8.Size = New System.Drawing.Size(46, 13)
        Me.lbF8.TabIndex = 156
        Me.lbF8.Text = "Fader 8:"
        '
        'lbF7
        '
        Me.lbF7.AutoSize = True
        Me.lbF7.Location = New System.Drawing.Point(1, 257)
        Me.lbF7.Name = "lbF7"
        Me.lbF7.Size = New System.Drawing.Size(46, 13)
        Me.lbF7.TabIndex = 155
        Me.lbF7.Text = "Fader 7:"
        '
        'lbF6
        '
        Me.lbF6.AutoSize = True
        Me.lbF6.Location = New System.Drawing.Point(1, 231)
        Me.lbF6.Name = "lbF6"
        Me.lbF6.Size = New System.Drawing.Size(46, 13)
        Me.lbF6.TabIndex = 154
        Me.lbF6.Text = "Fader 6:"
        '
        'lbF5
        '
        Me.lbF5.AutoSize = True
        Me.lbF5.Location = New System.Drawing.Point(1, 205)
        Me.lbF5.Name = "lbF5"
        Me.lbF5.Size = New System.Drawing.Size(46, 13)
        Me.lbF5.TabIndex = 153
        Me.lbF5.Text = "Fader 5:"
        '
        'lbF4
        '
        Me.lbF4.AutoSize = True
        Me.lbF4.Location = New System.Drawing.Point(1, 179)
        Me.lbF4.Name = "lbF4"
        Me.lbF4.Size = New System.Drawing.Size(46, 13)
        Me.lbF4.TabIndex = 152
        Me.lbF4.Text = "Fader 4:"
        '
        'lbF3
        '
        Me.lbF3.AutoSize = True
        Me.lbF3.Location = New System.Drawing.Point(1, 153)
        Me.lbF3.Name = "lbF3"
        Me.lbF3.Size = New System.Drawing.Size(46, 13)
        Me.lbF3.TabIndex = 151
        Me.lbF3.Text = "Fader 3:"
        '
        'lbF2
        '
        Me.lbF2.AutoSize = True
        Me.lbF2.Location = New System.Drawing.Point(1, 127)
        Me.lbF2.Name = "lbF2"
        Me.lbF2.Size = New System.Drawing.Size(46, 13)
        Me.lbF2.TabIndex = 150
        Me.lbF2.Text = "Fader 2:"
        '
        'lbF1
        '
        Me.lbF1.AutoSize = True
        Me.lbF1.Location = New System.Drawing.Point(1, 101)
        Me.lbF1.Name = "lbF1"
        Me.lbF1.Size = New System.Drawing.Size(46, 13)
        Me.lbF1.TabIndex = 149
        Me.lbF1.Text = "Fader 1:"
        '
        'cbF16dis
        '
        Me.cbF16dis.AutoSize = True
        Me.cbF16dis.Checked = True
        Me.cbF16dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF16dis.Location = New System.Drawing.Point(338, 490)
        Me.cbF16dis.Name = "cbF16dis"
        Me.cbF16dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF16dis.TabIndex = 148
        Me.cbF16dis.Text = "disabled"
        Me.cbF16dis.UseVisualStyleBackColor = True
        '
        'cbF15dis
        '
        Me.cbF15dis.AutoSize = True
        Me.cbF15dis.Checked = True
        Me.cbF15dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF15dis.Location = New System.Drawing.Point(338, 464)
        Me.cbF15dis.Name = "cbF15dis"
        Me.cbF15dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF15dis.TabIndex = 147
        Me.cbF15dis.Text = "disabled"
        Me.cbF15dis.UseVisualStyleBackColor = True
        '
        'cbF14dis
        '
        Me.cbF14dis.AutoSize = True
        Me.cbF14dis.Checked = True
        Me.cbF14dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF14dis.Location = New System.Drawing.Point(338, 438)
        Me.cbF14dis.Name = "cbF14dis"
        Me.cbF14dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF14dis.TabIndex = 146
        Me.cbF14dis.Text = "disabled"
        Me.cbF14dis.UseVisualStyleBackColor = True
        '
        'cbF13dis
        '
        Me.cbF13dis.AutoSize = True
        Me.cbF13dis.Checked = True
        Me.cbF13dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF13dis.Location = New System.Drawing.Point(338, 412)
        Me.cbF13dis.Name = "cbF13dis"
        Me.cbF13dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF13dis.TabIndex = 145
        Me.cbF13dis.Text = "disabled"
        Me.cbF13dis.UseVisualStyleBackColor = True
        '
        'cbF12dis
        '
        Me.cbF12dis.AutoSize = True
        Me.cbF12dis.Checked = True
        Me.cbF12dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF12dis.Location = New System.Drawing.Point(338, 386)
        Me.cbF12dis.Name = "cbF12dis"
        Me.cbF12dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF12dis.TabIndex = 144
        Me.cbF12dis.Text = "disabled"
        Me.cbF12dis.UseVisualStyleBackColor = True
        '
        'cbF11dis
        '
        Me.cbF11dis.AutoSize = True
        Me.cbF11dis.Checked = True
        Me.cbF11dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF11dis.Location = New System.Drawing.Point(338, 360)
        Me.cbF11dis.Name = "cbF11dis"
        Me.cbF11dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF11dis.TabIndex = 143
        Me.cbF11dis.Text = "disabled"
        Me.cbF11dis.UseVisualStyleBackColor = True
        '
        'cbF10dis
        '
        Me.cbF10dis.AutoSize = True
        Me.cbF10dis.Checked = True
        Me.cbF10dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF10dis.Location = New System.Drawing.Point(338, 334)
        Me.cbF10dis.Name = "cbF10dis"
        Me.cbF10dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF10dis.TabIndex = 142
        Me.cbF10dis.Text = "disabled"
        Me.cbF10dis.UseVisualStyleBackColor = True
        '
        'cbF9dis
        '
        Me.cbF9dis.AutoSize = True
        Me.cbF9dis.Checked = True
        Me.cbF9dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF9dis.Location = New System.Drawing.Point(338, 308)
        Me.cbF9dis.Name = "cbF9dis"
        Me.cbF9dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF9dis.TabIndex = 141
        Me.cbF9dis.Text = "disabled"
        Me.cbF9dis.UseVisualStyleBackColor = True
        '
        'cbF8dis
        '
        Me.cbF8dis.AutoSize = True
        Me.cbF8dis.Checked = True
        Me.cbF8dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF8dis.Location = New System.Drawing.Point(337, 282)
        Me.cbF8dis.Name = "cbF8dis"
        Me.cbF8dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF8dis.TabIndex = 140
        Me.cbF8dis.Text = "disabled"
        Me.cbF8dis.UseVisualStyleBackColor = True
        '
        'cbF7dis
        '
        Me.cbF7dis.AutoSize = True
        Me.cbF7dis.Checked = True
        Me.cbF7dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF7dis.Location = New System.Drawing.Point(337, 256)
        Me.cbF7dis.Name = "cbF7dis"
        Me.cbF7dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF7dis.TabIndex = 139
        Me.cbF7dis.Text = "disabled"
        Me.cbF7dis.UseVisualStyleBackColor = True
        '
        'cbF6dis
        '
        Me.cbF6dis.AutoSize = True
        Me.cbF6dis.Checked = True
        Me.cbF6dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF6dis.Location = New System.Drawing.Point(337, 230)
        Me.cbF6dis.Name = "cbF6dis"
        Me.cbF6dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF6dis.TabIndex = 138
        Me.cbF6dis.Text = "disabled"
        Me.cbF6dis.UseVisualStyleBackColor = True
        '
        'cbF5dis
        '
        Me.cbF5dis.AutoSize = True
        Me.cbF5dis.Checked = True
        Me.cbF5dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF5dis.Location = New System.Drawing.Point(337, 204)
        Me.cbF5dis.Name = "cbF5dis"
        Me.cbF5dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF5dis.TabIndex = 137
        Me.cbF5dis.Text = "disabled"
        Me.cbF5dis.UseVisualStyleBackColor = True
        '
        'cbF4dis
        '
        Me.cbF4dis.AutoSize = True
        Me.cbF4dis.Checked = True
        Me.cbF4dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF4dis.Location = New System.Drawing.Point(337, 178)
        Me.cbF4dis.Name = "cbF4dis"
        Me.cbF4dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF4dis.TabIndex = 136
        Me.cbF4dis.Text = "disabled"
        Me.cbF4dis.UseVisualStyleBackColor = True
        '
        'cbF3dis
        '
        Me.cbF3dis.AutoSize = True
        Me.cbF3dis.Checked = True
        Me.cbF3dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF3dis.Location = New System.Drawing.Point(337, 152)
        Me.cbF3dis.Name = "cbF3dis"
        Me.cbF3dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF3dis.TabIndex = 135
        Me.cbF3dis.Text = "disabled"
        Me.cbF3dis.UseVisualStyleBackColor = True
        '
        'cbF2dis
        '
        Me.cbF2dis.AutoSize = True
        Me.cbF2dis.Checked = True
        Me.cbF2dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF2dis.Location = New System.Drawing.Point(337, 126)
        Me.cbF2dis.Name = "cbF2dis"
        Me.cbF2dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF2dis.TabIndex = 134
        Me.cbF2dis.Text = "disabled"
        Me.cbF2dis.UseVisualStyleBackColor = True
        '
        'cbF1dis
        '
        Me.cbF1dis.AutoSize = True
        Me.cbF1dis.Checked = True
        Me.cbF1dis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbF1dis.Location = New System.Drawing.Point(337, 100)
        Me.cbF1dis.Name = "cbF1dis"
        Me.cbF1dis.Size = New System.Drawing.Size(65, 17)
        Me.cbF1dis.TabIndex = 133
        Me.cbF1dis.Text = "disabled"
        Me.cbF1dis.UseVisualStyleBackColor = True
        '
        'pF16c
        '
        Me.pF16c.Controls.Add(Me.rbF16c_2)
        Me.pF16c.Controls.Add(Me.rbF16c_1)
        Me.pF16c.Location = New System.Drawing.Point(183, 488)
        Me.pF16c.Name = "pF16c"
        Me.pF16c.Size = New System.Drawing.Size(148, 21)
        Me.pF16c.TabIndex = 132
        '
        'rbF16c_2
        '
        Me.rbF16c_2.AutoSize = True
        Me.rbF16c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF16c_2.Name = "rbF16c_2"
        Me.rbF16c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF16c_2.TabIndex = 3
        Me.rbF16c_2.Text = "Logarithmic"
        Me.rbF16c_2.UseVisualStyleBackColor = True
        '
        'rbF16c_1
        '
        Me.rbF16c_1.AutoSize = True
        Me.rbF16c_1.Checked = True
        Me.rbF16c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF16c_1.Name = "rbF16c_1"
        Me.rbF16c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF16c_1.TabIndex = 2
        Me.rbF16c_1.TabStop = True
        Me.rbF16c_1.Text = "Linear"
        Me.rbF16c_1.UseVisualStyleBackColor = True
        '
        'pF15c
        '
        Me.pF15c.Controls.Add(Me.rbF15c_2)
        Me.pF15c.Controls.Add(Me.rbF15c_1)
        Me.pF15c.Location = New System.Drawing.Point(183, 462)
        Me.pF15c.Name = "pF15c"
        Me.pF15c.Size = New System.Drawing.Size(148, 21)
        Me.pF15c.TabIndex = 131
        '
        'rbF15c_2
        '
        Me.rbF15c_2.AutoSize = True
        Me.rbF15c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF15c_2.Name = "rbF15c_2"
        Me.rbF15c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF15c_2.TabIndex = 3
        Me.rbF15c_2.Text = "Logarithmic"
        Me.rbF15c_2.UseVisualStyleBackColor = True
        '
        'rbF15c_1
        '
        Me.rbF15c_1.AutoSize = True
        Me.rbF15c_1.Checked = True
        Me.rbF15c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF15c_1.Name = "rbF15c_1"
        Me.rbF15c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF15c_1.TabIndex = 2
        Me.rbF15c_1.TabStop = True
        Me.rbF15c_1.Text = "Linear"
        Me.rbF15c_1.UseVisualStyleBackColor = True
        '
        'pF14c
        '
        Me.pF14c.Controls.Add(Me.rbF14c_2)
        Me.pF14c.Controls.Add(Me.rbF14c_1)
        Me.pF14c.Location = New System.Drawing.Point(183, 436)
        Me.pF14c.Name = "pF14c"
        Me.pF14c.Size = New System.Drawing.Size(148, 21)
        Me.pF14c.TabIndex = 130
        '
        'rbF14c_2
        '
        Me.rbF14c_2.AutoSize = True
        Me.rbF14c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF14c_2.Name = "rbF14c_2"
        Me.rbF14c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF14c_2.TabIndex = 3
        Me.rbF14c_2.Text = "Logarithmic"
        Me.rbF14c_2.UseVisualStyleBackColor = True
        '
        'rbF14c_1
        '
        Me.rbF14c_1.AutoSize = True
        Me.rbF14c_1.Checked = True
        Me.rbF14c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF14c_1.Name = "rbF14c_1"
        Me.rbF14c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF14c_1.TabIndex = 2
        Me.rbF14c_1.TabStop = True
        Me.rbF14c_1.Text = "Linear"
        Me.rbF14c_1.UseVisualStyleBackColor = True
        '
        'pF13c
        '
        Me.pF13c.Controls.Add(Me.rbF13c_2)
        Me.pF13c.Controls.Add(Me.rbF13c_1)
        Me.pF13c.Location = New System.Drawing.Point(183, 410)
        Me.pF13c.Name = "pF13c"
        Me.pF13c.Size = New System.Drawing.Size(148, 21)
        Me.pF13c.TabIndex = 129
        '
        'rbF13c_2
        '
        Me.rbF13c_2.AutoSize = True
        Me.rbF13c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF13c_2.Name = "rbF13c_2"
        Me.rbF13c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF13c_2.TabIndex = 3
        Me.rbF13c_2.Text = "Logarithmic"
        Me.rbF13c_2.UseVisualStyleBackColor = True
        '
        'rbF13c_1
        '
        Me.rbF13c_1.AutoSize = True
        Me.rbF13c_1.Checked = True
        Me.rbF13c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF13c_1.Name = "rbF13c_1"
        Me.rbF13c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF13c_1.TabIndex = 2
        Me.rbF13c_1.TabStop = True
        Me.rbF13c_1.Text = "Linear"
        Me.rbF13c_1.UseVisualStyleBackColor = True
        '
        'pF12c
        '
        Me.pF12c.Controls.Add(Me.rbF12c_2)
        Me.pF12c.Controls.Add(Me.rbF12c_1)
        Me.pF12c.Location = New System.Drawing.Point(183, 384)
        Me.pF12c.Name = "pF12c"
        Me.pF12c.Size = New System.Drawing.Size(148, 21)
        Me.pF12c.TabIndex = 128
        '
        'rbF12c_2
        '
        Me.rbF12c_2.AutoSize = True
        Me.rbF12c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF12c_2.Name = "rbF12c_2"
        Me.rbF12c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF12c_2.TabIndex = 3
        Me.rbF12c_2.Text = "Logarithmic"
        Me.rbF12c_2.UseVisualStyleBackColor = True
        '
        'rbF12c_1
        '
        Me.rbF12c_1.AutoSize = True
        Me.rbF12c_1.Checked = True
        Me.rbF12c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF12c_1.Name = "rbF12c_1"
        Me.rbF12c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF12c_1.TabIndex = 2
        Me.rbF12c_1.TabStop = True
        Me.rbF12c_1.Text = "Linear"
        Me.rbF12c_1.UseVisualStyleBackColor = True
        '
        'pF11c
        '
        Me.pF11c.Controls.Add(Me.rbF11c_2)
        Me.pF11c.Controls.Add(Me.rbF11c_1)
        Me.pF11c.Location = New System.Drawing.Point(183, 358)
        Me.pF11c.Name = "pF11c"
        Me.pF11c.Size = New System.Drawing.Size(148, 21)
        Me.pF11c.TabIndex = 127
        '
        'rbF11c_2
        '
        Me.rbF11c_2.AutoSize = True
        Me.rbF11c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF11c_2.Name = "rbF11c_2"
        Me.rbF11c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF11c_2.TabIndex = 3
        Me.rbF11c_2.Text = "Logarithmic"
        Me.rbF11c_2.UseVisualStyleBackColor = True
        '
        'rbF11c_1
        '
        Me.rbF11c_1.AutoSize = True
        Me.rbF11c_1.Checked = True
        Me.rbF11c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF11c_1.Name = "rbF11c_1"
        Me.rbF11c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF11c_1.TabIndex = 2
        Me.rbF11c_1.TabStop = True
        Me.rbF11c_1.Text = "Linear"
        Me.rbF11c_1.UseVisualStyleBackColor = True
        '
        'pF10c
        '
        Me.pF10c.Controls.Add(Me.rbF10c_2)
        Me.pF10c.Controls.Add(Me.rbF10c_1)
        Me.pF10c.Location = New System.Drawing.Point(183, 332)
        Me.pF10c.Name = "pF10c"
        Me.pF10c.Size = New System.Drawing.Size(148, 21)
        Me.pF10c.TabIndex = 126
        '
        'rbF10c_2
        '
        Me.rbF10c_2.AutoSize = True
        Me.rbF10c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF10c_2.Name = "rbF10c_2"
        Me.rbF10c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF10c_2.TabIndex = 3
        Me.rbF10c_2.Text = "Logarithmic"
        Me.rbF10c_2.UseVisualStyleBackColor = True
        '
        'rbF10c_1
        '
        Me.rbF10c_1.AutoSize = True
        Me.rbF10c_1.Checked = True
        Me.rbF10c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF10c_1.Name = "rbF10c_1"
        Me.rbF10c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF10c_1.TabIndex = 2
        Me.rbF10c_1.TabStop = True
        Me.rbF10c_1.Text = "Linear"
        Me.rbF10c_1.UseVisualStyleBackColor = True
        '
        'pF9c
        '
        Me.pF9c.Controls.Add(Me.rbF9c_2)
        Me.pF9c.Controls.Add(Me.rbF9c_1)
        Me.pF9c.Location = New System.Drawing.Point(183, 306)
        Me.pF9c.Name = "pF9c"
        Me.pF9c.Size = New System.Drawing.Size(148, 21)
        Me.pF9c.TabIndex = 125
        '
        'rbF9c_2
        '
        Me.rbF9c_2.AutoSize = True
        Me.rbF9c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF9c_2.Name = "rbF9c_2"
        Me.rbF9c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF9c_2.TabIndex = 3
        Me.rbF9c_2.Text = "Logarithmic"
        Me.rbF9c_2.UseVisualStyleBackColor = True
        '
        'rbF9c_1
        '
        Me.rbF9c_1.AutoSize = True
        Me.rbF9c_1.Checked = True
        Me.rbF9c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF9c_1.Name = "rbF9c_1"
        Me.rbF9c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF9c_1.TabIndex = 2
        Me.rbF9c_1.TabStop = True
        Me.rbF9c_1.Text = "Linear"
        Me.rbF9c_1.UseVisualStyleBackColor = True
        '
        'pF8c
        '
        Me.pF8c.Controls.Add(Me.rbF8c_2)
        Me.pF8c.Controls.Add(Me.rbF8c_1)
        Me.pF8c.Location = New System.Drawing.Point(183, 280)
        Me.pF8c.Name = "pF8c"
        Me.pF8c.Size = New System.Drawing.Size(148, 21)
        Me.pF8c.TabIndex = 124
        '
        'rbF8c_2
        '
        Me.rbF8c_2.AutoSize = True
        Me.rbF8c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF8c_2.Name = "rbF8c_2"
        Me.rbF8c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF8c_2.TabIndex = 3
        Me.rbF8c_2.Text = "Logarithmic"
        Me.rbF8c_2.UseVisualStyleBackColor = True
        '
        'rbF8c_1
        '
        Me.rbF8c_1.AutoSize = True
        Me.rbF8c_1.Checked = True
        Me.rbF8c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF8c_1.Name = "rbF8c_1"
        Me.rbF8c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF8c_1.TabIndex = 2
        Me.rbF8c_1.TabStop = True
        Me.rbF8c_1.Text = "Linear"
        Me.rbF8c_1.UseVisualStyleBackColor = True
        '
        'pF7c
        '
        Me.pF7c.Controls.Add(Me.rbF7c_2)
        Me.pF7c.Controls.Add(Me.rbF7c_1)
        Me.pF7c.Location = New System.Drawing.Point(183, 254)
        Me.pF7c.Name = "pF7c"
        Me.pF7c.Size = New System.Drawing.Size(148, 21)
        Me.pF7c.TabIndex = 123
        '
        'rbF7c_2
        '
        Me.rbF7c_2.AutoSize = True
        Me.rbF7c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF7c_2.Name = "rbF7c_2"
        Me.rbF7c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF7c_2.TabIndex = 3
        Me.rbF7c_2.Text = "Logarithmic"
        Me.rbF7c_2.UseVisualStyleBackColor = True
        '
        'rbF7c_1
        '
        Me.rbF7c_1.AutoSize = True
        Me.rbF7c_1.Checked = True
        Me.rbF7c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF7c_1.Name = "rbF7c_1"
        Me.rbF7c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF7c_1.TabIndex = 2
        Me.rbF7c_1.TabStop = True
        Me.rbF7c_1.Text = "Linear"
        Me.rbF7c_1.UseVisualStyleBackColor = True
        '
        'pF6c
        '
        Me.pF6c.Controls.Add(Me.rbF6c_2)
        Me.pF6c.Controls.Add(Me.rbF6c_1)
        Me.pF6c.Location = New System.Drawing.Point(183, 228)
        Me.pF6c.Name = "pF6c"
        Me.pF6c.Size = New System.Drawing.Size(148, 21)
        Me.pF6c.TabIndex = 122
        '
        'rbF6c_2
        '
        Me.rbF6c_2.AutoSize = True
        Me.rbF6c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF6c_2.Name = "rbF6c_2"
        Me.rbF6c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF6c_2.TabIndex = 3
        Me.rbF6c_2.Text = "Logarithmic"
        Me.rbF6c_2.UseVisualStyleBackColor = True
        '
        'rbF6c_1
        '
        Me.rbF6c_1.AutoSize = True
        Me.rbF6c_1.Checked = True
        Me.rbF6c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF6c_1.Name = "rbF6c_1"
        Me.rbF6c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF6c_1.TabIndex = 2
        Me.rbF6c_1.TabStop = True
        Me.rbF6c_1.Text = "Linear"
        Me.rbF6c_1.UseVisualStyleBackColor = True
        '
        'pF5c
        '
        Me.pF5c.Controls.Add(Me.rbF5c_2)
        Me.pF5c.Controls.Add(Me.rbF5c_1)
        Me.pF5c.Location = New System.Drawing.Point(183, 202)
        Me.pF5c.Name = "pF5c"
        Me.pF5c.Size = New System.Drawing.Size(148, 21)
        Me.pF5c.TabIndex = 121
        '
        'rbF5c_2
        '
        Me.rbF5c_2.AutoSize = True
        Me.rbF5c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF5c_2.Name = "rbF5c_2"
        Me.rbF5c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF5c_2.TabIndex = 3
        Me.rbF5c_2.Text = "Logarithmic"
        Me.rbF5c_2.UseVisualStyleBackColor = True
        '
        'rbF5c_1
        '
        Me.rbF5c_1.AutoSize = True
        Me.rbF5c_1.Checked = True
        Me.rbF5c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF5c_1.Name = "rbF5c_1"
        Me.rbF5c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF5c_1.TabIndex = 2
        Me.rbF5c_1.TabStop = True
        Me.rbF5c_1.Text = "Linear"
        Me.rbF5c_1.UseVisualStyleBackColor = True
        '
        'pF4c
        '
        Me.pF4c.Controls.Add(Me.rbF4c_2)
        Me.pF4c.Controls.Add(Me.rbF4c_1)
        Me.pF4c.Location = New System.Drawing.Point(183, 176)
        Me.pF4c.Name = "pF4c"
        Me.pF4c.Size = New System.Drawing.Size(148, 21)
        Me.pF4c.TabIndex = 120
        '
        'rbF4c_2
        '
        Me.rbF4c_2.AutoSize = True
        Me.rbF4c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF4c_2.Name = "rbF4c_2"
        Me.rbF4c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF4c_2.TabIndex = 3
        Me.rbF4c_2.Text = "Logarithmic"
        Me.rbF4c_2.UseVisualStyleBackColor = True
        '
        'rbF4c_1
        '
        Me.rbF4c_1.AutoSize = True
        Me.rbF4c_1.Checked = True
        Me.rbF4c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF4c_1.Name = "rbF4c_1"
        Me.rbF4c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF4c_1.TabIndex = 2
        Me.rbF4c_1.TabStop = True
        Me.rbF4c_1.Text = "Linear"
        Me.rbF4c_1.UseVisualStyleBackColor = True
        '
        'pF3c
        '
        Me.pF3c.Controls.Add(Me.rbF3c_2)
        Me.pF3c.Controls.Add(Me.rbF3c_1)
        Me.pF3c.Location = New System.Drawing.Point(183, 150)
        Me.pF3c.Name = "pF3c"
        Me.pF3c.Size = New System.Drawing.Size(148, 21)
        Me.pF3c.TabIndex = 119
        '
        'rbF3c_2
        '
        Me.rbF3c_2.AutoSize = True
        Me.rbF3c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF3c_2.Name = "rbF3c_2"
        Me.rbF3c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF3c_2.TabIndex = 3
        Me.rbF3c_2.Text = "Logarithmic"
        Me.rbF3c_2.UseVisualStyleBackColor = True
        '
        'rbF3c_1
        '
        Me.rbF3c_1.AutoSize = True
        Me.rbF3c_1.Checked = True
        Me.rbF3c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF3c_1.Name = "rbF3c_1"
        Me.rbF3c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF3c_1.TabIndex = 2
        Me.rbF3c_1.TabStop = True
        Me.rbF3c_1.Text = "Linear"
        Me.rbF3c_1.UseVisualStyleBackColor = True
        '
        'pF2c
        '
        Me.pF2c.Controls.Add(Me.rbF2c_2)
        Me.pF2c.Controls.Add(Me.rbF2c_1)
        Me.pF2c.Location = New System.Drawing.Point(183, 124)
        Me.pF2c.Name = "pF2c"
        Me.pF2c.Size = New System.Drawing.Size(148, 21)
        Me.pF2c.TabIndex = 118
        '
        'rbF2c_2
        '
        Me.rbF2c_2.AutoSize = True
        Me.rbF2c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF2c_2.Name = "rbF2c_2"
        Me.rbF2c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF2c_2.TabIndex = 3
        Me.rbF2c_2.Text = "Logarithmic"
        Me.rbF2c_2.UseVisualStyleBackColor = True
        '
        'rbF2c_1
        '
        Me.rbF2c_1.AutoSize = True
        Me.rbF2c_1.Checked = True
        Me.rbF2c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF2c_1.Name = "rbF2c_1"
        Me.rbF2c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF2c_1.TabIndex = 2
        Me.rbF2c_1.TabStop = True
        Me.rbF2c_1.Text = "Linear"
        Me.rbF2c_1.UseVisualStyleBackColor = True
        '
        'pF1c
        '
        Me.pF1c.Controls.Add(Me.rbF1c_2)
        Me.pF1c.Controls.Add(Me.rbF1c_1)
        Me.pF1c.Location = New System.Drawing.Point(183, 98)
        Me.pF1c.Name = "pF1c"
        Me.pF1c.Size = New System.Drawing.Size(148, 21)
        Me.pF1c.TabIndex = 117
        '
        'rbF1c_2
        '
        Me.rbF1c_2.AutoSize = True
        Me.rbF1c_2.Location = New System.Drawing.Point(63, 3)
        Me.rbF1c_2.Name = "rbF1c_2"
        Me.rbF1c_2.Size = New System.Drawing.Size(79, 17)
        Me.rbF1c_2.TabIndex = 3
        Me.rbF1c_2.Text = "Logarithmic"
        Me.rbF1c_2.UseVisualStyleBackColor = True
        '
        'rbF1c_1
        '
        Me.rbF1c_1.AutoSize = True
        Me.rbF1c_1.Checked = True
        Me.rbF1c_1.Location = New System.Drawing.Point(3, 3)
        Me.rbF1c_1.Name = "rbF1c_1"
        Me.rbF1c_1.Size = New System.Drawing.Size(54, 17)
        Me.rbF1c_1.TabIndex = 2
        Me.rbF1c_1.TabStop = True
        Me.rbF1c_1.Text = "Linear"
        Me.rbF1c_1.UseVisualStyleBackColor = True
        '
        'cbDualFader
        '
        Me.cbDualFader.AutoSize = True
        Me.cbDualFader.Location = New System.Drawing.Point(4, 44)
        Me.cbDualFader.Name = "cbDualFader"
        Me.cbDualFader.Size = New System.Drawing.Size(136, 17)
        Me.cbDualFader.TabIndex = 117
        Me.cbDualFader.Text = "Dual Fader Bank Mode"
        Me.cbDualFader.UseVisualStyleBackColor = True
        '
        'NetworkSetup
        '
        Me.NetworkSetup.Controls.Add(Me.gbSetxPicoIP)
        Me.NetworkSetup.Controls.Add(Me.gbGetEth1)
        Me.NetworkSetup.Location = New System.Drawing.Point(4, 22)
        Me.NetworkSetup.Name = "NetworkSetup"
        Me.NetworkSetup.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.NetworkSetup.Size = New System.Drawing.Size(943, 587)
        Me.NetworkSetup.TabIndex = 1
        Me.NetworkSetup.Text = "Network Setup"
        Me.NetworkSetup.UseVisualStyleBackColor = True
        '
        'Calibration
        '
        Me.Calibration.Controls.Add(Me.btnStartCalibration)
        Me.Calibration.Controls.Add(Me.btnGetCalValues)
        Me.Calibration.Location = New System.Drawing.Point(4, 22)
        Me.Calibration.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Calibration.Name = "Calibration"
        Me.Calibration.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Calibration.Size = New System.Drawing.Size(943, 587)
        Me.Calibration.TabIndex = 3
        Me.Calibration.Text = "Calibration"
        Me.Calibration.UseVisualStyleBackColor = True
        '
        'btnStartCalibration
        '
        Me.btnStartCalibration.Enabled = False
        Me.btnStartCalibration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartCalibration.Location = New System.Drawing.Point(267, 13)
        Me.btnStartCalibration.Name = "btnStartCalibration"
        Me.btnStartCalibration.Size = New System.Drawing.Size(81, 23)
        Me.btnStartCalibration.TabIndex = 109
        Me.btnStartCalibration.Text = "Start Calibration"
        Me.btnStartCalibration.UseVisualStyleBackColor = True
        '
        'btnGetCalValues
        '
        Me.btnGetCalValues.Enabled = False
        Me.btnGetCalValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetCalValues.Location = New System.Drawing.Point(13, 13)
        Me.btnGetCalValues.Name = "btnGetCalValues"
        Me.btnGetCalValues.Size = New System.Drawing.Size(125, 23)
        Me.btnGetCalValues.TabIndex = 108
        Me.btnGetCalValues.Text = "Get Calibration Values"
        Me.btnGetCalValues.UseVisualStyleBackColor = True
        '
        'ARVIGOnano
        '
        Me.ARVIGOnano.Controls.Add(Me.btnIdentify)
        Me.ARVIGOnano.Controls.Add(Me.GroupBox1)
        Me.ARVIGOnano.Controls.Add(Me.gbLED1)
        Me.ARVIGOnano.Controls.Add(Me.gbFader1)
        Me.ARVIGOnano.Controls.Add(Me.gbButton1)
        Me.ARVIGOnano.Location = New System.Drawing.Point(4, 22)
        Me.ARVIGOnano.Name = "ARVIGOnano"
        Me.ARVIGOnano.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.ARVIGOnano.Size = New System.Drawing.Size(943, 587)
        Me.ARVIGOnano.TabIndex = 0
        Me.ARVIGOnano.Text = "ARVIGOnano Setup"
        Me.ARVIGOnano.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.pbProgressBar})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 726)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(988, 40)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 121
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.None
        Me.ToolStripStatusLabel1.Enabled = False
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.ToolStripStatusLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(1120, 35)
        Me.ToolStripStatusLabel1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        '
        'pbProgressBar
        '
        Me.pbProgressBar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.pbProgressBar.Name = "pbProgressBar"
        Me.pbProgressBar.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.pbProgressBar.Size = New System.Drawing.Size(100, 34)
        Me.pbProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'TimerDisconnect
        '
        Me.TimerDisconnect.Interval = 4000
        '
        'TimerGetSettings
        '
        Me.TimerGetSettings.Interval = 1500
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(988, 766)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.tcQUALALIO)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pbLogo1)
        Me.Controls.Add(Me.gbNetworkAdapter)
        Me.Controls.Add(Me.gbFindEthernet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENDEZO Innovations: ARVIGOmoto Symetrix Setup Tool"
        Me.gbFindEthernet.ResumeLayout(False)
        Me.gbNetworkAdapter.ResumeLayout(False)
        Me.gbGetEth1.ResumeLayout(False)
        Me.gbGetEth1.PerformLayout()
        Me.gbSetEth1.ResumeLayout(False)
        Me.gbSetEth1.PerformLayout()
        Me.gbFader1.ResumeLayout(False)
        Me.gbFader1.PerformLayout()
        Me.gbButton1.ResumeLayout(False)
        Me.gbButton1.PerformLayout()
        Me.gbLED1.ResumeLayout(False)
        Me.gbLED1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbLogo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tcQUALALIO.ResumeLayout(False)
        Me.ARVIGOmoto3.ResumeLayout(False)
        Me.ARVIGOmoto3.PerformLayout()
        Me.gbdbtolevel.ResumeLayout(False)
        Me.gbdbtolevel.PerformLayout()
        Me.gbFWVersion.ResumeLayout(False)
        Me.gbFWVersion.PerformLayout()
        Me.gbFader.ResumeLayout(False)
        Me.gbFader.PerformLayout()
        Me.pF16c.ResumeLayout(False)
        Me.pF16c.PerformLayout()
        Me.pF15c.ResumeLayout(False)
        Me.pF15c.PerformLayout()
        Me.pF14c.ResumeLayout(False)
        Me.pF14c.PerformLayout()
        Me.pF13c.ResumeLayout(False)
        Me.pF13c.PerformLayout()
        Me.pF12c.ResumeLayout(False)
        Me.pF12c.PerformLayout()
        Me.pF11c.ResumeLayout(False)
        Me.pF11c.PerformLayout()
        Me.pF10c.ResumeLayout(False)
        Me.pF10c.PerformLayout()
        Me.pF9c.ResumeLayout(False)
        Me.pF9c.PerformLayout()
        Me.pF8c.ResumeLayout(False)
        Me.pF8c.PerformLayout()
        Me.pF7c.ResumeLayout(False)
        Me.pF7c.PerformLayout()
        Me.pF6c.ResumeLayout(False)
        Me.pF6c.PerformLayout()
        Me.pF5c.ResumeLayout(False)
        Me.pF5c.PerformLayout()
        Me.pF4c.ResumeLayout(False)
        Me.pF4c.PerformLayout()
        Me.pF3c.ResumeLayout(False)
        Me.pF3c.PerformLayout()
        Me.pF2c.ResumeLayout(False)
        Me.pF2c.PerformLayout()
        Me.pF1c.ResumeLayout(False)
        Me.pF1c.PerformLayout()
        Me.NetworkSetup.ResumeLayout(False)
        Me.Calibration.ResumeLayout(False)
        Me.ARVIGOnano.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents gbFindEthernet As System.Windows.Forms.GroupBox
    Friend WithEvents btnSearchQUALALIO As System.Windows.Forms.Button
    Friend WithEvents lbQUALALIO As System.Windows.Forms.ListBox
    Friend WithEvents gbNetworkAdapter As System.Windows.Forms.GroupBox
    Friend WithEvents btnRefreshNetwork As System.Windows.Forms.Button
    Friend WithEvents lbNetworkAdapter As System.Windows.Forms.ListBox
    Friend WithEvents gbGetEth1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbTCPmodeEth1Get As System.Windows.Forms.ComboBox
    Public WithEvents tbEth1PortGet As System.Windows.Forms.TextBox
    Friend WithEvents lbGetProtocolEth1 As System.Windows.Forms.Label
    Friend WithEvents cbEth1ProtocolGet As System.Windows.Forms.ComboBox
    Friend WithEvents lbGetPortEth1 As System.Windows.Forms.Label
    Public WithEvents tbEth1IPGet As System.Windows.Forms.TextBox
    Friend WithEvents btnGetEth1 As System.Windows.Forms.Button
    Friend WithEvents lbIPGetEth1 As System.Windows.Forms.Label
    Friend WithEvents BWGetEth As System.ComponentModel.BackgroundWorker
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents TimerSetGetDSP As System.Windows.Forms.Timer
    Friend WithEvents gbSetxPicoIP As System.Windows.Forms.GroupBox
    Friend WithEvents btnSetxPicoIP As System.Windows.Forms.Button
    Friend WithEvents mtbIPxPicoNew As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbIPxPicoNew As System.Windows.Forms.Label
    Friend WithEvents TimerXPico As System.Windows.Forms.Timer
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbFaderBlock As System.Windows.Forms.Label
    Public WithEvents cbFaderBlock As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr8 As System.Windows.Forms.Label
    Public WithEvents cbF8 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr7 As System.Windows.Forms.Label
    Public WithEvents cbF7 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr6 As System.Windows.Forms.Label
    Public WithEvents cbF6 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr5 As System.Windows.Forms.Label
    Public WithEvents cbF5 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr4 As System.Windows.Forms.Label
    Public WithEvents cbF4 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr3 As System.Windows.Forms.Label
    Public WithEvents cbF3 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFaderNr2 As System.Windows.Forms.Label
    Public WithEvents cbF2 As System.Windows.Forms.ComboBox
    Friend WithEvents lbMaxLvl As System.Windows.Forms.Label
    Friend WithEvents lbFaderNr1 As System.Windows.Forms.Label
    Public WithEvents cbF1 As System.Windows.Forms.ComboBox
    Friend WithEvents lbLED4 As System.Windows.Forms.Label
    Friend WithEvents lbLED3 As System.Windows.Forms.Label
    Friend WithEvents lbLED2 As System.Windows.Forms.Label
    Friend WithEvents lbLED1 As System.Windows.Forms.Label
    Friend WithEvents lbButton4 As System.Windows.Forms.Label
    Friend WithEvents lbButton3 As System.Windows.Forms.Label
    Friend WithEvents lbButton2 As System.Windows.Forms.Label
    Friend WithEvents lbButton1 As System.Windows.Forms.Label
    Friend WithEvents lbLEDCh As System.Windows.Forms.Label
    Friend WithEvents lbLEDBlock As System.Windows.Forms.Label
    Public WithEvents cbLEDBlock As System.Windows.Forms.ComboBox
    Friend WithEvents lbButtonBlock As System.Windows.Forms.Label
    Public WithEvents cbButtonBlock As System.Windows.Forms.ComboBox
    Friend WithEvents gbSetEth1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbSetPortEth1 As System.Windows.Forms.Label
    Friend WithEvents mtbPortEth1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbProtocolEth1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnSetEth1new As System.Windows.Forms.Button
    Friend WithEvents mtbIPDSPEth1New As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbIPSetEth1 As System.Windows.Forms.Label
    Friend WithEvents BWSetEth As System.ComponentModel.BackgroundWorker
    Friend WithEvents lbNexiaInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbNexiaInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbNexiaSystem As System.Windows.Forms.Label
    Public WithEvents cbNexiaSystem As System.Windows.Forms.ComboBox
    Friend WithEvents lbDSP As System.Windows.Forms.Label
    Public WithEvents cbBiampDSP As System.Windows.Forms.ComboBox
    Friend WithEvents btnGetSettings As System.Windows.Forms.Button
    Friend WithEvents btnIdentify As System.Windows.Forms.Button
    Friend WithEvents gbFader1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbButton1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbLED1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pbLogo1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tcQUALALIO As System.Windows.Forms.TabControl
    Friend WithEvents ARVIGOnano As System.Windows.Forms.TabPage
    Friend WithEvents NetworkSetup As System.Windows.Forms.TabPage
    Friend WithEvents ARVIGOmoto3 As System.Windows.Forms.TabPage
    Friend WithEvents gbFader As System.Windows.Forms.GroupBox
    Friend WithEvents pF1c As System.Windows.Forms.Panel
    Friend WithEvents rbF1c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF1c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbDualFader As System.Windows.Forms.CheckBox
    Friend WithEvents pF8c As System.Windows.Forms.Panel
    Friend WithEvents rbF8c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF8c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pF7c As System.Windows.Forms.Panel
    Friend WithEvents rbF7c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF7c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pF6c As System.Windows.Forms.Panel
    Friend WithEvents rbF6c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF6c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pF5c As System.Windows.Forms.Panel
    Friend WithEvents rbF5c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF5c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pF4c As System.Windows.Forms.Panel
    Friend WithEvents rbF4c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF4c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pF3c As System.Windows.Forms.Panel
    Friend WithEvents rbF3c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF3c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pF2c As System.Windows.Forms.Panel
    Friend WithEvents rbF2c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbF2c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents lbF1 As System.Windows.Forms.Label
    Friend WithEvents cbF16dis As CheckBox
    Friend WithEvents cbF15dis As CheckBox
    Friend WithEvents cbF14dis As CheckBox
    Friend WithEvents cbF13dis As CheckBox
    Friend WithEvents cbF12dis As CheckBox
    Friend WithEvents cbF11dis As CheckBox
    Friend WithEvents cbF10dis As CheckBox
    Friend WithEvents cbF9dis As CheckBox
    Friend WithEvents cbF8dis As CheckBox
    Friend WithEvents cbF7dis As CheckBox
    Friend WithEvents cbF6dis As CheckBox
    Friend WithEvents cbF5dis As CheckBox
    Friend WithEvents cbF4dis As CheckBox
    Friend WithEvents cbF3dis As CheckBox
    Friend WithEvents cbF2dis As CheckBox
    Friend WithEvents cbF1dis As CheckBox
    Friend WithEvents pF16c As Panel
    Friend WithEvents rbF16c_2 As RadioButton
    Friend WithEvents rbF16c_1 As RadioButton
    Friend WithEvents pF15c As Panel
    Friend WithEvents rbF15c_2 As RadioButton
    Friend WithEvents rbF15c_1 As RadioButton
    Friend WithEvents pF14c As Panel
    Friend WithEvents rbF14c_2 As RadioButton
    Friend WithEvents rbF14c_1 As RadioButton
    Friend WithEvents pF13c As Panel
    Friend WithEvents rbF13c_2 As RadioButton
    Friend WithEvents rbF13c_1 As RadioButton
    Friend WithEvents pF12c As Panel
    Friend WithEvents rbF12c_2 As RadioButton
    Friend WithEvents rbF12c_1 As RadioButton
    Friend WithEvents pF11c As Panel
    Friend WithEvents rbF11c_2 As RadioButton
    Friend WithEvents rbF11c_1 As RadioButton
    Friend WithEvents pF10c As Panel
    Friend WithEvents rbF10c_2 As RadioButton
    Friend WithEvents rbF10c_1 As RadioButton
    Friend WithEvents pF9c As Panel
    Friend WithEvents rbF9c_2 As RadioButton
    Friend WithEvents rbF9c_1 As RadioButton
    Friend WithEvents lbF16 As Label
    Friend WithEvents lbF15 As Label
    Friend WithEvents lbF14 As Label
    Friend WithEvents lbF13 As Label
    Friend WithEvents lbF12 As Label
    Friend WithEvents lbF11 As Label
    Friend WithEvents lbF9 As Label
    Friend WithEvents lbF10 As Label
    Friend WithEvents lbF8 As Label
    Friend WithEvents lbF7 As Label
    Friend WithEvents lbF6 As Label
    Friend WithEvents lbF5 As Label
    Friend WithEvents lbF4 As Label
    Friend WithEvents lbF3 As Label
    Friend WithEvents lbF2 As Label
    Friend WithEvents lbFmode1 As Label
    Friend WithEvents lbFcurve1 As Label
    Friend WithEvents btnSendSettings As Button
    Friend WithEvents gbFWVersion As GroupBox
    Friend WithEvents tbFWVersion As TextBox
    Friend WithEvents btnGetFWVersion As Button
    Friend WithEvents Calibration As TabPage
    Friend WithEvents btnStartCalibration As Button
    Friend WithEvents btnGetCalValues As Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents pbProgressBar As ToolStripProgressBar
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents cbButtonOn As ComboBox
    Friend WithEvents cbButtonOff As ComboBox
    Friend WithEvents btnAllLog As Button
    Friend WithEvents btnAllLin As Button
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckForSWUpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimerDisconnect As Timer
    Friend WithEvents gbdbtolevel As GroupBox
    Friend WithEvents mtbCalc As MaskedTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents lbdB As Label
    Friend WithEvents tbCalcResult As TextBox
    Friend WithEvents btnConvert As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents lbFaderID As Label
    Friend WithEvents mtbmaxF16 As MaskedTextBox
    Friend WithEvents mtbmaxF15 As MaskedTextBox
    Friend WithEvents mtbmaxF14 As MaskedTextBox
    Friend WithEvents mtbmaxF13 As MaskedTextBox
    Friend WithEvents mtbmaxF12 As MaskedTextBox
    Friend WithEvents mtbmaxF11 As MaskedTextBox
    Friend WithEvents mtbmaxF10 As MaskedTextBox
    Friend WithEvents mtbmaxF9 As MaskedTextBox
    Friend WithEvents mtbmaxF8 As MaskedTextBox
    Friend WithEvents mtbmaxF7 As MaskedTextBox
    Friend WithEvents mtbmaxF6 As MaskedTextBox
    Friend WithEvents mtbmaxF5 As MaskedTextBox
    Friend WithEvents mtbmaxF4 As MaskedTextBox
    Friend WithEvents mtbmaxF3 As MaskedTextBox
    Friend WithEvents mtbmaxF2 As MaskedTextBox
    Friend WithEvents mtbmaxF1 As MaskedTextBox
    Friend WithEvents mtbF16 As MaskedTextBox
    Friend WithEvents mtbF15 As MaskedTextBox
    Friend WithEvents mtbF14 As MaskedTextBox
    Friend WithEvents mtbF13 As MaskedTextBox
    Friend WithEvents mtbF12 As MaskedTextBox
    Friend WithEvents mtbF11 As MaskedTextBox
    Friend WithEvents mtbF10 As MaskedTextBox
    Friend WithEvents mtbF9 As MaskedTextBox
    Friend WithEvents mtbF8 As MaskedTextBox
    Friend WithEvents mtbF7 As MaskedTextBox
    Friend WithEvents mtbF6 As MaskedTextBox
    Friend WithEvents mtbF5 As MaskedTextBox
    Friend WithEvents mtbF4 As MaskedTextBox
    Friend WithEvents mtbF3 As MaskedTextBox
    Friend WithEvents mtbF2 As MaskedTextBox
    Friend WithEvents mtbF1 As MaskedTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents mtbL5 As MaskedTextBox
    Friend WithEvents mtbL4 As MaskedTextBox
    Friend WithEvents mtbL3 As MaskedTextBox
    Friend WithEvents mtbL2 As MaskedTextBox
    Friend WithEvents mtbL1 As MaskedTextBox
    Friend WithEvents mtbB5 As MaskedTextBox
    Friend WithEvents mtbB4 As MaskedTextBox
    Friend WithEvents mtbB3 As MaskedTextBox
    Friend WithEvents mtbB2 As MaskedTextBox
    Friend WithEvents mtbB1 As MaskedTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TimerGetSettings As Timer
    Friend WithEvents cbxHeartbeat As CheckBox
    Friend WithEvents mtbHB As MaskedTextBox
    Friend WithEvents lbHB As Label
End Class
