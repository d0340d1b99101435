Option Strict Off
Option Explicit On
Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeProfileTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.lblDetailedMaxWeight.Size = New System.Drawing.Size(352, 24)
        Me.lblDetailedMaxWeight.TabIndex = 105
        Me.lblDetailedMaxWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxToolTip.SetToolTip(Me.lblDetailedMaxWeight, "This is the maximum weight that scale device can read")
        Me._Label_49.BackColor = System.Drawing.SystemColors.Control
        Me._Label_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_49.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider.SetHelpString(Me._Label_49, "This is the maximum weight that scale device can read")
        Label.SetIndex(Me._Label_49, CType(49, Short))
        Me._Label_49.Location = New System.Drawing.Point(236, 40)
        Me._Label_49.Name = "_Label_49"
        Me._Label_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me._Label_49, True)
        Me._Label_49.Size = New System.Drawing.Size(129, 20)
        Me._Label_49.TabIndex = 104
        Me._Label_49.Tag = "Maximum Weight"
        Me._Label_49.Text = "Maximum Weight:"
        Me._Label_49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxToolTip.SetToolTip(Me._Label_49, "This is the maximum weight that scale device can read")
        Me.lblDetailedWeightData.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetailedWeightData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDetailedWeightData.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetailedWeightData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.HelpProvider.SetHelpString(Me.lblDetailedWeightData, "This shows the latest weight read from scale device.")
        Me.lblDetailedWeightData.Location = New System.Drawing.Point(372, 12)
        Me.lblDetailedWeightData.Name = "lblDetailedWeightData"
        Me.lblDetailedWeightData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me.lblDetailedWeightData, True)
        Me.lblDetailedWeightData.Size = New System.Drawing.Size(352, 24)
        Me.lblDetailedWeightData.TabIndex = 103
        Me.lblDetailedWeightData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxToolTip.SetToolTip(Me.lblDetailedWeightData, "This shows the latest weight read from scale device.")
        Me._Label_48.BackColor = System.Drawing.SystemColors.Control
        Me._Label_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_48.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider.SetHelpString(Me._Label_48, "This shows the latest weight read from scale device.")
        Label.SetIndex(Me._Label_48, CType(48, Short))
        Me._Label_48.Location = New System.Drawing.Point(236, 12)
        Me._Label_48.Name = "_Label_48"
        Me._Label_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me._Label_48, True)
        Me._Label_48.Size = New System.Drawing.Size(129, 20)
        Me._Label_48.TabIndex = 102
        Me._Label_48.Tag = "Weight Data"
        Me._Label_48.Text = "Weight Data:"
        Me._Label_48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxToolTip.SetToolTip(Me._Label_48, "This shows the latest weight read from scale device.")
        Me.lstInfoDeviceType.BackColor = System.Drawing.SystemColors.Window
        Me.lstInfoDeviceType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstInfoDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstInfoDeviceType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInfoDeviceType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider.SetHelpString(Me.lstInfoDeviceType, "Selects the class of OPOS device to use.")
        Me.lstInfoDeviceType.Items.AddRange(New Object() {"Scanner", "Scale"})
        Me.lstInfoDeviceType.Location = New System.Drawing.Point(152, 24)
        Me.lstInfoDeviceType.Name = "lstInfoDeviceType"
        Me.lstInfoDeviceType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me.lstInfoDeviceType, True)
        Me.lstInfoDeviceType.Size = New System.Drawing.Size(204, 24)
        Me.lstInfoDeviceType.TabIndex = 110
        Me.lstInfoDeviceType.Tag = "Device Class"
        Me.uxToolTip.SetToolTip(Me.lstInfoDeviceType, "Selects the class of OPOS device to use.")
        Me._lstInfoDeviceName_0.BackColor = System.Drawing.SystemColors.Window
        Me._lstInfoDeviceName_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstInfoDeviceName_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._lstInfoDeviceName_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstInfoDeviceName_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider.SetHelpString(Me._lstInfoDeviceName_0, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
        Me.lstInfoDeviceName.SetIndex(Me._lstInfoDeviceName_0, CType(0, Short))
        Me._lstInfoDeviceName_0.Location = New System.Drawing.Point(152, 56)
        Me._lstInfoDeviceName_0.Name = "_lstInfoDeviceName_0"
        Me._lstInfoDeviceName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me._lstInfoDeviceName_0, True)
        Me._lstInfoDeviceName_0.Size = New System.Drawing.Size(204, 24)
        Me._lstInfoDeviceName_0.TabIndex = 109
        Me._lstInfoDeviceName_0.Tag = "Profile Name"
        Me.uxToolTip.SetToolTip(Me._lstInfoDeviceName_0, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
        Me.uxTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.uxTabControl.Controls.Add(Me.uxTabPageNewProfile)
        Me.uxTabControl.Controls.Add(Me.uxTabPageModifyProfile)
        Me.uxTabControl.Controls.Add(Me.uxTabPageSimpleTest)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDetailedTest)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDeviceInfo)
        Me.uxTabControl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.HelpProvider.SetHelpString(Me.uxTabControl, "These buttons allow you to perform different operations within the OPOS Administr" & _
                "ator.")
        Me.uxTabControl.HotTrack = True
        Me.uxTabControl.ImageList = Me.uxImageList
        Me.uxTabControl.Location = New System.Drawing.Point(4, 28)
        Me.uxTabControl.Multiline = True
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.Padding = New System.Drawing.Point(6, 8)
        Me.uxTabControl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.uxTabControl.SelectedIndex = 0
        Me.HelpProvider.SetShowHelp(Me.uxTabControl, True)
        Me.uxTabControl.Size = New System.Drawing.Size(763, 428)
        Me.uxTabControl.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.uxTabControl.TabIndex = 151
        Me.uxToolTip.SetToolTip(Me.uxTabControl, "These buttons allow you to perform different operations " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "within the OPOS Administrator.")
        Me.uxTabPageNewProfile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uxTabPageNewProfile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxTabPageNewProfile.Controls.Add(Me.uxGrboxOption_0)
        Me.uxTabPageNewProfile.ImageIndex = 1
        Me.uxTabPageNewProfile.Location = New System.Drawing.Point(4, 52)
        Me.uxTabPageNewProfile.Name = "uxTabPageNewProfile"
        Me.uxTabPageNewProfile.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider.SetShowHelp(Me.uxTabPageNewProfile, True)
        Me.uxTabPageNewProfile.Size = New System.Drawing.Size(755, 372)
        Me.uxTabPageNewProfile.TabIndex = 0
        Me.uxTabPageNewProfile.Tag = "New Profile"
        Me.uxTabPageNewProfile.Text = "    New Profile       "
        Me.uxTabPageNewProfile.ToolTipText = "1"
        Me.uxTabPageNewProfile.UseVisualStyleBackColor = True
        Me.uxGrboxOption_0.BackColor = System.Drawing.SystemColors.Control
        Me.uxGrboxOption_0.Controls.Add(Me.pnlProfileControlsNew)
        Me.uxGrboxOption_0.Controls.Add(Me.lstNewDeviceType)
        Me.uxGrboxOption_0.Controls.Add(Me.lstNewComPort)
        Me.uxGrboxOption_0.Controls.Add(Me.txtNewDeviceName)
        Me.uxGrboxOption_0.Controls.Add(Me._Label_10)
        Me.uxGrboxOption_0.Controls.Add(Me._Label_15)
        Me.uxGrboxOption_0.Controls.Add(Me.imgNewModelPicture)
        Me.uxGrboxOption_0.Controls.Add(Me._Label_13)
        Me.uxGrboxOption_0.Controls.Add(Me._Label_14)
        Me.uxGrboxOption_0.Controls.Add(Me._fraNewDeviceType_1)
        Me.uxGrboxOption_0.Controls.Add(Me._fraNewDeviceType_0)
        Me.uxGrboxOption_0.Controls.Add(Me.pnlProfileControlsOld)
        Me.uxGrboxOption_0.Controls.Add(Me.lstNewInterface)
        Me.uxGrboxOption_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxGrboxOption_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxGrboxOption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOption.SetIndex(Me.uxGrboxOption_0, CType(0, Short))
        Me.uxGrboxOption_0.Location = New System.Drawing.Point(3, 3)
        Me.uxGrboxOption_0.Name = "uxGrboxOption_0"
        Me.uxGrboxOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxGrboxOption_0.Size = New System.Drawing.Size(747, 364)
        Me.uxGrboxOption_0.TabIndex = 72
        Me.uxGrboxOption_0.TabStop = False
        Me.uxGrboxOption_0.Text = "New Profile"
        Me.pnlProfileControlsNew.Controls.Add(Me.btnSaveNewProfile)
        Me.pnlProfileControlsNew.Controls.Add(Me.btnClearProfile)
        Me.pnlProfileControlsNew.Controls.Add(Me.btnNewProgram)
        Me.pnlProfileControlsNew.Location = New System.Drawing.Point(328, 272)
        Me.pnlProfileControlsNew.Name = "pnlProfileControlsNew"
        Me.pnlProfileControlsNew.Size = New System.Drawing.Size(352, 64)
        Me.pnlProfileControlsNew.TabIndex = 146
        Me.btnSaveNewProfile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveNewProfile.BoarderColor = System.Drawing.Color.Black
        Me.btnSaveNewProfile.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnSaveNewProfile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveNewProfile.Enabled = False
        Me.btnSaveNewProfile.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnSaveNewProfile.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnSaveNewProfile.GradientTopColor = System.Drawing.Color.White
        Me.btnSaveNewProfile.HighlightColor = System.Drawing.Color.Blue
        Me.btnSaveNewProfile.Image = CType(resources.GetObject("btnSaveNewProfile.Image"), System.Drawing.Image)
        Me.btnSaveNewProfile.ImageAlpha = 100
        Me.btnSaveNewProfile.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnSaveNewProfile.ImagePosition = Global.OposAdmin.ImagePosition.Left
        Me.btnSaveNewProfile.ImageScale = True
        Me.btnSaveNewProfile.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnSaveNewProfile.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnSaveNewProfile.Location = New System.Drawing.Point(236, 4)
        Me.btnSaveNewProfile.Margin = New System.Windows.Forms.Padding(9, 6, 9, 6)
        Me.btnSaveNewProfile.Name = "btnSaveNewProfile"
        Me.btnSaveNewProfile.Size = New System.Drawing.Size(112, 56)
        Me.btnSaveNewProfile.TabIndex = 2
        Me.btnSaveNewProfile.TextAlignment = Global.OposAdmin.TextPosition.Center
        Me.btnSaveNewProfile.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveNewProfile.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSaveNewProfile.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnSaveNewProfile.TextPosition = Global.OposAdmin.TextPosition.Right
        Me.btnSaveNewProfile.TextShow = True
        Me.btnSaveNewProfile.TextString = "Save   "
        Me.uxToolTip.SetToolTip(Me.btnSaveNewProfile, "Clicking this button will save all of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fields as new profile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnSaveNewProfile.ToolTipText = "Clicking this button will save all of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fields as new profile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnClearProfile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClearProfile.BoarderColor = System.Drawing.Color.Black
        Me.btnClearProfile.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnClearProfile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearProfile.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnClearProfile.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnClearProfile.GradientTopColor = System.Drawing.Color.White
        Me.btnClearProfile.HighlightColor = System.Drawing.Color.Blue
        Me.btnClearProfile.Image = CType(resources.GetObject("btnClearProfile.Image"), System.Drawing.Image)
        Me.btnClearProfile.ImageAlpha = 100
        Me.btnClearProfile.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnClearProfile.ImagePosition = Global.OposAdmin.ImagePosition.Left
        Me.btnClearProfile.ImageScale = True
        Me.btnClearProfile.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnClearProfile.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnClearProfile.Location = New System.Drawing.Point(120, 4)
        Me.btnClearProfile.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.btnClearProfile.Name = "btnClearProfile"
        Me.btnClearProfile.Size = New System.Drawing.Size(112, 56)
        Me.btnClearProfile.TabIndex = 1
        Me.btnClearProfile.TextAlignment = Global.OposAdmin.TextPosition.Center
        Me.btnClearProfile.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearProfile.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClearProfile.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnClearProfile.TextPosition = Global.OposAdmin.TextPosition.Right
        Me.btnClearProfile.TextShow = True
        Me.btnClearProfile.TextString = "Clear   "
        Me.uxToolTip.SetToolTip(Me.btnClearProfile, "Clicking this button will reset all of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fields to their default values." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnClearProfile.ToolTipText = "Clicking this button will reset all of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fields to their default values."
        Me.btnNewProgram.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewProgram.BoarderColor = System.Drawing.Color.Black
        Me.btnNewProgram.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnNewProgram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewProgram.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnNewProgram.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnNewProgram.GradientTopColor = System.Drawing.Color.White
        Me.btnNewProgram.HighlightColor = System.Drawing.Color.Blue
        Me.btnNewProgram.Image = CType(resources.GetObject("btnNewProgram.Image"), System.Drawing.Image)
        Me.btnNewProgram.ImageAlpha = 100
        Me.btnNewProgram.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnNewProgram.ImagePosition = Global.OposAdmin.ImagePosition.Left
        Me.btnNewProgram.ImageScale = True
        Me.btnNewProgram.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnNewProgram.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnNewProgram.Location = New System.Drawing.Point(4, 4)
        Me.btnNewProgram.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNewProgram.Name = "btnNewProgram"
        Me.btnNewProgram.Size = New System.Drawing.Size(112, 56)
        Me.btnNewProgram.TabIndex = 0
        Me.btnNewProgram.TextAlignment = Global.OposAdmin.TextPosition.Center
        Me.btnNewProgram.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewProgram.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNewProgram.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnNewProgram.TextPosition = Global.OposAdmin.TextPosition.Right
        Me.btnNewProgram.TextShow = True
        Me.btnNewProgram.TextString = "Program"
        Me.uxToolTip.SetToolTip(Me.btnNewProgram, "Clicking this button will attempt to reconfigure " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected device to work with the Honeywell OPOS driver." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnNewProgram.ToolTipText = "Clicking this button will attempt to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reconfigure the selected device to work " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the Honeywell OPOS driver."
        Me._Label_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_10, CType(10, Short))
        Me._Label_10.Location = New System.Drawing.Point(8, 88)
        Me._Label_10.Name = "_Label_10"
        Me._Label_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_10.Size = New System.Drawing.Size(136, 20)
        Me._Label_10.TabIndex = 4
        Me._Label_10.Tag = "Interface"
        Me._Label_10.Text = "&Interface:"
        Me._Label_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_15, CType(15, Short))
        Me._Label_15.Location = New System.Drawing.Point(8, 26)
        Me._Label_15.Name = "_Label_15"
        Me._Label_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_15.Size = New System.Drawing.Size(136, 20)
        Me._Label_15.TabIndex = 0
        Me._Label_15.Tag = "Device Class"
        Me._Label_15.Text = "&Device Class:"
        Me._Label_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgNewModelPicture.BackColor = System.Drawing.Color.White
        Me.imgNewModelPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgNewModelPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgNewModelPicture.Location = New System.Drawing.Point(332, 24)
        Me.imgNewModelPicture.Name = "imgNewModelPicture"
        Me.imgNewModelPicture.Size = New System.Drawing.Size(344, 248)
        Me.imgNewModelPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgNewModelPicture.TabIndex = 142
        Me.imgNewModelPicture.TabStop = False
        Me._Label_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_13, CType(13, Short))
        Me._Label_13.Location = New System.Drawing.Point(8, 120)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_13.Size = New System.Drawing.Size(136, 20)
        Me._Label_13.TabIndex = 6
        Me._Label_13.Tag = "COM Port"
        Me._Label_13.Text = "&COM Port:"
        Me._Label_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_14, CType(14, Short))
        Me._Label_14.Location = New System.Drawing.Point(8, 56)
        Me._Label_14.Name = "_Label_14"
        Me._Label_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_14.Size = New System.Drawing.Size(136, 20)
        Me._Label_14.TabIndex = 2
        Me._Label_14.Tag = "Profile Name"
        Me._Label_14.Text = "Profile &Name:"
        Me._Label_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._fraNewDeviceType_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraNewDeviceType_1.Controls.Add(Me._lstNewScaleWeightUnit_1)
        Me._fraNewDeviceType_1.Controls.Add(Me._lstNewScaleDisplay_1)
        Me._fraNewDeviceType_1.Controls.Add(Me.lstNewScaleType)
        Me._fraNewDeviceType_1.Controls.Add(Me._Label_50)
        Me._fraNewDeviceType_1.Controls.Add(Me._Label_53)
        Me._fraNewDeviceType_1.Controls.Add(Me._Label_16)
        Me._fraNewDeviceType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraNewDeviceType_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraNewDeviceType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraNewDeviceType.SetIndex(Me._fraNewDeviceType_1, CType(1, Short))
        Me._fraNewDeviceType_1.Location = New System.Drawing.Point(8, 148)
        Me._fraNewDeviceType_1.Name = "_fraNewDeviceType_1"
        Me._fraNewDeviceType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraNewDeviceType_1.Size = New System.Drawing.Size(320, 136)
        Me._fraNewDeviceType_1.TabIndex = 83
        Me._fraNewDeviceType_1.Text = "Frame1"
        Me._fraNewDeviceType_1.Visible = False
        Me._Label_50.BackColor = System.Drawing.SystemColors.Control
        Me._Label_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_50.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_50, CType(50, Short))
        Me._Label_50.Location = New System.Drawing.Point(0, 36)
        Me._Label_50.Name = "_Label_50"
        Me._Label_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_50.Size = New System.Drawing.Size(136, 20)
        Me._Label_50.TabIndex = 125
        Me._Label_50.Tag = "Unit of Measure"
        Me._Label_50.Text = "&Unit of Measure:"
        Me._Label_50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_53.BackColor = System.Drawing.SystemColors.Control
        Me._Label_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_53.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_53, CType(53, Short))
        Me._Label_53.Location = New System.Drawing.Point(0, 68)
        Me._Label_53.Name = "_Label_53"
        Me._Label_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_53.Size = New System.Drawing.Size(136, 20)
        Me._Label_53.TabIndex = 127
        Me._Label_53.Tag = "Display"
        Me._Label_53.Text = "Dis&play:"
        Me._Label_53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_16, CType(16, Short))
        Me._Label_16.Location = New System.Drawing.Point(0, 4)
        Me._Label_16.Name = "_Label_16"
        Me._Label_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_16.Size = New System.Drawing.Size(136, 20)
        Me._Label_16.TabIndex = 12
        Me._Label_16.Tag = "Scale Type"
        Me._Label_16.Text = "Sc&ale Type:"
        Me._Label_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._fraNewDeviceType_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraNewDeviceType_0.Controls.Add(Me._lstNewScaleDisplay_0)
        Me._fraNewDeviceType_0.Controls.Add(Me._lstNewScaleWeightUnit_0)
        Me._fraNewDeviceType_0.Controls.Add(Me.lstNewScale)
        Me._fraNewDeviceType_0.Controls.Add(Me.lstNewModelNumber)
        Me._fraNewDeviceType_0.Controls.Add(Me._Label_55)
        Me._fraNewDeviceType_0.Controls.Add(Me._Label_52)
        Me._fraNewDeviceType_0.Controls.Add(Me._Label_12)
        Me._fraNewDeviceType_0.Controls.Add(Me._Label_0)
        Me._fraNewDeviceType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraNewDeviceType_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraNewDeviceType_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraNewDeviceType.SetIndex(Me._fraNewDeviceType_0, CType(0, Short))
        Me._fraNewDeviceType_0.Location = New System.Drawing.Point(8, 148)
        Me._fraNewDeviceType_0.Name = "_fraNewDeviceType_0"
        Me._fraNewDeviceType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraNewDeviceType_0.Size = New System.Drawing.Size(320, 136)
        Me._fraNewDeviceType_0.TabIndex = 14
        Me._fraNewDeviceType_0.Text = "Frame1"
        Me._fraNewDeviceType_0.Visible = False
        Me._Label_55.BackColor = System.Drawing.SystemColors.Control
        Me._Label_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_55.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_55, CType(55, Short))
        Me._Label_55.Location = New System.Drawing.Point(0, 100)
        Me._Label_55.Name = "_Label_55"
        Me._Label_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_55.Size = New System.Drawing.Size(136, 20)
        Me._Label_55.TabIndex = 131
        Me._Label_55.Tag = "Display"
        Me._Label_55.Text = "Dis&play:"
        Me._Label_55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_52.BackColor = System.Drawing.SystemColors.Control
        Me._Label_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_52.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_52, CType(52, Short))
        Me._Label_52.Location = New System.Drawing.Point(0, 68)
        Me._Label_52.Name = "_Label_52"
        Me._Label_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_52.Size = New System.Drawing.Size(136, 20)
        Me._Label_52.TabIndex = 129
        Me._Label_52.Text = "&Unit of Measure:"
        Me._Label_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_0, CType(0, Short))
        Me._Label_0.Location = New System.Drawing.Point(0, 36)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_0.Size = New System.Drawing.Size(136, 20)
        Me._Label_0.TabIndex = 10
        Me._Label_0.Tag = "Scale"
        Me._Label_0.Text = "Sc&ale:"
        Me._Label_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlProfileControlsOld.Controls.Add(Me.cmdNewProgram)
        Me.pnlProfileControlsOld.Controls.Add(Me.cmdNewClear)
        Me.pnlProfileControlsOld.Controls.Add(Me.cmdNewSave)
        Me.pnlProfileControlsOld.Location = New System.Drawing.Point(328, 276)
        Me.pnlProfileControlsOld.Name = "pnlProfileControlsOld"
        Me.pnlProfileControlsOld.Size = New System.Drawing.Size(352, 60)
        Me.pnlProfileControlsOld.TabIndex = 147
        Me.pnlProfileControlsOld.Visible = False
        Me.cmdNewSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNewSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNewSave.Enabled = False
        Me.cmdNewSave.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cmdNewSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider.SetHelpString(Me.cmdNewSave, "Clicking this button will save all of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fields as new profile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.cmdNewSave.Image = CType(resources.GetObject("cmdNewSave.Image"), System.Drawing.Image)
        Me.cmdNewSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNewSave.Location = New System.Drawing.Point(236, 4)
        Me.cmdNewSave.Name = "cmdNewSave"
        Me.cmdNewSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me.cmdNewSave, True)
        Me.cmdNewSave.Size = New System.Drawing.Size(112, 52)
        Me.cmdNewSave.TabIndex = 141
        Me.cmdNewSave.Tag = "Save"
        Me.cmdNewSave.Text = "&Save   "
        Me.cmdNewSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uxToolTip.SetToolTip(Me.cmdNewSave, "Clicking this button will save all of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fields as new profile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.cmdNewSave.UseVisualStyleBackColor = False
        Me.uxTabPageModifyProfile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxTabPageModifyProfile.Controls.Add(Me.uxGrboxOption_1)
        Me.uxTabPageModifyProfile.ImageIndex = 2
        Me.uxTabPageModifyProfile.Location = New System.Drawing.Point(4, 52)
        Me.uxTabPageModifyProfile.Name = "uxTabPageModifyProfile"
        Me.uxTabPageModifyProfile.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageModifyProfile.Size = New System.Drawing.Size(755, 372)
        Me.uxTabPageModifyProfile.TabIndex = 1
        Me.uxTabPageModifyProfile.Tag = "Modify Profile"
        Me.uxTabPageModifyProfile.Text = "    Modify Profile    "
        Me.uxToolTip.SetToolTip(Me.uxTabPageModifyProfile, "22")
        Me.uxTabPageModifyProfile.ToolTipText = "2"
        Me.uxTabPageModifyProfile.UseVisualStyleBackColor = True
        Me.uxGrboxOption_1.BackColor = System.Drawing.SystemColors.Control
        Me.uxGrboxOption_1.Controls.Add(Me.lstExistingDeviceType)
        Me.uxGrboxOption_1.Controls.Add(Me.lstExistingComPort)
        Me.uxGrboxOption_1.Controls.Add(Me.lstExistingInterface)
        Me.uxGrboxOption_1.Controls.Add(Me._lstExistingDeviceName_0)
        Me.uxGrboxOption_1.Controls.Add(Me._lstExistingDeviceName_1)
        Me.uxGrboxOption_1.Controls.Add(Me._Label_11)
        Me.uxGrboxOption_1.Controls.Add(Me._Label_29)
        Me.uxGrboxOption_1.Controls.Add(Me.imgExistingModelPicture)
        Me.uxGrboxOption_1.Controls.Add(Me._Label_8)
        Me.uxGrboxOption_1.Controls.Add(Me._Label_7)
        Me.uxGrboxOption_1.Controls.Add(Me._fraExistingDeviceInfo_0)
        Me.uxGrboxOption_1.Controls.Add(Me.pnlProfileModControlsNew)
        Me.uxGrboxOption_1.Controls.Add(Me.pnlProfileModControlsOld)
        Me.uxGrboxOption_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxGrboxOption_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxGrboxOption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOption.SetIndex(Me.uxGrboxOption_1, CType(1, Short))
        Me.uxGrboxOption_1.Location = New System.Drawing.Point(3, 3)
        Me.uxGrboxOption_1.Name = "uxGrboxOption_1"
        Me.uxGrboxOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxGrboxOption_1.Size = New System.Drawing.Size(747, 364)
        Me.uxGrboxOption_1.TabIndex = 73
        Me.uxGrboxOption_1.TabStop = False
        Me.uxGrboxOption_1.Text = "Modify Profile"
        Me._lstExistingDeviceName_1.BackColor = System.Drawing.SystemColors.Window
        Me._lstExistingDeviceName_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstExistingDeviceName_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._lstExistingDeviceName_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstExistingDeviceName_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstExistingDeviceName.SetIndex(Me._lstExistingDeviceName_1, CType(1, Short))
        Me._lstExistingDeviceName_1.Location = New System.Drawing.Point(148, 56)
        Me._lstExistingDeviceName_1.Name = "_lstExistingDeviceName_1"
        Me._lstExistingDeviceName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstExistingDeviceName_1.Size = New System.Drawing.Size(176, 24)
        Me._lstExistingDeviceName_1.TabIndex = 20
        Me._Label_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_11, CType(11, Short))
        Me._Label_11.Location = New System.Drawing.Point(8, 88)
        Me._Label_11.Name = "_Label_11"
        Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_11.Size = New System.Drawing.Size(136, 20)
        Me._Label_11.TabIndex = 19
        Me._Label_11.Tag = "Interface"
        Me._Label_11.Text = "&Interface:"
        Me._Label_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_29.BackColor = System.Drawing.SystemColors.Control
        Me._Label_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_29, CType(29, Short))
        Me._Label_29.Location = New System.Drawing.Point(8, 26)
        Me._Label_29.Name = "_Label_29"
        Me._Label_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_29.Size = New System.Drawing.Size(136, 20)
        Me._Label_29.TabIndex = 15
        Me._Label_29.Tag = "Device Class"
        Me._Label_29.Text = "&Device Class:"
        Me._Label_29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgExistingModelPicture.BackColor = System.Drawing.Color.White
        Me.imgExistingModelPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgExistingModelPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExistingModelPicture.Location = New System.Drawing.Point(332, 24)
        Me.imgExistingModelPicture.Name = "imgExistingModelPicture"
        Me.imgExistingModelPicture.Size = New System.Drawing.Size(344, 248)
        Me.imgExistingModelPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgExistingModelPicture.TabIndex = 145
        Me.imgExistingModelPicture.TabStop = False
        Me._Label_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_8, CType(8, Short))
        Me._Label_8.Location = New System.Drawing.Point(8, 120)
        Me._Label_8.Name = "_Label_8"
        Me._Label_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_8.Size = New System.Drawing.Size(136, 20)
        Me._Label_8.TabIndex = 22
        Me._Label_8.Tag = "COM Port"
        Me._Label_8.Text = "&COM Port:"
        Me._Label_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_7, CType(7, Short))
        Me._Label_7.Location = New System.Drawing.Point(8, 56)
        Me._Label_7.Name = "_Label_7"
        Me._Label_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_7.Size = New System.Drawing.Size(136, 20)
        Me._Label_7.TabIndex = 17
        Me._Label_7.Tag = "Profile Name"
        Me._Label_7.Text = "Profile &Name:"
        Me._Label_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._fraExistingDeviceInfo_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraExistingDeviceInfo_0.Controls.Add(Me._lstExistingScaleDisplay_0)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me._lstExistingScaleWeightUnit_0)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me.lstExistingScale)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me.lstExistingModelNumber)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me._Label_58)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me._Label_57)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me._Label_56)
        Me._fraExistingDeviceInfo_0.Controls.Add(Me._Label_9)
        Me.uxGrboxOption_1.Controls.Add(Me._fraExistingDeviceInfo_1)
        Me._fraExistingDeviceInfo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraExistingDeviceInfo_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraExistingDeviceInfo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraExistingDeviceInfo.SetIndex(Me._fraExistingDeviceInfo_0, CType(0, Short))
        Me._fraExistingDeviceInfo_0.Location = New System.Drawing.Point(8, 148)
        Me._fraExistingDeviceInfo_0.Name = "_fraExistingDeviceInfo_0"
        Me._fraExistingDeviceInfo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraExistingDeviceInfo_0.Size = New System.Drawing.Size(316, 136)
        Me._fraExistingDeviceInfo_0.TabIndex = 84
        Me._Label_58.BackColor = System.Drawing.SystemColors.Control
        Me._Label_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_58.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_58, CType(58, Short))
        Me._Label_58.Location = New System.Drawing.Point(0, 100)
        Me._Label_58.Name = "_Label_58"
        Me._Label_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_58.Size = New System.Drawing.Size(136, 20)
        Me._Label_58.TabIndex = 137
        Me._Label_58.Tag = "Display"
        Me._Label_58.Text = "Dis&play"
        Me._Label_58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_57.BackColor = System.Drawing.SystemColors.Control
        Me._Label_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_57.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_57, CType(57, Short))
        Me._Label_57.Location = New System.Drawing.Point(0, 68)
        Me._Label_57.Name = "_Label_57"
        Me._Label_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_57.Size = New System.Drawing.Size(136, 20)
        Me._Label_57.TabIndex = 135
        Me._Label_57.Tag = "Unit of Measure"
        Me._Label_57.Text = "&Unit of Measure:"
        Me._Label_57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_56.BackColor = System.Drawing.SystemColors.Control
        Me._Label_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_56.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_56, CType(56, Short))
        Me._Label_56.Location = New System.Drawing.Point(0, 36)
        Me._Label_56.Name = "_Label_56"
        Me._Label_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_56.Size = New System.Drawing.Size(136, 20)
        Me._Label_56.TabIndex = 133
        Me._Label_56.Tag = "Scale"
        Me._Label_56.Text = "Sc&ale:"
        Me._Label_56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._fraExistingDeviceInfo_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraExistingDeviceInfo_1.Controls.Add(Me._lstExistingScaleWeightUnit_1)
        Me._fraExistingDeviceInfo_1.Controls.Add(Me._lstExistingScaleDisplay_1)
        Me._fraExistingDeviceInfo_1.Controls.Add(Me.lstExistingScaleType)
        Me._fraExistingDeviceInfo_1.Controls.Add(Me._Label_51)
        Me._fraExistingDeviceInfo_1.Controls.Add(Me._Label_54)
        Me._fraExistingDeviceInfo_1.Controls.Add(Me._Label_1)
        Me._fraExistingDeviceInfo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraExistingDeviceInfo_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraExistingDeviceInfo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraExistingDeviceInfo.SetIndex(Me._fraExistingDeviceInfo_1, CType(1, Short))
        Me._fraExistingDeviceInfo_1.Location = New System.Drawing.Point(8, 148)
        Me._fraExistingDeviceInfo_1.Name = "_fraExistingDeviceInfo_1"
        Me._fraExistingDeviceInfo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraExistingDeviceInfo_1.Size = New System.Drawing.Size(316, 136)
        Me._fraExistingDeviceInfo_1.TabIndex = 85
        Me._Label_51.BackColor = System.Drawing.SystemColors.Control
        Me._Label_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_51.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_51, CType(51, Short))
        Me._Label_51.Location = New System.Drawing.Point(0, 36)
        Me._Label_51.Name = "_Label_51"
        Me._Label_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_51.Size = New System.Drawing.Size(136, 20)
        Me._Label_51.TabIndex = 28
        Me._Label_51.Tag = "Unit of Measure"
        Me._Label_51.Text = "&Unit of Measure:"
        Me._Label_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_54.BackColor = System.Drawing.SystemColors.Control
        Me._Label_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_54.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_54, CType(54, Short))
        Me._Label_54.Location = New System.Drawing.Point(0, 68)
        Me._Label_54.Name = "_Label_54"
        Me._Label_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_54.Size = New System.Drawing.Size(136, 20)
        Me._Label_54.TabIndex = 30
        Me._Label_54.Tag = "Display"
        Me._Label_54.Text = "Dis&play:"
        Me._Label_54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_1, CType(1, Short))
        Me._Label_1.Location = New System.Drawing.Point(0, 4)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(136, 20)
        Me._Label_1.TabIndex = 26
        Me._Label_1.Tag = "Scale Type"
        Me._Label_1.Text = "Sc&ale Type:"
        Me._Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlProfileModControlsNew.Controls.Add(Me.btnExistingSave)
        Me.pnlProfileModControlsNew.Controls.Add(Me.btnExistingDelete)
        Me.pnlProfileModControlsNew.Controls.Add(Me.btnExistingProgram)
        Me.pnlProfileModControlsNew.Location = New System.Drawing.Point(328, 272)
        Me.pnlProfileModControlsNew.Name = "pnlProfileModControlsNew"
        Me.pnlProfileModControlsNew.Size = New System.Drawing.Size(352, 64)
        Me.pnlProfileModControlsNew.TabIndex = 148
        Me.btnExistingSave.BoarderColor = System.Drawing.Color.Black
        Me.btnExistingSave.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnExistingSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExistingSave.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnExistingSave.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnExistingSave.GradientTopColor = System.Drawing.Color.White
        Me.btnExistingSave.HighlightColor = System.Drawing.Color.Blue
        Me.btnExistingSave.Image = CType(resources.GetObject("btnExistingSave.Image"), System.Drawing.Image)
        Me.btnExistingSave.ImageAlpha = 100
        Me.btnExistingSave.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnExistingSave.ImagePosition = Global.OposAdmin.ImagePosition.Left
        Me.btnExistingSave.ImageScale = True
        Me.btnExistingSave.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnExistingSave.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnExistingSave.Location = New System.Drawing.Point(236, 4)
        Me.btnExistingSave.Margin = New System.Windows.Forms.Padding(14, 7, 14, 7)
        Me.btnExistingSave.Name = "btnExistingSave"
        Me.btnExistingSave.Size = New System.Drawing.Size(112, 56)
        Me.btnExistingSave.TabIndex = 5
        Me.btnExistingSave.TextAlignment = Global.OposAdmin.TextPosition.Center
        Me.btnExistingSave.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExistingSave.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExistingSave.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnExistingSave.TextPosition = Global.OposAdmin.TextPosition.Right
        Me.btnExistingSave.TextShow = True
        Me.btnExistingSave.TextString = "Save   "
        Me.uxToolTip.SetToolTip(Me.btnExistingSave, "This button will attempt to save the settings to the registry.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "No changes will be stored until you click this button." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnExistingSave.ToolTipText = "This button will attempt to save the settings " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the registry. No changes will be" & _
                " stored until " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you click this Save button."
        Me.btnExistingDelete.BoarderColor = System.Drawing.Color.Black
        Me.btnExistingDelete.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnExistingDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExistingDelete.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnExistingDelete.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnExistingDelete.GradientTopColor = System.Drawing.Color.White
        Me.btnExistingDelete.HighlightColor = System.Drawing.Color.Blue
        Me.btnExistingDelete.Image = CType(resources.GetObject("btnExistingDelete.Image"), System.Drawing.Image)
        Me.btnExistingDelete.ImageAlpha = 100
        Me.btnExistingDelete.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnExistingDelete.ImagePosition = Global.OposAdmin.ImagePosition.Left
        Me.btnExistingDelete.ImageScale = True
        Me.btnExistingDelete.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnExistingDelete.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnExistingDelete.Location = New System.Drawing.Point(120, 4)
        Me.btnExistingDelete.Margin = New System.Windows.Forms.Padding(9, 6, 9, 6)
        Me.btnExistingDelete.Name = "btnExistingDelete"
        Me.btnExistingDelete.Size = New System.Drawing.Size(112, 56)
        Me.btnExistingDelete.TabIndex = 4
        Me.btnExistingDelete.TextAlignment = Global.OposAdmin.TextPosition.Center
        Me.btnExistingDelete.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExistingDelete.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExistingDelete.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnExistingDelete.TextPosition = Global.OposAdmin.TextPosition.Right
    End Sub
#End Region 
End Class
