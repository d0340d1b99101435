Partial Class MainForm
	Inherits System.Windows.Forms.Form

	'NOTE: the following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeTestControls()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		Me._lstExistingScaleWeightUnit_1.Location = New System.Drawing.Point(140, 36)
		Me._lstExistingScaleWeightUnit_1.Name = "_lstExistingScaleWeightUnit_1"
		Me._lstExistingScaleWeightUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstExistingScaleWeightUnit_1, True)
		Me._lstExistingScaleWeightUnit_1.Size = New System.Drawing.Size(176, 24)
		Me._lstExistingScaleWeightUnit_1.TabIndex = 29
		Me._lstExistingScaleWeightUnit_1.Tag = "Unit of Measure"
		Me.uxToolTip.SetToolTip(Me._lstExistingScaleWeightUnit_1, "Select the measure of weight " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the scale will report.")
		Me._lstExistingScaleDisplay_1.BackColor = System.Drawing.SystemColors.Window
		Me._lstExistingScaleDisplay_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstExistingScaleDisplay_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstExistingScaleDisplay_1.Enabled = False
		Me._lstExistingScaleDisplay_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstExistingScaleDisplay_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstExistingScaleDisplay_1, "If your scale is configured to use a display, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select Yes.  Otherwise, selec" & _
				"t No.")
		Me.lstExistingScaleDisplay.SetIndex(Me._lstExistingScaleDisplay_1, CType(1, Short))
		Me._lstExistingScaleDisplay_1.Items.AddRange(New Object() {"No", "Yes"})
		Me._lstExistingScaleDisplay_1.Location = New System.Drawing.Point(140, 68)
		Me._lstExistingScaleDisplay_1.Name = "_lstExistingScaleDisplay_1"
		Me._lstExistingScaleDisplay_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstExistingScaleDisplay_1, True)
		Me._lstExistingScaleDisplay_1.Size = New System.Drawing.Size(176, 24)
		Me._lstExistingScaleDisplay_1.TabIndex = 31
		Me._lstExistingScaleDisplay_1.Tag = "Display"
		Me.uxToolTip.SetToolTip(Me._lstExistingScaleDisplay_1, "If your scale is configured to use a display, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select Yes.  Otherwise, selec" & _
				"t No.")
		Me.lstExistingScaleType.BackColor = System.Drawing.SystemColors.Window
		Me.lstExistingScaleType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstExistingScaleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstExistingScaleType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstExistingScaleType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstExistingScaleType, "If the scanner supports a scale, select whether it " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "uses one or two cables" & _
				" to connect to the PC.")
		Me.lstExistingScaleType.Items.AddRange(New Object() {"Single-Cable", "Dual-Cable"})
		Me.lstExistingScaleType.Location = New System.Drawing.Point(140, 4)
		Me.lstExistingScaleType.Name = "lstExistingScaleType"
		Me.lstExistingScaleType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstExistingScaleType, True)
		Me.lstExistingScaleType.Size = New System.Drawing.Size(176, 24)
		Me.lstExistingScaleType.TabIndex = 27
		Me.lstExistingScaleType.Tag = "Scale Type"
		Me.uxToolTip.SetToolTip(Me.lstExistingScaleType, "If the scanner supports a scale, select whether it " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "uses one or two cables" & _
				" to connect to the PC.")
		Me.cmdSimpleScannerEnd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSimpleScannerEnd.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdSimpleScannerEnd.Enabled = False
		Me.cmdSimpleScannerEnd.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdSimpleScannerEnd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpKeyword(Me.cmdSimpleScannerEnd, "260")
		Me.HelpProvider.SetHelpNavigator(Me.cmdSimpleScannerEnd, System.Windows.Forms.HelpNavigator.KeywordIndex)
		Me.HelpProvider.SetHelpString(Me.cmdSimpleScannerEnd, "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pres" & _
				"sed, the device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be r" & _
				"eceived from the device.")
		Me.cmdSimpleScannerEnd.Image = CType(resources.GetObject("cmdSimpleScannerEnd.Image"), System.Drawing.Image)
		Me.cmdSimpleScannerEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdSimpleScannerEnd.Location = New System.Drawing.Point(136, 4)
		Me.cmdSimpleScannerEnd.Name = "cmdSimpleScannerEnd"
		Me.cmdSimpleScannerEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdSimpleScannerEnd, True)
		Me.cmdSimpleScannerEnd.Size = New System.Drawing.Size(128, 52)
		Me.cmdSimpleScannerEnd.TabIndex = 37
		Me.cmdSimpleScannerEnd.Tag = "End Test  "
		Me.cmdSimpleScannerEnd.Text = "&End Test  "
		Me.cmdSimpleScannerEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdSimpleScannerEnd, "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pres" & _
				"sed, the device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be r" & _
				"eceived from the device.")
		Me.cmdSimpleScannerEnd.UseVisualStyleBackColor = False
		Me.cmdSimpleScaleBegin.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSimpleScaleBegin.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdSimpleScaleBegin.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdSimpleScaleBegin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdSimpleScaleBegin, "This button will begin a simple test of the selected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple tes" & _
				"t will enable a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it i" & _
				"s received by the service object.")
		Me.cmdSimpleScaleBegin.Image = CType(resources.GetObject("cmdSimpleScaleBegin.Image"), System.Drawing.Image)
		Me.cmdSimpleScaleBegin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdSimpleScaleBegin.Location = New System.Drawing.Point(4, 4)
		Me.cmdSimpleScaleBegin.Name = "cmdSimpleScaleBegin"
		Me.cmdSimpleScaleBegin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdSimpleScaleBegin, True)
		Me.cmdSimpleScaleBegin.Size = New System.Drawing.Size(128, 52)
		Me.cmdSimpleScaleBegin.TabIndex = 41
		Me.cmdSimpleScaleBegin.Tag = "Begin Test"
		Me.cmdSimpleScaleBegin.Text = "Begin &Test"
		Me.cmdSimpleScaleBegin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdSimpleScaleBegin, "This button will begin a simple test of the selected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple tes" & _
				"t will enable a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it i" & _
				"s received by the service object.")
		Me.cmdSimpleScaleBegin.UseVisualStyleBackColor = False
		Me.cmdSimpleScaleEnd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSimpleScaleEnd.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdSimpleScaleEnd.Enabled = False
		Me.cmdSimpleScaleEnd.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdSimpleScaleEnd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdSimpleScaleEnd, "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pres" & _
				"sed, the device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be r" & _
				"eceived from the device.")
		Me.cmdSimpleScaleEnd.Image = CType(resources.GetObject("cmdSimpleScaleEnd.Image"), System.Drawing.Image)
		Me.cmdSimpleScaleEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdSimpleScaleEnd.Location = New System.Drawing.Point(140, 4)
		Me.cmdSimpleScaleEnd.Name = "cmdSimpleScaleEnd"
		Me.cmdSimpleScaleEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdSimpleScaleEnd, True)
		Me.cmdSimpleScaleEnd.Size = New System.Drawing.Size(128, 52)
		Me.cmdSimpleScaleEnd.TabIndex = 43
		Me.cmdSimpleScaleEnd.Tag = "End Test"
		Me.cmdSimpleScaleEnd.Text = "E&nd Test  "
		Me.cmdSimpleScaleEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdSimpleScaleEnd, "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pres" & _
				"sed, the device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be r" & _
				"eceived from the device.")
		Me.cmdSimpleScaleEnd.UseVisualStyleBackColor = False
		Me._lstSimpleDeviceName_1.BackColor = System.Drawing.SystemColors.Window
		Me._lstSimpleDeviceName_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstSimpleDeviceName_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstSimpleDeviceName_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstSimpleDeviceName_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstSimpleDeviceName_1, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
		Me.lstSimpleDeviceName.SetIndex(Me._lstSimpleDeviceName_1, CType(1, Short))
		Me._lstSimpleDeviceName_1.Location = New System.Drawing.Point(8, 188)
		Me._lstSimpleDeviceName_1.Name = "_lstSimpleDeviceName_1"
		Me._lstSimpleDeviceName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstSimpleDeviceName_1, True)
		Me._lstSimpleDeviceName_1.Size = New System.Drawing.Size(180, 24)
		Me._lstSimpleDeviceName_1.TabIndex = 39
		Me.uxToolTip.SetToolTip(Me._lstSimpleDeviceName_1, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
		Me._lstSimpleDeviceName_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstSimpleDeviceName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstSimpleDeviceName_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstSimpleDeviceName_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstSimpleDeviceName_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpKeyword(Me._lstSimpleDeviceName_0, "240")
		Me.HelpProvider.SetHelpNavigator(Me._lstSimpleDeviceName_0, System.Windows.Forms.HelpNavigator.TableOfContents)
		Me.HelpProvider.SetHelpString(Me._lstSimpleDeviceName_0, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
		Me.lstSimpleDeviceName.SetIndex(Me._lstSimpleDeviceName_0, CType(0, Short))
		Me._lstSimpleDeviceName_0.Location = New System.Drawing.Point(8, 52)
		Me._lstSimpleDeviceName_0.Name = "_lstSimpleDeviceName_0"
		Me._lstSimpleDeviceName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstSimpleDeviceName_0, True)
		Me._lstSimpleDeviceName_0.Size = New System.Drawing.Size(180, 24)
		Me._lstSimpleDeviceName_0.TabIndex = 33
		Me._lstSimpleDeviceName_0.Tag = "Scanner Name"
		Me.uxToolTip.SetToolTip(Me._lstSimpleDeviceName_0, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
		Me.cmdSimpleScannerBegin.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSimpleScannerBegin.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdSimpleScannerBegin.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdSimpleScannerBegin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpKeyword(Me.cmdSimpleScannerBegin, "250")
		Me.HelpProvider.SetHelpNavigator(Me.cmdSimpleScannerBegin, System.Windows.Forms.HelpNavigator.Index)
		Me.HelpProvider.SetHelpString(Me.cmdSimpleScannerBegin, "This button will begin a simple test of the selected device. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple te" & _
				"st will enable a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it " & _
				"is received by the service object.")
		Me.cmdSimpleScannerBegin.Image = CType(resources.GetObject("cmdSimpleScannerBegin.Image"), System.Drawing.Image)
		Me.cmdSimpleScannerBegin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdSimpleScannerBegin.Location = New System.Drawing.Point(4, 4)
		Me.cmdSimpleScannerBegin.Name = "cmdSimpleScannerBegin"
		Me.cmdSimpleScannerBegin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdSimpleScannerBegin, True)
		Me.cmdSimpleScannerBegin.Size = New System.Drawing.Size(128, 52)
		Me.cmdSimpleScannerBegin.TabIndex = 35
		Me.cmdSimpleScannerBegin.Tag = "Begin Test"
		Me.cmdSimpleScannerBegin.Text = "&Begin Test"
		Me.cmdSimpleScannerBegin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdSimpleScannerBegin, "This button will begin a simple test of the selected device. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple te" & _
				"st will enable a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it " & _
				"is received by the service object.")
		Me.cmdSimpleScannerBegin.UseVisualStyleBackColor = False
		Me.lblSimpleDataType.BackColor = System.Drawing.SystemColors.Control
		Me.lblSimpleDataType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSimpleDataType.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSimpleDataType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblSimpleDataType, "This shows the type of last scan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "barcode decoded by used device")
		Me.lblSimpleDataType.Location = New System.Drawing.Point(192, 112)
		Me.lblSimpleDataType.Name = "lblSimpleDataType"
		Me.lblSimpleDataType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblSimpleDataType, True)
		Me.lblSimpleDataType.Size = New System.Drawing.Size(548, 24)
		Me.lblSimpleDataType.TabIndex = 79
		Me.lblSimpleDataType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblSimpleDataType, "This shows the type of last scan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "barcode decoded by used device")
		Me.lblSimpleScanData.BackColor = System.Drawing.SystemColors.Control
		Me.lblSimpleScanData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSimpleScanData.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
		Me.lblSimpleScanData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblSimpleScanData, "This shows the last scan barcode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decoded by used device")
		Me.lblSimpleScanData.Location = New System.Drawing.Point(192, 85)
		Me.lblSimpleScanData.Name = "lblSimpleScanData"
		Me.lblSimpleScanData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblSimpleScanData, True)
		Me.lblSimpleScanData.Size = New System.Drawing.Size(548, 24)
		Me.lblSimpleScanData.TabIndex = 77
		Me.lblSimpleScanData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblSimpleScanData, "This shows the last scan barcode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decoded by used device")
		Me.lblSimpleScaleWeight.BackColor = System.Drawing.SystemColors.Control
		Me.lblSimpleScaleWeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSimpleScaleWeight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
		Me.lblSimpleScaleWeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblSimpleScaleWeight, "This shows the latest weight read " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from scale device")
		Me.lblSimpleScaleWeight.Location = New System.Drawing.Point(192, 220)
		Me.lblSimpleScaleWeight.Name = "lblSimpleScaleWeight"
		Me.lblSimpleScaleWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblSimpleScaleWeight, True)
		Me.lblSimpleScaleWeight.Size = New System.Drawing.Size(548, 24)
		Me.lblSimpleScaleWeight.TabIndex = 82
		Me.lblSimpleScaleWeight.Tag = "Scale Weight"
		Me.lblSimpleScaleWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblSimpleScaleWeight, "This shows the latest weight read " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from scale device")
		Me.cmdDetailedRetrieveStatistics.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedRetrieveStatistics.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedRetrieveStatistics.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedRetrieveStatistics.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedRetrieveStatistics, "This button will invoke the OPOS Retrive Statistics method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method al" & _
				"lows an application to retrive statistics from a Service Object.")
		Me.cmdDetailedRetrieveStatistics.Image = CType(resources.GetObject("cmdDetailedRetrieveStatistics.Image"), System.Drawing.Image)
		Me.cmdDetailedRetrieveStatistics.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedRetrieveStatistics.Location = New System.Drawing.Point(480, 4)
		Me.cmdDetailedRetrieveStatistics.Name = "cmdDetailedRetrieveStatistics"
		Me.cmdDetailedRetrieveStatistics.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedRetrieveStatistics, True)
		Me.cmdDetailedRetrieveStatistics.Size = New System.Drawing.Size(120, 52)
		Me.cmdDetailedRetrieveStatistics.TabIndex = 148
		Me.cmdDetailedRetrieveStatistics.Tag = "Retrieve Statistics"
		Me.cmdDetailedRetrieveStatistics.Text = "Retrieve " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Statistics "
		Me.cmdDetailedRetrieveStatistics.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedRetrieveStatistics, "This button will invoke the OPOS Retrive Statistics method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method al" & _
				"lows an application to retrive statistics from a Service Object.")
		Me.cmdDetailedRetrieveStatistics.UseVisualStyleBackColor = False
		Me.chkDetailedFreezeEvents.BackColor = System.Drawing.SystemColors.Control
		Me.chkDetailedFreezeEvents.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDetailedFreezeEvents.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDetailedFreezeEvents.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.chkDetailedFreezeEvents, "When this option is checked, the FreezeEvents property is true.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This w" & _
				"ill prevent all OPOS events from firing until this option is unchecked.")
		Me.chkDetailedFreezeEvents.Location = New System.Drawing.Point(8, 315)
		Me.chkDetailedFreezeEvents.Name = "chkDetailedFreezeEvents"
		Me.chkDetailedFreezeEvents.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.chkDetailedFreezeEvents, True)
		Me.chkDetailedFreezeEvents.Size = New System.Drawing.Size(160, 20)
		Me.chkDetailedFreezeEvents.TabIndex = 106
		Me.chkDetailedFreezeEvents.Tag = "Events Frozen"
		Me.chkDetailedFreezeEvents.Text = "Events Frozen"
		Me.uxToolTip.SetToolTip(Me.chkDetailedFreezeEvents, "When this option is checked, the FreezeEvents property is true.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This w" & _
				"ill prevent all OPOS events from firing until this option is unchecked.")
		Me.chkDetailedFreezeEvents.UseVisualStyleBackColor = False
		Me.chkDetailedAutoDisable.BackColor = System.Drawing.SystemColors.Control
		Me.chkDetailedAutoDisable.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDetailedAutoDisable.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDetailedAutoDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.chkDetailedAutoDisable, "This box will allow you to set the value of the Autodisable property. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " W" & _
				"hen this box is checked, the device will automatically be disabled " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "whe" & _
				"n a new data event is enqueued.")
		Me.chkDetailedAutoDisable.Location = New System.Drawing.Point(8, 291)
		Me.chkDetailedAutoDisable.Name = "chkDetailedAutoDisable"
		Me.chkDetailedAutoDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.chkDetailedAutoDisable, True)
		Me.chkDetailedAutoDisable.Size = New System.Drawing.Size(160, 20)
		Me.chkDetailedAutoDisable.TabIndex = 71
		Me.chkDetailedAutoDisable.Tag = "Auto-Disable"
		Me.chkDetailedAutoDisable.Text = "Auto-Disable"
		Me.uxToolTip.SetToolTip(Me.chkDetailedAutoDisable, "This box will allow you to set the value of the Autodisable property. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " W" & _
				"hen this box is checked, the device will automatically be disabled " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "whe" & _
				"n a new data event is enqueued.")
		Me.chkDetailedAutoDisable.UseVisualStyleBackColor = False
		Me.cmdDetailedClearInput.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedClearInput.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedClearInput.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedClearInput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedClearInput, "This button will invoke the OPOS ClearInput method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will dele" & _
				"te any enqueued input.")
		Me.cmdDetailedClearInput.Image = CType(resources.GetObject("cmdDetailedClearInput.Image"), System.Drawing.Image)
		Me.cmdDetailedClearInput.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedClearInput.Location = New System.Drawing.Point(344, 60)
		Me.cmdDetailedClearInput.Name = "cmdDetailedClearInput"
		Me.cmdDetailedClearInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedClearInput, True)
		Me.cmdDetailedClearInput.Size = New System.Drawing.Size(128, 52)
		Me.cmdDetailedClearInput.TabIndex = 62
		Me.cmdDetailedClearInput.Tag = "Clear Input"
		Me.cmdDetailedClearInput.Text = "      Clear Input"
		Me.cmdDetailedClearInput.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedClearInput, "This button will invoke the OPOS ClearInput method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will dele" & _
				"te any enqueued input.")
		Me.cmdDetailedClearInput.UseVisualStyleBackColor = False
		Me.cmdDetailedDirectIO.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedDirectIO.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedDirectIO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedDirectIO.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedDirectIO, "This button will invoke the OPOS DirectIO method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method allows a" & _
				"n application to communicated directly with a Service Object.")
		Me.cmdDetailedDirectIO.Image = CType(resources.GetObject("cmdDetailedDirectIO.Image"), System.Drawing.Image)
		Me.cmdDetailedDirectIO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedDirectIO.Location = New System.Drawing.Point(344, 4)
		Me.cmdDetailedDirectIO.Name = "cmdDetailedDirectIO"
		Me.cmdDetailedDirectIO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedDirectIO, True)
		Me.cmdDetailedDirectIO.Size = New System.Drawing.Size(128, 52)
		Me.cmdDetailedDirectIO.TabIndex = 60
		Me.cmdDetailedDirectIO.Tag = "Direct I/O"
		Me.cmdDetailedDirectIO.Text = "Direct I/O  "
		Me.cmdDetailedDirectIO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedDirectIO, "This button will invoke the OPOS DirectIO method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method allows a" & _
				"n application to communicated directly with a Service Object.")
		Me.cmdDetailedDirectIO.UseVisualStyleBackColor = False
		Me.cmdDetailedDisable.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedDisable.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedDisable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedDisable, "This button will set the OPOS DeviceEnabled property to false.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This " & _
				"will disable the device and stop acquiring data from the device.")
		Me.cmdDetailedDisable.Image = CType(resources.GetObject("cmdDetailedDisable.Image"), System.Drawing.Image)
		Me.cmdDetailedDisable.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedDisable.Location = New System.Drawing.Point(228, 60)
		Me.cmdDetailedDisable.Name = "cmdDetailedDisable"
		Me.cmdDetailedDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedDisable, True)
		Me.cmdDetailedDisable.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedDisable.TabIndex = 54
		Me.cmdDetailedDisable.Tag = "Disable"
		Me.cmdDetailedDisable.Text = "      Disable"
		Me.cmdDetailedDisable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedDisable, "This button will set the OPOS DeviceEnabled property to false.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This " & _
				"will disable the device and stop acquiring data from the device.")
		Me.cmdDetailedDisable.UseVisualStyleBackColor = False
		Me.cmdDetailedClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedClose.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedClose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDetailedClose.Image = CType(resources.GetObject("cmdDetailedClose.Image"), System.Drawing.Image)
		Me.cmdDetailedClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedClose.Location = New System.Drawing.Point(4, 60)
		Me.cmdDetailedClose.Name = "cmdDetailedClose"
		Me.cmdDetailedClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDetailedClose.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedClose.TabIndex = 58
		Me.cmdDetailedClose.Tag = "Close"
		Me.cmdDetailedClose.Text = "Close  "
		Me.cmdDetailedClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedClose, "This button will invoke the OPOS Close method.  This method remove " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the connection bet" & _
				"ween the Control Object and the Service Object.")
		Me.cmdDetailedClose.UseVisualStyleBackColor = False
		Me.cmdDetailedRelease.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedRelease.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedRelease.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedRelease.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedRelease, "This button will invoke the OPOS Release method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will allow" & _
				" other applications to Claim the device.")
		Me.cmdDetailedRelease.Image = CType(resources.GetObject("cmdDetailedRelease.Image"), System.Drawing.Image)
		Me.cmdDetailedRelease.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedRelease.Location = New System.Drawing.Point(116, 60)
		Me.cmdDetailedRelease.Name = "cmdDetailedRelease"
		Me.cmdDetailedRelease.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedRelease, True)
		Me.cmdDetailedRelease.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedRelease.TabIndex = 56
		Me.cmdDetailedRelease.Tag = "Release"
		Me.cmdDetailedRelease.Text = "      Release"
		Me.cmdDetailedRelease.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedRelease, "This button will invoke the OPOS Release method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will allow" & _
				" other applications to Claim the device.")
		Me.cmdDetailedRelease.UseVisualStyleBackColor = False
		Me.cmdDetailedEnable.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedEnable.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedEnable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedEnable, "This button will set the DeviceEnabled property to true.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will ena" & _
				"ble the device and allow the service to acquire data from the device.")
		Me.cmdDetailedEnable.Image = CType(resources.GetObject("cmdDetailedEnable.Image"), System.Drawing.Image)
		Me.cmdDetailedEnable.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedEnable.Location = New System.Drawing.Point(228, 4)
		Me.cmdDetailedEnable.Name = "cmdDetailedEnable"
		Me.cmdDetailedEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedEnable, True)
		Me.cmdDetailedEnable.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedEnable.TabIndex = 52
		Me.cmdDetailedEnable.Tag = "Enable"
		Me.cmdDetailedEnable.Text = "      Enable"
		Me.cmdDetailedEnable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedEnable, "This button will set the DeviceEnabled property to true.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will ena" & _
				"ble the device and allow the service to acquire data from the device.")
		Me.cmdDetailedEnable.UseVisualStyleBackColor = False
		Me.cmdDetailedClaim.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedClaim.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedClaim.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedClaim.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedClaim, "This button will invoke the OPOS Claim method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will aquire" & _
				" the device for exclusive use.")
		Me.cmdDetailedClaim.Image = CType(resources.GetObject("cmdDetailedClaim.Image"), System.Drawing.Image)
		Me.cmdDetailedClaim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedClaim.Location = New System.Drawing.Point(116, 4)
		Me.cmdDetailedClaim.Name = "cmdDetailedClaim"
		Me.cmdDetailedClaim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedClaim, True)
		Me.cmdDetailedClaim.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedClaim.TabIndex = 50
		Me.cmdDetailedClaim.Tag = "Claim"
		Me.cmdDetailedClaim.Text = "Claim  "
		Me.cmdDetailedClaim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedClaim, "This button will invoke the OPOS Claim method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will aquire" & _
				" the device for exclusive use.")
		Me.cmdDetailedClaim.UseVisualStyleBackColor = False
		Me.cmdDetailedOpen.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedOpen.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedOpen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDetailedOpen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedOpen, "This button will invoke the OPOS Open method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will establi" & _
				"sh a link between the Control Object and the Service Object.")
		Me.cmdDetailedOpen.Image = CType(resources.GetObject("cmdDetailedOpen.Image"), System.Drawing.Image)
		Me.cmdDetailedOpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedOpen.Location = New System.Drawing.Point(4, 4)
		Me.cmdDetailedOpen.Name = "cmdDetailedOpen"
		Me.cmdDetailedOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedOpen, True)
		Me.cmdDetailedOpen.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedOpen.TabIndex = 48
		Me.cmdDetailedOpen.Tag = "Open"
		Me.cmdDetailedOpen.Text = "Open  "
		Me.cmdDetailedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedOpen, "This button will invoke the OPOS Open method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will establi" & _
				"sh a link between the Control Object and the Service Object.")
		Me.cmdDetailedOpen.UseVisualStyleBackColor = False
		Me.lblDetailedResultCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedResultCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedResultCode.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedResultCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedResultCode, "This is the return code sent back by the last call of OPOS method")
		Me.lblDetailedResultCode.Location = New System.Drawing.Point(444, 28)
		Me.lblDetailedResultCode.Name = "lblDetailedResultCode"
		Me.lblDetailedResultCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedResultCode, True)
		Me.lblDetailedResultCode.Size = New System.Drawing.Size(296, 20)
		Me.lblDetailedResultCode.TabIndex = 91
		Me.lblDetailedResultCode.Tag = "Result Code"
		Me.lblDetailedResultCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblDetailedResultCode, "This is the return code sent back by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the last call of OPOS method" & _
				Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.lblDetailedState.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedState.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedState.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedState, "This is the current state " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the OPOS control")
		Me.lblDetailedState.Location = New System.Drawing.Point(444, 56)
		Me.lblDetailedState.Name = "lblDetailedState"
		Me.lblDetailedState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedState, True)
		Me.lblDetailedState.Size = New System.Drawing.Size(296, 20)
		Me.lblDetailedState.TabIndex = 90
		Me.lblDetailedState.Tag = "State"
		Me.lblDetailedState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblDetailedState, "This is the current state " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the OPOS control")
		Me._lstDetailedDeviceName_0.BackColor = System.Drawing.SystemColors.Window
		Me._lstDetailedDeviceName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lstDetailedDeviceName_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._lstDetailedDeviceName_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lstDetailedDeviceName_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me._lstDetailedDeviceName_0, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
		Me.lstDetailedDeviceName.SetIndex(Me._lstDetailedDeviceName_0, CType(0, Short))
		Me._lstDetailedDeviceName_0.Location = New System.Drawing.Point(120, 56)
		Me._lstDetailedDeviceName_0.Name = "_lstDetailedDeviceName_0"
		Me._lstDetailedDeviceName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me._lstDetailedDeviceName_0, True)
		Me._lstDetailedDeviceName_0.Size = New System.Drawing.Size(220, 24)
		Me._lstDetailedDeviceName_0.TabIndex = 46
		Me._lstDetailedDeviceName_0.Tag = "Profile Name"
		Me.uxToolTip.SetToolTip(Me._lstDetailedDeviceName_0, "Select the name of the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you wish to test.")
		Me.lstDetailedDeviceType.BackColor = System.Drawing.SystemColors.Window
		Me.lstDetailedDeviceType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDetailedDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.lstDetailedDeviceType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstDetailedDeviceType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpProvider.SetHelpString(Me.lstDetailedDeviceType, "Selects the class of OPOS device to use.")
		Me.lstDetailedDeviceType.Items.AddRange(New Object() {"Scanner", "Scale"})
		Me.lstDetailedDeviceType.Location = New System.Drawing.Point(120, 24)
		Me.lstDetailedDeviceType.Name = "lstDetailedDeviceType"
		Me.lstDetailedDeviceType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lstDetailedDeviceType, True)
		Me.lstDetailedDeviceType.Size = New System.Drawing.Size(220, 24)
		Me.lstDetailedDeviceType.TabIndex = 44
		Me.lstDetailedDeviceType.Tag = "Device Class"
		Me.uxToolTip.SetToolTip(Me.lstDetailedDeviceType, "Selects the class of OPOS device to use.")
		Me.chkDetailedDecodeData.BackColor = System.Drawing.SystemColors.Control
		Me.chkDetailedDecodeData.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDetailedDecodeData.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDetailedDecodeData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.chkDetailedDecodeData, "This box controls the DecodeData property.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this box is checked, th" & _
				"e symbology of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the bar code will be returned on a data event.")
		Me.chkDetailedDecodeData.Location = New System.Drawing.Point(0, 12)
		Me.chkDetailedDecodeData.Name = "chkDetailedDecodeData"
		Me.chkDetailedDecodeData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.chkDetailedDecodeData, True)
		Me.chkDetailedDecodeData.Size = New System.Drawing.Size(200, 20)
		Me.chkDetailedDecodeData.TabIndex = 63
		Me.chkDetailedDecodeData.Tag = "Decode Data"
		Me.chkDetailedDecodeData.Text = "Decode Data"
		Me.uxToolTip.SetToolTip(Me.chkDetailedDecodeData, "This box controls the DecodeData property.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this box is checked, th" & _
				"e symbology of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the bar code will be returned on a data event.")
		Me.chkDetailedDecodeData.UseVisualStyleBackColor = False
		Me.chkDetailedDataEventAlways.BackColor = System.Drawing.SystemColors.Control
		Me.chkDetailedDataEventAlways.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDetailedDataEventAlways.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDetailedDataEventAlways.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.chkDetailedDataEventAlways, "When this box is checked, the DataEventEnabled " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "property will be set to tru" & _
				"e when a data event is received.")
		Me.chkDetailedDataEventAlways.Location = New System.Drawing.Point(0, 68)
		Me.chkDetailedDataEventAlways.Name = "chkDetailedDataEventAlways"
		Me.chkDetailedDataEventAlways.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.chkDetailedDataEventAlways, True)
		Me.chkDetailedDataEventAlways.Size = New System.Drawing.Size(200, 20)
		Me.chkDetailedDataEventAlways.TabIndex = 65
		Me.chkDetailedDataEventAlways.Tag = "Always Enable Data Event"
		Me.chkDetailedDataEventAlways.Text = "Always Enable Data Event"
		Me.uxToolTip.SetToolTip(Me.chkDetailedDataEventAlways, "When this box is checked, the DataEventEnabled " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "property will be set to tru" & _
				"e when a data event is received.")
		Me.chkDetailedDataEventAlways.UseVisualStyleBackColor = False
		Me.chkDetailedDataEvent.BackColor = System.Drawing.SystemColors.Control
		Me.chkDetailedDataEvent.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDetailedDataEvent.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDetailedDataEvent.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.chkDetailedDataEvent, "This box will control the firing of a data event.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No data events from" & _
				" a scanner will be fired " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unless this box is checked.")
		Me.chkDetailedDataEvent.Location = New System.Drawing.Point(0, 40)
		Me.chkDetailedDataEvent.Name = "chkDetailedDataEvent"
		Me.chkDetailedDataEvent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.chkDetailedDataEvent, True)
		Me.chkDetailedDataEvent.Size = New System.Drawing.Size(200, 20)
		Me.chkDetailedDataEvent.TabIndex = 64
		Me.chkDetailedDataEvent.Tag = "Data Event Enabled"
		Me.chkDetailedDataEvent.Text = "Data Event Enabled"
		Me.uxToolTip.SetToolTip(Me.chkDetailedDataEvent, "This box will control the firing of a data event.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No data events from" & _
				" a scanner will be fired " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unless this box is checked.")
		Me.chkDetailedDataEvent.UseVisualStyleBackColor = False
		Me.lblDetailedScanDataASCII.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedScanDataASCII.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedScanDataASCII.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedScanDataASCII.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedScanDataASCII, "This shows the last scan barcode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decoded by used device and conve" & _
				"rted")
		Me.lblDetailedScanDataASCII.Location = New System.Drawing.Point(348, 124)
		Me.lblDetailedScanDataASCII.Name = "lblDetailedScanDataASCII"
		Me.lblDetailedScanDataASCII.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedScanDataASCII, True)
		Me.lblDetailedScanDataASCII.Size = New System.Drawing.Size(376, 24)
		Me.lblDetailedScanDataASCII.TabIndex = 151
		Me.lblDetailedScanDataASCII.Tag = "Scan Data (ASCII)"
		Me.lblDetailedScanDataASCII.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblDetailedScanDataASCII, "This shows the last scan barcode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decoded by used device and conve" & _
				"rted")
		Me.lblDetailedScanData.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedScanData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedScanData.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedScanData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedScanData, "This shows the last scan barcode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decoded by used device")
		Me.lblDetailedScanData.Location = New System.Drawing.Point(348, 68)
		Me.lblDetailedScanData.Name = "lblDetailedScanData"
		Me.lblDetailedScanData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedScanData, True)
		Me.lblDetailedScanData.Size = New System.Drawing.Size(376, 24)
		Me.lblDetailedScanData.TabIndex = 101
		Me.lblDetailedScanData.Tag = "Scan Data"
		Me.lblDetailedScanData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblDetailedScanData, "This shows the last scan barcode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decoded by used device")
		Me.lblDetailedScanDataType.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedScanDataType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedScanDataType.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedScanDataType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedScanDataType, "This shows the type of last scan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "barcode decoded by used device")
		Me.lblDetailedScanDataType.Location = New System.Drawing.Point(348, 40)
		Me.lblDetailedScanDataType.Name = "lblDetailedScanDataType"
		Me.lblDetailedScanDataType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedScanDataType, True)
		Me.lblDetailedScanDataType.Size = New System.Drawing.Size(376, 24)
		Me.lblDetailedScanDataType.TabIndex = 99
		Me.lblDetailedScanDataType.Tag = "Scan Data Type"
		Me.lblDetailedScanDataType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblDetailedScanDataType, "This shows the type of last scan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "barcode decoded by used device")
		Me.lblDetailedScanDataCount.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedScanDataCount.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedScanDataCount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedScanDataCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedScanDataCount, "This shows the number of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "scans enqueued so far")
		Me.lblDetailedScanDataCount.Location = New System.Drawing.Point(348, 12)
		Me.lblDetailedScanDataCount.Name = "lblDetailedScanDataCount"
		Me.lblDetailedScanDataCount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedScanDataCount, True)
		Me.lblDetailedScanDataCount.Size = New System.Drawing.Size(376, 24)
		Me.lblDetailedScanDataCount.TabIndex = 98
		Me.lblDetailedScanDataCount.Tag = "Data Count"
		Me.lblDetailedScanDataCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblDetailedScanDataCount, "This shows the number of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "scans enqueued so far")
		Me.chkDetailedAsyncScale.BackColor = System.Drawing.SystemColors.Control
		Me.chkDetailedAsyncScale.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDetailedAsyncScale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDetailedAsyncScale.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.chkDetailedAsyncScale, resources.GetString("chkDetailedAsyncScale.HelpString"))
		Me.chkDetailedAsyncScale.Location = New System.Drawing.Point(0, 68)
		Me.chkDetailedAsyncScale.Name = "chkDetailedAsyncScale"
		Me.chkDetailedAsyncScale.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.chkDetailedAsyncScale, True)
		Me.chkDetailedAsyncScale.Size = New System.Drawing.Size(160, 20)
		Me.chkDetailedAsyncScale.TabIndex = 70
		Me.chkDetailedAsyncScale.Tag = "Asynchronous Mode"
		Me.chkDetailedAsyncScale.Text = "Async Mode"
		Me.uxToolTip.SetToolTip(Me.chkDetailedAsyncScale, resources.GetString("chkDetailedAsyncScale.ToolTip"))
		Me.chkDetailedAsyncScale.UseVisualStyleBackColor = False
		Me.cmdDetailedZeroScale.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedZeroScale.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedZeroScale.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdDetailedZeroScale.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedZeroScale, "This button will invoke the OPOS ZeroScale method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will zero" & _
				" a scale. Note that zero scale will " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "work if only for weight less" & _
				" than 0.6 lb (0.27 kg)")
		Me.cmdDetailedZeroScale.Image = CType(resources.GetObject("cmdDetailedZeroScale.Image"), System.Drawing.Image)
		Me.cmdDetailedZeroScale.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedZeroScale.Location = New System.Drawing.Point(4, 4)
		Me.cmdDetailedZeroScale.Name = "cmdDetailedZeroScale"
		Me.cmdDetailedZeroScale.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedZeroScale, True)
		Me.cmdDetailedZeroScale.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedZeroScale.TabIndex = 69
		Me.cmdDetailedZeroScale.Tag = "Zero Scale"
		Me.cmdDetailedZeroScale.Text = "Zero  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scale  "
		Me.cmdDetailedZeroScale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedZeroScale, "This button will invoke the OPOS ZeroScale method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will zero" & _
				" a scale. Note that zero scale will " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "work if only for weight less" & _
				" than 0.6 lb (0.27 kg)")
		Me.cmdDetailedZeroScale.UseVisualStyleBackColor = False
		Me.cmdDetailedScaleWeight.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDetailedScaleWeight.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdDetailedScaleWeight.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdDetailedScaleWeight.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpProvider.SetHelpString(Me.cmdDetailedScaleWeight, "This button will invoke the OPOS ReadWeight method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will att" & _
				"empt to retrieve a weight from a scale.")
		Me.cmdDetailedScaleWeight.Image = CType(resources.GetObject("cmdDetailedScaleWeight.Image"), System.Drawing.Image)
		Me.cmdDetailedScaleWeight.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdDetailedScaleWeight.Location = New System.Drawing.Point(116, 4)
		Me.cmdDetailedScaleWeight.Name = "cmdDetailedScaleWeight"
		Me.cmdDetailedScaleWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.cmdDetailedScaleWeight, True)
		Me.cmdDetailedScaleWeight.Size = New System.Drawing.Size(108, 52)
		Me.cmdDetailedScaleWeight.TabIndex = 67
		Me.cmdDetailedScaleWeight.Tag = "Read Weight"
		Me.cmdDetailedScaleWeight.Text = "Read " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weight "
		Me.cmdDetailedScaleWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.uxToolTip.SetToolTip(Me.cmdDetailedScaleWeight, "This button will invoke the OPOS ReadWeight method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will att" & _
				"empt to retrieve a weight from a scale.")
		Me.cmdDetailedScaleWeight.UseVisualStyleBackColor = False
		Me.lblDetailedMaxWeight.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetailedMaxWeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetailedMaxWeight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailedMaxWeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.HelpProvider.SetHelpString(Me.lblDetailedMaxWeight, "This is the maximum weight that scale device can read")
		Me.lblDetailedMaxWeight.Location = New System.Drawing.Point(372, 40)
		Me.lblDetailedMaxWeight.Name = "lblDetailedMaxWeight"
		Me.lblDetailedMaxWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpProvider.SetShowHelp(Me.lblDetailedMaxWeight, True)
	End Sub
End Class
