Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.lstNewInterface = New System.Windows.Forms.ComboBox
		Me.lstNewDeviceType = New System.Windows.Forms.ComboBox
		Me.lstNewComPort = New System.Windows.Forms.ComboBox
		Me.txtNewDeviceName = New System.Windows.Forms.TextBox
		Me.cmdNewProgram = New System.Windows.Forms.Button
		Me.cmdNewClear = New System.Windows.Forms.Button
		Me._lstNewScaleDisplay_0 = New System.Windows.Forms.ComboBox
		Me._lstNewScaleWeightUnit_0 = New System.Windows.Forms.ComboBox
		Me.lstNewScale = New System.Windows.Forms.ComboBox
		Me.lstNewModelNumber = New System.Windows.Forms.ComboBox
		Me._Label_12 = New System.Windows.Forms.Label
		Me._lstNewScaleWeightUnit_1 = New System.Windows.Forms.ComboBox
		Me._lstNewScaleDisplay_1 = New System.Windows.Forms.ComboBox
		Me.lstNewScaleType = New System.Windows.Forms.ComboBox
		Me.lstExistingDeviceType = New System.Windows.Forms.ComboBox
		Me.cmdExistingProgram = New System.Windows.Forms.Button
		Me.cmdExistingDelete = New System.Windows.Forms.Button
		Me.lstExistingComPort = New System.Windows.Forms.ComboBox
		Me.lstExistingInterface = New System.Windows.Forms.ComboBox
		Me._lstExistingDeviceName_0 = New System.Windows.Forms.ComboBox
		Me._lstExistingScaleDisplay_0 = New System.Windows.Forms.ComboBox
		Me._lstExistingScaleWeightUnit_0 = New System.Windows.Forms.ComboBox
		Me.lstExistingScale = New System.Windows.Forms.ComboBox
		Me.lstExistingModelNumber = New System.Windows.Forms.ComboBox
		Me._Label_9 = New System.Windows.Forms.Label
		Me._lstExistingScaleWeightUnit_1 = New System.Windows.Forms.ComboBox
		Me._lstExistingScaleDisplay_1 = New System.Windows.Forms.ComboBox
		Me.lstExistingScaleType = New System.Windows.Forms.ComboBox
		Me.cmdSimpleScannerEnd = New System.Windows.Forms.Button
		Me.cmdSimpleScaleBegin = New System.Windows.Forms.Button
		Me.cmdSimpleScaleEnd = New System.Windows.Forms.Button
		Me._lstSimpleDeviceName_1 = New System.Windows.Forms.ComboBox
		Me._lstSimpleDeviceName_0 = New System.Windows.Forms.ComboBox
		Me.cmdSimpleScannerBegin = New System.Windows.Forms.Button
		Me.lblSimpleDataType = New System.Windows.Forms.Label
		Me.lblSimpleScanData = New System.Windows.Forms.Label
		Me.lblSimpleScaleWeight = New System.Windows.Forms.Label
		Me.cmdDetailedRetrieveStatistics = New System.Windows.Forms.Button
		Me.chkDetailedFreezeEvents = New System.Windows.Forms.CheckBox
		Me.chkDetailedAutoDisable = New System.Windows.Forms.CheckBox
		Me.cmdDetailedClearInput = New System.Windows.Forms.Button
		Me.cmdDetailedDirectIO = New System.Windows.Forms.Button
		Me.cmdDetailedDisable = New System.Windows.Forms.Button
		Me.cmdDetailedClose = New System.Windows.Forms.Button
		Me.cmdDetailedRelease = New System.Windows.Forms.Button
		Me.cmdDetailedEnable = New System.Windows.Forms.Button
		Me.cmdDetailedClaim = New System.Windows.Forms.Button
		Me.cmdDetailedOpen = New System.Windows.Forms.Button
		Me.lblDetailedResultCode = New System.Windows.Forms.Label
		Me.lblDetailedState = New System.Windows.Forms.Label
		Me._lstDetailedDeviceName_0 = New System.Windows.Forms.ComboBox
		Me.lstDetailedDeviceType = New System.Windows.Forms.ComboBox
		Me.chkDetailedDecodeData = New System.Windows.Forms.CheckBox
		Me.chkDetailedDataEventAlways = New System.Windows.Forms.CheckBox
		Me.chkDetailedDataEvent = New System.Windows.Forms.CheckBox
		Me.lblDetailedScanDataASCII = New System.Windows.Forms.Label
		Me.lblDetailedScanData = New System.Windows.Forms.Label
		Me.lblDetailedScanDataType = New System.Windows.Forms.Label
		Me.lblDetailedScanDataCount = New System.Windows.Forms.Label
		Me.chkDetailedAsyncScale = New System.Windows.Forms.CheckBox
		Me.cmdDetailedZeroScale = New System.Windows.Forms.Button
		Me.cmdDetailedScaleWeight = New System.Windows.Forms.Button
		Me.lblDetailedMaxWeight = New System.Windows.Forms.Label
		Me._Label_49 = New System.Windows.Forms.Label
		Me.lblDetailedWeightData = New System.Windows.Forms.Label
		Me._Label_48 = New System.Windows.Forms.Label
		Me.lstInfoDeviceType = New System.Windows.Forms.ComboBox
		Me._lstInfoDeviceName_0 = New System.Windows.Forms.ComboBox
		Me.uxTabControl = New System.Windows.Forms.TabControl
		Me.uxTabPageNewProfile = New System.Windows.Forms.TabPage
		Me.uxGrboxOption_0 = New System.Windows.Forms.GroupBox
		Me.pnlProfileControlsNew = New System.Windows.Forms.Panel
		Me.btnSaveNewProfile = New OposAdmin.TmGradientButton
		Me.btnClearProfile = New OposAdmin.TmGradientButton
		Me.btnNewProgram = New OposAdmin.TmGradientButton
		Me._Label_10 = New System.Windows.Forms.Label
		Me._Label_15 = New System.Windows.Forms.Label
		Me.imgNewModelPicture = New System.Windows.Forms.PictureBox
		Me._Label_13 = New System.Windows.Forms.Label
		Me._Label_14 = New System.Windows.Forms.Label
		Me._fraNewDeviceType_1 = New System.Windows.Forms.Panel
		Me._Label_50 = New System.Windows.Forms.Label
		Me._Label_53 = New System.Windows.Forms.Label
		Me._Label_16 = New System.Windows.Forms.Label
		Me._fraNewDeviceType_0 = New System.Windows.Forms.Panel
		Me._Label_55 = New System.Windows.Forms.Label
		Me._Label_52 = New System.Windows.Forms.Label
		Me._Label_0 = New System.Windows.Forms.Label
		Me.pnlProfileControlsOld = New System.Windows.Forms.Panel
		Me.cmdNewSave = New System.Windows.Forms.Button
		Me.uxTabPageModifyProfile = New System.Windows.Forms.TabPage
		Me.uxGrboxOption_1 = New System.Windows.Forms.GroupBox
		Me._lstExistingDeviceName_1 = New System.Windows.Forms.ComboBox
		Me._Label_11 = New System.Windows.Forms.Label
		Me._Label_29 = New System.Windows.Forms.Label
		Me.imgExistingModelPicture = New System.Windows.Forms.PictureBox
		Me._Label_8 = New System.Windows.Forms.Label
		Me._Label_7 = New System.Windows.Forms.Label
		Me._fraExistingDeviceInfo_0 = New System.Windows.Forms.Panel
		Me._Label_58 = New System.Windows.Forms.Label
		Me._Label_57 = New System.Windows.Forms.Label
		Me._Label_56 = New System.Windows.Forms.Label
		Me._fraExistingDeviceInfo_1 = New System.Windows.Forms.Panel
		Me._Label_51 = New System.Windows.Forms.Label
		Me._Label_54 = New System.Windows.Forms.Label
		Me._Label_1 = New System.Windows.Forms.Label
		Me.pnlProfileModControlsNew = New System.Windows.Forms.Panel
		Me.btnExistingSave = New OposAdmin.TmGradientButton
		Me.btnExistingDelete = New OposAdmin.TmGradientButton
		Me.btnExistingProgram = New OposAdmin.TmGradientButton
		Me.pnlProfileModControlsOld = New System.Windows.Forms.Panel
		Me.cmdExistingSave = New System.Windows.Forms.Button
		Me.uxTabPageSimpleTest = New System.Windows.Forms.TabPage
		Me.uxGrboxOption_2 = New System.Windows.Forms.GroupBox
		Me.SimpleScan = New AxOposScanner_1_9_Lib.AxOPOSScanner
		Me.SimpleScale = New AxOposScale_1_9_Lib.AxOPOSScale
		Me.pnlScannerSimpleTest1 = New System.Windows.Forms.Panel
		Me.btnStartSimpleScanner = New OposAdmin.TmGradientButton
		Me.btnStopSimpleScanner = New OposAdmin.TmGradientButton
		Me.pnlScannerSimpleTest2 = New System.Windows.Forms.Panel
		Me.Label3 = New System.Windows.Forms.Label
		Me.lblSimpleZeroWeightNotice = New System.Windows.Forms.Label
		Me._Label_17 = New System.Windows.Forms.Label
		Me._Label_2 = New System.Windows.Forms.Label
		Me._Label_6 = New System.Windows.Forms.Label
		Me._Label_5 = New System.Windows.Forms.Label
		Me._Label_3 = New System.Windows.Forms.Label
		Me.pnlScaleSimpleTest1 = New System.Windows.Forms.Panel
		Me.btnStartSimpleScale = New OposAdmin.TmGradientButton
		Me.btnStopSimpleScale = New OposAdmin.TmGradientButton
		Me.pnlScaleSimpleTest2 = New System.Windows.Forms.Panel
		Me.uxTabPageDetailedTest = New System.Windows.Forms.TabPage
		Me.uxGrboxOption_3 = New System.Windows.Forms.GroupBox
		Me._Label_59 = New System.Windows.Forms.Label
		Me._Label_39 = New System.Windows.Forms.Label
		Me._Label_38 = New System.Windows.Forms.Label
		Me._Label_31 = New System.Windows.Forms.Label
		Me._Label_30 = New System.Windows.Forms.Label
		Me._lstDetailedDeviceName_1 = New System.Windows.Forms.ComboBox
		Me._fraDetailedDeviceSpecific_1 = New System.Windows.Forms.Panel
		Me.chkDetailedStatusNotify = New System.Windows.Forms.CheckBox
		Me.DetailScan = New AxOposScanner_1_9_Lib.AxOPOSScanner
		Me.pnlDetailedTest4 = New System.Windows.Forms.Panel
		Me.btnDetailedScaleWeight = New OposAdmin.TmGradientButton
		Me.btnDetailedZeroScale = New OposAdmin.TmGradientButton
		Me.DetailScale = New AxOposScale_1_9_Lib.AxOPOSScale
		Me.lblDetailZeroWeightNotice = New System.Windows.Forms.Label
		Me.pnlDetailedTest3 = New System.Windows.Forms.Panel
		Me._fraDetailedDeviceSpecific_0 = New System.Windows.Forms.Panel
		Me._Label_60 = New System.Windows.Forms.Label
		Me.lblDetailedScanDataLabel = New System.Windows.Forms.Label
		Me._Label_43 = New System.Windows.Forms.Label
		Me._Label_40 = New System.Windows.Forms.Label
		Me._Label_42 = New System.Windows.Forms.Label
		Me._Label_41 = New System.Windows.Forms.Label
		Me.pnlDetailedTest2 = New System.Windows.Forms.Panel
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.btnDetailedRetrieveStatistics = New OposAdmin.TmGradientButton
		Me.btnDetailedClearInput = New OposAdmin.TmGradientButton
		Me.btnDetailedDirectIO = New OposAdmin.TmGradientButton
		Me.btnDetailedDisable = New OposAdmin.TmGradientButton
		Me.btnDetailedRelease = New OposAdmin.TmGradientButton
		Me.btnDetailedClose = New OposAdmin.TmGradientButton
		Me.btnDetailedEnable = New OposAdmin.TmGradientButton
		Me.btnDetailedClaim = New OposAdmin.TmGradientButton
		Me.btnDetailedOpen = New OposAdmin.TmGradientButton
		Me.pnlDetailedTest1 = New System.Windows.Forms.Panel
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.uxTabPageDeviceInfo = New System.Windows.Forms.TabPage
		Me.uxGrboxOption_4 = New System.Windows.Forms.GroupBox
		Me.btnUpdateInfo = New OposAdmin.TmGradientButton
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me._lstInfoDeviceName_1 = New System.Windows.Forms.ComboBox
		Me.InfoScale = New AxOposScale_1_9_Lib.AxOPOSScale
		Me.InfoScan = New AxOposScanner_1_9_Lib.AxOPOSScanner
		Me._Label_4 = New System.Windows.Forms.Label
		Me._Label_21 = New System.Windows.Forms.Label
		Me._Label_23 = New System.Windows.Forms.Label
		Me._Label_24 = New System.Windows.Forms.Label
		Me._Label_25 = New System.Windows.Forms.Label
		Me._Label_26 = New System.Windows.Forms.Label
		Me._Label_27 = New System.Windows.Forms.Label
		Me._Label_28 = New System.Windows.Forms.Label
		Me.lblInfoDeviceName = New System.Windows.Forms.Label
		Me.lblInfoDeviceDescription = New System.Windows.Forms.Label
		Me.lblInfoSOVersion = New System.Windows.Forms.Label
		Me.lblInfoSODescription = New System.Windows.Forms.Label
		Me.lblInfoCOVersion = New System.Windows.Forms.Label
		Me.lblInfoCODescription = New System.Windows.Forms.Label
		Me.uxImageList = New System.Windows.Forms.ImageList(Me.components)
		Me.uxCompanyLogo = New OposAdmin.TmLogoControl
		Me.lstLogLevel = New System.Windows.Forms.ComboBox
		Me.tmrWizard = New System.Windows.Forms.Timer(Me.components)
		Me.tmrSimpleScale = New System.Windows.Forms.Timer(Me.components)
		Me.tmrDetailedPollScanner = New System.Windows.Forms.Timer(Me.components)
		Me.tmrDetailScale = New System.Windows.Forms.Timer(Me.components)
		Me.lblLogLevel = New System.Windows.Forms.Label
		Me.LineBottom = New System.Windows.Forms.Label
		Me.LineTop = New System.Windows.Forms.Label
		Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.fraDetailedDeviceSpecific = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.fraExistingDeviceInfo = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.fraNewDeviceType = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.fraOption = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.lstDetailedDeviceName = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstExistingDeviceName = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstExistingScaleDisplay = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstExistingScaleWeightUnit = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstInfoDeviceName = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstNewScaleDisplay = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstNewScaleWeightUnit = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.lstSimpleDeviceName = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.uxMainMenu = New System.Windows.Forms.MenuStrip
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSep3 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFileWizard = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSep4 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuGlobalConfig = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSep2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFileQuit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuTest = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuTestSimple = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuTestDetailed = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuTestInfo = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ChkCtrlCharMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelpIndex = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelpSearch = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSep1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuUserGuide = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
		Me.HelpProvider = New System.Windows.Forms.HelpProvider
		Me.Process1 = New System.Diagnostics.Process
		Me.uxTabControl.SuspendLayout()
		Me.uxTabPageNewProfile.SuspendLayout()
		Me.uxGrboxOption_0.SuspendLayout()
		Me.pnlProfileControlsNew.SuspendLayout()
		CType(Me.imgNewModelPicture, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._fraNewDeviceType_1.SuspendLayout()
		Me._fraNewDeviceType_0.SuspendLayout()
		Me.pnlProfileControlsOld.SuspendLayout()
		Me.uxTabPageModifyProfile.SuspendLayout()
		Me.uxGrboxOption_1.SuspendLayout()
		CType(Me.imgExistingModelPicture, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._fraExistingDeviceInfo_0.SuspendLayout()
		Me._fraExistingDeviceInfo_1.SuspendLayout()
		Me.pnlProfileModControlsNew.SuspendLayout()
		Me.pnlProfileModControlsOld.SuspendLayout()
		Me.uxTabPageSimpleTest.SuspendLayout()
		Me.uxGrboxOption_2.SuspendLayout()
		CType(Me.SimpleScan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SimpleScale, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlScannerSimpleTest1.SuspendLayout()
		Me.pnlScannerSimpleTest2.SuspendLayout()
		Me.pnlScaleSimpleTest1.SuspendLayout()
		Me.pnlScaleSimpleTest2.SuspendLayout()
		Me.uxTabPageDetailedTest.SuspendLayout()
		Me.uxGrboxOption_3.SuspendLayout()
		Me._fraDetailedDeviceSpecific_1.SuspendLayout()
		CType(Me.DetailScan, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlDetailedTest4.SuspendLayout()
		CType(Me.DetailScale, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlDetailedTest3.SuspendLayout()
		Me._fraDetailedDeviceSpecific_0.SuspendLayout()
		Me.pnlDetailedTest2.SuspendLayout()
		Me.pnlDetailedTest1.SuspendLayout()
		Me.uxTabPageDeviceInfo.SuspendLayout()
		Me.uxGrboxOption_4.SuspendLayout()
		CType(Me.InfoScale, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InfoScan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraDetailedDeviceSpecific, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraExistingDeviceInfo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraNewDeviceType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOption, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstDetailedDeviceName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstExistingDeviceName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstExistingScaleDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstExistingScaleWeightUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstInfoDeviceName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstNewScaleDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstNewScaleWeightUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstSimpleDeviceName, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.uxMainMenu.SuspendLayout()
		Me.SuspendLayout()
		'
		'uxToolTip
		'
		Me.uxToolTip.AutoPopDelay = 5000
		Me.uxToolTip.InitialDelay = 300
		Me.uxToolTip.ReshowDelay = 100
		Me.uxToolTip.ShowAlways = True
		Me.uxToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
		Me.uxToolTip.ToolTipTitle = " Info"
		'
		'lstNewInterface
		'
		Me.lstNewInterface.BackColor = System.Drawing.SystemColors.Window
		Me.lstNewInterface.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNewInterface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstNewInterface.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNewInterface.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstNewInterface.Items.AddRange(New Object() {"RS232", "Full Speed USB", "POS USB"})
		Me.lstNewInterface.Location = New System.Drawing.Point(148, 88)
		Me.lstNewInterface.Name = "lstNewInterface"
		Me.lstNewInterface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstNewInterface.Size = New System.Drawing.Size(176, 24)
		Me.lstNewInterface.TabIndex = 5
		Me.lstNewInterface.Tag = "Interface"
		Me.uxToolTip.SetToolTip(Me.lstNewInterface, "Select the interface used to connect" & ChrW(13) & ChrW(10) & " the scanner and/or scale to the P" & _
				"C.")
		'
		'lstNewDeviceType
		'
		Me.lstNewDeviceType.BackColor = System.Drawing.SystemColors.Window
		Me.lstNewDeviceType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNewDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstNewDeviceType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNewDeviceType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstNewDeviceType, "Selects the class of OPOS device to use.")
		Me.lstNewDeviceType.Items.AddRange(New Object() {"Scanner", "Scale"})
		Me.lstNewDeviceType.Location = New System.Drawing.Point(148, 24)
		Me.lstNewDeviceType.Name = "lstNewDeviceType"
		Me.lstNewDeviceType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstNewDeviceType, True)
		Me.lstNewDeviceType.Size = New System.Drawing.Size(176, 24)
		Me.lstNewDeviceType.TabIndex = 1
		Me.lstNewDeviceType.Tag = "Device Class"
		Me.uxToolTip.SetToolTip(Me.lstNewDeviceType, "Selects the class of OPOS device to use.")
		'
		'lstNewComPort
		'
		Me.lstNewComPort.BackColor = System.Drawing.SystemColors.Window
		Me.lstNewComPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNewComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstNewComPort.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNewComPort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstNewComPort, "Select the serial port the device will be connected to.")
		Me.lstNewComPort.Location = New System.Drawing.Point(148, 120)
		Me.lstNewComPort.Name = "lstNewComPort"
		Me.lstNewComPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstNewComPort, True)
		Me.lstNewComPort.Size = New System.Drawing.Size(176, 24)
		Me.lstNewComPort.TabIndex = 7
		Me.lstNewComPort.Tag = "COM Port"
		Me.uxToolTip.SetToolTip(Me.lstNewComPort, "Select the serial port the device " & ChrW(13) & ChrW(10) & "will be connected to.")
		'
		'txtNewDeviceName
		'
		Me.txtNewDeviceName.AcceptsReturn = True
		Me.txtNewDeviceName.BackColor = System.Drawing.SystemColors.Window
		Me.txtNewDeviceName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNewDeviceName.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNewDeviceName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.txtNewDeviceName, "Enter the name of the profile to create. " & ChrW(13) & ChrW(10) & "To use this device" & _
				" profile, you will use this " & ChrW(13) & ChrW(10) & "value in the Open method.")
		Me.txtNewDeviceName.Location = New System.Drawing.Point(148, 56)
		Me.txtNewDeviceName.MaxLength = 0
		Me.txtNewDeviceName.Name = "txtNewDeviceName"
		Me.txtNewDeviceName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.txtNewDeviceName, True)
		Me.txtNewDeviceName.Size = New System.Drawing.Size(176, 23)
		Me.txtNewDeviceName.TabIndex = 3
		Me.txtNewDeviceName.Tag = "Profile Name"
		Me.uxToolTip.SetToolTip(Me.txtNewDeviceName, "Enter the name of the profile to create. " & ChrW(13) & ChrW(10) & "To use this device" & _
				" profile, you will use this " & ChrW(13) & ChrW(10) & "value in the Open method.")
		'
		'cmdNewProgram
		'
		Me.cmdNewProgram.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNewProgram.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdNewProgram.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdNewProgram.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdNewProgram, "Clicking this button will attempt to reconfigure " & ChrW(13) & ChrW(10) & "the select" & _
				"ed device to work with the Honeywell OPOS driver.")
		Me.cmdNewProgram.Image = CType(resources.GetObject("cmdNewProgram.Image"), System.Drawing.Image)
		Me.cmdNewProgram.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdNewProgram.Location = New System.Drawing.Point(4, 4)
		Me.cmdNewProgram.Name = "cmdNewProgram"
		Me.cmdNewProgram.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdNewProgram, True)
		Me.cmdNewProgram.Size = New System.Drawing.Size(112, 52)
		Me.cmdNewProgram.TabIndex = 139
		Me.cmdNewProgram.Tag = "Program"
		Me.cmdNewProgram.Text = "&Program"
		Me.cmdNewProgram.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdNewProgram, "Clicking this button will attempt to reconfigure " & ChrW(13) & ChrW(10) & "the select" & _
				"ed device to work with the Honeywell OPOS driver.")
		Me.cmdNewProgram.UseVisualStyleBackColor = False
		'
		'cmdNewClear
		'
		Me.cmdNewClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNewClear.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdNewClear.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdNewClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdNewClear, "Clicking this button will reset all of " & ChrW(13) & ChrW(10) & "the fields to their " & _
				"default values.")
		Me.cmdNewClear.Image = CType(resources.GetObject("cmdNewClear.Image"), System.Drawing.Image)
		Me.cmdNewClear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdNewClear.Location = New System.Drawing.Point(120, 4)
		Me.cmdNewClear.Name = "cmdNewClear"
		Me.cmdNewClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdNewClear, True)
		Me.cmdNewClear.Size = New System.Drawing.Size(112, 52)
		Me.cmdNewClear.TabIndex = 140
		Me.cmdNewClear.Tag = "Clear"
		Me.cmdNewClear.Text = "Clea&r   "
		Me.cmdNewClear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdNewClear, "Clicking this button will reset all of " & ChrW(13) & ChrW(10) & "the fields to their " & _
				"default values.")
		Me.cmdNewClear.UseVisualStyleBackColor = False
		'
		'_lstNewScaleDisplay_0
		'
		Me._lstNewScaleDisplay_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstNewScaleDisplay_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstNewScaleDisplay_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstNewScaleDisplay_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstNewScaleDisplay_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstNewScaleDisplay_0, "If your scale is configured to use a display, " & ChrW(13) & ChrW(10) & "select Yes." & _
				"  Otherwise, select No.")
		Me.lstNewScaleDisplay.SetIndex(Me._lstNewScaleDisplay_0, CType(0, Short))
		Me._lstNewScaleDisplay_0.Items.AddRange(New Object() {"No", "Yes"})
		Me._lstNewScaleDisplay_0.Location = New System.Drawing.Point(140, 100)
		Me._lstNewScaleDisplay_0.Name = "_lstNewScaleDisplay_0"
		Me._lstNewScaleDisplay_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstNewScaleDisplay_0, True)
		Me._lstNewScaleDisplay_0.Size = New System.Drawing.Size(176, 24)
		Me._lstNewScaleDisplay_0.TabIndex = 132
		Me._lstNewScaleDisplay_0.Tag = "Display"
		Me.uxToolTip.SetToolTip(Me._lstNewScaleDisplay_0, "If your scale is configured to use a display, " & ChrW(13) & ChrW(10) & "select Yes." & _
				"  Otherwise, select No.")
		'
		'_lstNewScaleWeightUnit_0
		'
		Me._lstNewScaleWeightUnit_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstNewScaleWeightUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstNewScaleWeightUnit_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstNewScaleWeightUnit_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstNewScaleWeightUnit_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstNewScaleWeightUnit_0, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		Me.lstNewScaleWeightUnit.SetIndex(Me._lstNewScaleWeightUnit_0, CType(0, Short))
		Me._lstNewScaleWeightUnit_0.Items.AddRange(New Object() {"English", "Metric"})
		Me._lstNewScaleWeightUnit_0.Location = New System.Drawing.Point(140, 68)
		Me._lstNewScaleWeightUnit_0.Name = "_lstNewScaleWeightUnit_0"
		Me._lstNewScaleWeightUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstNewScaleWeightUnit_0, True)
		Me._lstNewScaleWeightUnit_0.Size = New System.Drawing.Size(176, 24)
		Me._lstNewScaleWeightUnit_0.TabIndex = 130
		Me._lstNewScaleWeightUnit_0.Tag = "Unit of Measure"
		Me.uxToolTip.SetToolTip(Me._lstNewScaleWeightUnit_0, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		'
		'lstNewScale
		'
		Me.lstNewScale.BackColor = System.Drawing.SystemColors.Window
		Me.lstNewScale.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNewScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstNewScale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNewScale.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstNewScale, "If your scanner supports a scale, and you wish to " & ChrW(13) & ChrW(10) & "use the " & _
				"scale with OPOS please select Yes.")
		Me.lstNewScale.Items.AddRange(New Object() {"None", "Single-Cable", "Dual-Cable"})
		Me.lstNewScale.Location = New System.Drawing.Point(140, 36)
		Me.lstNewScale.Name = "lstNewScale"
		Me.lstNewScale.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstNewScale, True)
		Me.lstNewScale.Size = New System.Drawing.Size(176, 24)
		Me.lstNewScale.TabIndex = 11
		Me.lstNewScale.Tag = "Scale"
		Me.uxToolTip.SetToolTip(Me.lstNewScale, "If your scanner supports a scale, and you wish to " & ChrW(13) & ChrW(10) & "use the " & _
				"scale with OPOS please select Yes.")
		'
		'lstNewModelNumber
		'
		Me.lstNewModelNumber.BackColor = System.Drawing.SystemColors.Window
		Me.lstNewModelNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNewModelNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstNewModelNumber.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNewModelNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstNewModelNumber, "This setting should match the model number of your scanner.")
		Me.lstNewModelNumber.Items.AddRange(New Object() {"Focus/1690", "Stratos 20xx/21xx/23xx", "Stratos/2400", "Quantum/3480", "QuantumT/3580", "Fusion/3780", "VuQuest/4910", "Eclipse/5145", "Cubit/6520", "6720", "6750", "Orbit/7120", "OrbitCG/7180", "Argus/7220", "InVista/7320", "Genesis/7580", "Horizon/7620", "Solaris/7820", "Voyager/9520", "Voyager/9524", "Voyager/9535", "Voyager/9540", "Voyager/9544", "VoyagerGS/9590", "Engine FL (4120FL)", "Scan Glove(4220/4320)", "Scan Glove FL(4220FL)", "700i Series", "860", "900 Series", "Industrial 220", "MS4980 Vuquest"})
		Me.lstNewModelNumber.Location = New System.Drawing.Point(140, 4)
		Me.lstNewModelNumber.Name = "lstNewModelNumber"
		Me.lstNewModelNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstNewModelNumber, True)
		Me.lstNewModelNumber.Size = New System.Drawing.Size(176, 24)
		Me.lstNewModelNumber.TabIndex = 9
		Me.lstNewModelNumber.Tag = "Model Number"
		Me.uxToolTip.SetToolTip(Me.lstNewModelNumber, "This setting should match the model " & ChrW(13) & ChrW(10) & "number of your scanner.")
		'
		'_Label_12
		'
		Me._Label_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me._Label_12, "This setting should match the model number of your scanner.")
		Me.Label.SetIndex(Me._Label_12, CType(12, Short))
		Me._Label_12.Location = New System.Drawing.Point(0, 4)
		Me._Label_12.Name = "_Label_12"
		Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._Label_12, True)
		Me._Label_12.Size = New System.Drawing.Size(136, 20)
		Me._Label_12.TabIndex = 8
		Me._Label_12.Tag = "Model Number"
		Me._Label_12.Text = "&Model Number:"
		Me._Label_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me._Label_12, "This setting should match the model number of your scanner.")
		'
		'_lstNewScaleWeightUnit_1
		'
		Me._lstNewScaleWeightUnit_1.BackColor = System.Drawing.SystemColors.Window
		Me._lstNewScaleWeightUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstNewScaleWeightUnit_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstNewScaleWeightUnit_1.Enabled = False
		Me._lstNewScaleWeightUnit_1.Font = New System.Drawing.Font("Verdana", 9.75!)
		Me._lstNewScaleWeightUnit_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstNewScaleWeightUnit_1, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		Me.lstNewScaleWeightUnit.SetIndex(Me._lstNewScaleWeightUnit_1, CType(1, Short))
		Me._lstNewScaleWeightUnit_1.Items.AddRange(New Object() {"English", "Metric"})
		Me._lstNewScaleWeightUnit_1.Location = New System.Drawing.Point(140, 36)
		Me._lstNewScaleWeightUnit_1.Name = "_lstNewScaleWeightUnit_1"
		Me._lstNewScaleWeightUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstNewScaleWeightUnit_1, True)
		Me._lstNewScaleWeightUnit_1.Size = New System.Drawing.Size(176, 24)
		Me._lstNewScaleWeightUnit_1.TabIndex = 126
		Me._lstNewScaleWeightUnit_1.Tag = "Unit of Measure"
		Me.uxToolTip.SetToolTip(Me._lstNewScaleWeightUnit_1, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		'
		'_lstNewScaleDisplay_1
		'
		Me._lstNewScaleDisplay_1.BackColor = System.Drawing.SystemColors.Window
		Me._lstNewScaleDisplay_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstNewScaleDisplay_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstNewScaleDisplay_1.Enabled = False
		Me._lstNewScaleDisplay_1.Font = New System.Drawing.Font("Verdana", 9.75!)
		Me._lstNewScaleDisplay_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstNewScaleDisplay_1, "If your scale is configured to use a display, " & ChrW(13) & ChrW(10) & "select Yes." & _
				"  Otherwise, select No.")
		Me.lstNewScaleDisplay.SetIndex(Me._lstNewScaleDisplay_1, CType(1, Short))
		Me._lstNewScaleDisplay_1.Items.AddRange(New Object() {"No", "Yes"})
		Me._lstNewScaleDisplay_1.Location = New System.Drawing.Point(140, 68)
		Me._lstNewScaleDisplay_1.Name = "_lstNewScaleDisplay_1"
		Me._lstNewScaleDisplay_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstNewScaleDisplay_1, True)
		Me._lstNewScaleDisplay_1.Size = New System.Drawing.Size(176, 24)
		Me._lstNewScaleDisplay_1.TabIndex = 128
		Me._lstNewScaleDisplay_1.Tag = "Display"
		Me.uxToolTip.SetToolTip(Me._lstNewScaleDisplay_1, "If your scale is configured to use a display, " & ChrW(13) & ChrW(10) & "select Yes." & _
				"  Otherwise, select No.")
		'
		'lstNewScaleType
		'
		Me.lstNewScaleType.BackColor = System.Drawing.SystemColors.Window
		Me.lstNewScaleType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNewScaleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstNewScaleType.Font = New System.Drawing.Font("Verdana", 9.75!)
		Me.lstNewScaleType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstNewScaleType, "If the scanner supports a scale, select whether it uses one or two cables to conn" & _
				"ect to the PC.")
		Me.lstNewScaleType.Items.AddRange(New Object() {"Single-Cable", "Dual-Cable"})
		Me.lstNewScaleType.Location = New System.Drawing.Point(140, 4)
		Me.lstNewScaleType.Name = "lstNewScaleType"
		Me.lstNewScaleType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstNewScaleType, True)
		Me.lstNewScaleType.Size = New System.Drawing.Size(176, 24)
		Me.lstNewScaleType.TabIndex = 13
		Me.lstNewScaleType.Tag = "Scale Type"
		Me.uxToolTip.SetToolTip(Me.lstNewScaleType, "If the scanner supports a scale, select whether it uses " & ChrW(13) & ChrW(10) & "one " & _
				"or two cables to connect to the PC." & ChrW(13) & ChrW(10))
		'
		'lstExistingDeviceType
		'
		Me.lstExistingDeviceType.BackColor = System.Drawing.SystemColors.Window
		Me.lstExistingDeviceType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstExistingDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstExistingDeviceType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstExistingDeviceType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstExistingDeviceType, "Selects the class of OPOS device to use.")
		Me.lstExistingDeviceType.Items.AddRange(New Object() {"Scanner", "Scale"})
		Me.lstExistingDeviceType.Location = New System.Drawing.Point(148, 24)
		Me.lstExistingDeviceType.Name = "lstExistingDeviceType"
		Me.lstExistingDeviceType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstExistingDeviceType, True)
		Me.lstExistingDeviceType.Size = New System.Drawing.Size(176, 24)
		Me.lstExistingDeviceType.TabIndex = 16
		Me.lstExistingDeviceType.Tag = "Device Class"
		Me.uxToolTip.SetToolTip(Me.lstExistingDeviceType, "Selects the class of OPOS device to use.")
		'
		'cmdExistingProgram
		'
		Me.cmdExistingProgram.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExistingProgram.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdExistingProgram.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExistingProgram.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdExistingProgram, "Clicking this button will attempt to reconfigure " & ChrW(13) & ChrW(10) & "the select" & _
				"ed device to work with the Honeywell OPOS driver.")
		Me.cmdExistingProgram.Image = CType(resources.GetObject("cmdExistingProgram.Image"), System.Drawing.Image)
		Me.cmdExistingProgram.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdExistingProgram.Location = New System.Drawing.Point(4, 4)
		Me.cmdExistingProgram.Name = "cmdExistingProgram"
		Me.cmdExistingProgram.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdExistingProgram, True)
		Me.cmdExistingProgram.Size = New System.Drawing.Size(112, 52)
		Me.cmdExistingProgram.TabIndex = 142
		Me.cmdExistingProgram.Tag = "Program"
		Me.cmdExistingProgram.Text = "&Program"
		Me.cmdExistingProgram.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdExistingProgram, "Clicking this button will attempt to reconfigure " & ChrW(13) & ChrW(10) & "the select" & _
				"ed device to work with the Honeywell OPOS driver.")
		Me.cmdExistingProgram.UseVisualStyleBackColor = False
		'
		'cmdExistingDelete
		'
		Me.cmdExistingDelete.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExistingDelete.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdExistingDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExistingDelete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdExistingDelete, "Clicking this button will remove the selected " & ChrW(13) & ChrW(10) & "OPOS profile" & _
				" from the computer.")
		Me.cmdExistingDelete.Image = CType(resources.GetObject("cmdExistingDelete.Image"), System.Drawing.Image)
		Me.cmdExistingDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdExistingDelete.Location = New System.Drawing.Point(120, 4)
		Me.cmdExistingDelete.Name = "cmdExistingDelete"
		Me.cmdExistingDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdExistingDelete, True)
		Me.cmdExistingDelete.Size = New System.Drawing.Size(112, 52)
		Me.cmdExistingDelete.TabIndex = 143
		Me.cmdExistingDelete.Tag = "Delete"
		Me.cmdExistingDelete.Text = "De&lete  "
		Me.cmdExistingDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdExistingDelete, "Clicking this button will remove the selected " & ChrW(13) & ChrW(10) & "OPOS profile" & _
				" from the computer.")
		Me.cmdExistingDelete.UseVisualStyleBackColor = False
		'
		'lstExistingComPort
		'
		Me.lstExistingComPort.BackColor = System.Drawing.SystemColors.Window
		Me.lstExistingComPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstExistingComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstExistingComPort.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstExistingComPort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstExistingComPort, "Select the serial port the device " & ChrW(13) & ChrW(10) & "will be connected to.")
		Me.lstExistingComPort.Location = New System.Drawing.Point(148, 120)
		Me.lstExistingComPort.Name = "lstExistingComPort"
		Me.lstExistingComPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstExistingComPort, True)
		Me.lstExistingComPort.Size = New System.Drawing.Size(176, 24)
		Me.lstExistingComPort.TabIndex = 23
		Me.lstExistingComPort.Tag = "COM Port"
		Me.uxToolTip.SetToolTip(Me.lstExistingComPort, "Select the serial port the device " & ChrW(13) & ChrW(10) & "will be connected to.")
		'
		'lstExistingInterface
		'
		Me.lstExistingInterface.BackColor = System.Drawing.SystemColors.Window
		Me.lstExistingInterface.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstExistingInterface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstExistingInterface.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstExistingInterface.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstExistingInterface, "Select the interface used to connect the " & ChrW(13) & ChrW(10) & "scanner and/or s" & _
				"cale to the PC.")
		Me.lstExistingInterface.Location = New System.Drawing.Point(148, 88)
		Me.lstExistingInterface.Name = "lstExistingInterface"
		Me.lstExistingInterface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstExistingInterface, True)
		Me.lstExistingInterface.Size = New System.Drawing.Size(176, 24)
		Me.lstExistingInterface.TabIndex = 21
		Me.lstExistingInterface.Tag = "Interface"
		Me.uxToolTip.SetToolTip(Me.lstExistingInterface, "Select the interface used to connect the " & ChrW(13) & ChrW(10) & "scanner and/or s" & _
				"cale to the PC.")
		'
		'_lstExistingDeviceName_0
		'
		Me._lstExistingDeviceName_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstExistingDeviceName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstExistingDeviceName_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstExistingDeviceName_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstExistingDeviceName_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstExistingDeviceName_0, "This will allow you to select the available " & ChrW(13) & ChrW(10) & "OPOS profile" & _
				"s that can be modified.")
		Me.lstExistingDeviceName.SetIndex(Me._lstExistingDeviceName_0, CType(0, Short))
		Me._lstExistingDeviceName_0.Location = New System.Drawing.Point(148, 56)
		Me._lstExistingDeviceName_0.Name = "_lstExistingDeviceName_0"
		Me._lstExistingDeviceName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstExistingDeviceName_0, True)
		Me._lstExistingDeviceName_0.Size = New System.Drawing.Size(176, 24)
		Me._lstExistingDeviceName_0.TabIndex = 18
		Me._lstExistingDeviceName_0.Tag = "Profile Name"
		Me.uxToolTip.SetToolTip(Me._lstExistingDeviceName_0, "This will allow you to select the available " & ChrW(13) & ChrW(10) & "OPOS profile" & _
				"s that can be modified.")
		'
		'_lstExistingScaleDisplay_0
		'
		Me._lstExistingScaleDisplay_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstExistingScaleDisplay_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstExistingScaleDisplay_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstExistingScaleDisplay_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstExistingScaleDisplay_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstExistingScaleDisplay_0, "If your scale is configured to use a display, " & ChrW(13) & ChrW(10) & "select Yes." & _
				"  Otherwise, select No.")
		Me.lstExistingScaleDisplay.SetIndex(Me._lstExistingScaleDisplay_0, CType(0, Short))
		Me._lstExistingScaleDisplay_0.Items.AddRange(New Object() {"No", "Yes"})
		Me._lstExistingScaleDisplay_0.Location = New System.Drawing.Point(140, 100)
		Me._lstExistingScaleDisplay_0.Name = "_lstExistingScaleDisplay_0"
		Me._lstExistingScaleDisplay_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstExistingScaleDisplay_0, True)
		Me._lstExistingScaleDisplay_0.Size = New System.Drawing.Size(176, 24)
		Me._lstExistingScaleDisplay_0.TabIndex = 138
		Me._lstExistingScaleDisplay_0.Tag = "Display"
		Me.uxToolTip.SetToolTip(Me._lstExistingScaleDisplay_0, "If your scale is configured to use a display, " & ChrW(13) & ChrW(10) & "select Yes." & _
				"  Otherwise, select No.")
		'
		'_lstExistingScaleWeightUnit_0
		'
		Me._lstExistingScaleWeightUnit_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstExistingScaleWeightUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstExistingScaleWeightUnit_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstExistingScaleWeightUnit_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstExistingScaleWeightUnit_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstExistingScaleWeightUnit_0, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		Me.lstExistingScaleWeightUnit.SetIndex(Me._lstExistingScaleWeightUnit_0, CType(0, Short))
		Me._lstExistingScaleWeightUnit_0.Items.AddRange(New Object() {"English", "Metric"})
		Me._lstExistingScaleWeightUnit_0.Location = New System.Drawing.Point(140, 68)
		Me._lstExistingScaleWeightUnit_0.Name = "_lstExistingScaleWeightUnit_0"
		Me._lstExistingScaleWeightUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstExistingScaleWeightUnit_0, True)
		Me._lstExistingScaleWeightUnit_0.Size = New System.Drawing.Size(176, 24)
		Me._lstExistingScaleWeightUnit_0.TabIndex = 136
		Me._lstExistingScaleWeightUnit_0.Tag = "Unit of Measure"
		Me.uxToolTip.SetToolTip(Me._lstExistingScaleWeightUnit_0, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		'
		'lstExistingScale
		'
		Me.lstExistingScale.BackColor = System.Drawing.SystemColors.Window
		Me.lstExistingScale.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstExistingScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstExistingScale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstExistingScale.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstExistingScale, "If your scanner supports a scale, and you wish to use the scale with OPOS please s" & _
				"elect Yes.")
		Me.lstExistingScale.Items.AddRange(New Object() {"None", "Single-Cable", "Dual-Cable"})
		Me.lstExistingScale.Location = New System.Drawing.Point(140, 36)
		Me.lstExistingScale.Name = "lstExistingScale"
		Me.lstExistingScale.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstExistingScale, True)
		Me.lstExistingScale.Size = New System.Drawing.Size(176, 24)
		Me.lstExistingScale.TabIndex = 134
		Me.lstExistingScale.Tag = "Scale"
		Me.uxToolTip.SetToolTip(Me.lstExistingScale, "If your scanner supports a scale, and you wish to use " & ChrW(13) & ChrW(10) & "the s" & _
				"cale with OPOS please select Yes.")
		'
		'lstExistingModelNumber
		'
		Me.lstExistingModelNumber.BackColor = System.Drawing.SystemColors.Window
		Me.lstExistingModelNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstExistingModelNumber.DisplayMember = "Model Number"
		Me.lstExistingModelNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstExistingModelNumber.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstExistingModelNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstExistingModelNumber, "This setting should match the model number of your scanner.")
		Me.lstExistingModelNumber.Location = New System.Drawing.Point(140, 4)
		Me.lstExistingModelNumber.Name = "lstExistingModelNumber"
		Me.lstExistingModelNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstExistingModelNumber, True)
		Me.lstExistingModelNumber.Size = New System.Drawing.Size(176, 24)
		Me.lstExistingModelNumber.TabIndex = 25
		Me.uxToolTip.SetToolTip(Me.lstExistingModelNumber, "This setting should match the model " & ChrW(13) & ChrW(10) & "number of your scanner.")
		Me.lstExistingModelNumber.ValueMember = "Model Number"
		'
		'_Label_9
		'
		Me._Label_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me._Label_9, "This setting should match the model number of your scanner.")
		Me.Label.SetIndex(Me._Label_9, CType(9, Short))
		Me._Label_9.Location = New System.Drawing.Point(0, 4)
		Me._Label_9.Name = "_Label_9"
		Me._Label_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._Label_9, True)
		Me._Label_9.Size = New System.Drawing.Size(136, 20)
		Me._Label_9.TabIndex = 24
		Me._Label_9.Tag = "Model Number"
		Me._Label_9.Text = "&Model Number:"
		Me._Label_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me._Label_9, "This setting should match the model number of your scanner.")
		'
		'_lstExistingScaleWeightUnit_1
		'
		Me._lstExistingScaleWeightUnit_1.BackColor = System.Drawing.SystemColors.Window
		Me._lstExistingScaleWeightUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstExistingScaleWeightUnit_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstExistingScaleWeightUnit_1.Enabled = False
		Me._lstExistingScaleWeightUnit_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstExistingScaleWeightUnit_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstExistingScaleWeightUnit_1, "Select the measure of weight " & ChrW(13) & ChrW(10) & "the scale will report.")
		Me.lstExistingScaleWeightUnit.SetIndex(Me._lstExistingScaleWeightUnit_1, CType(1, Short))
		Me._lstExistingScaleWeightUnit_1.Items.AddRange(New Object() {"English", "Metric"})
		InitializeTestControls()
		InitializeProfileTabs()
		InitializeTestTabs()
		InitializeDeviceInfoTab()
		InitializeMenuAndForm()
	End Sub
#End Region
End Class
