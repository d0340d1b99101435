Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeTestTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.btnExistingDelete.TextShow = True
        Me.btnExistingDelete.TextString = "Delete "
        Me.uxToolTip.SetToolTip(Me.btnExistingDelete, "Clicking this button will remove the selected " & vbCrLf & "OPOS profile from the computer." & vbCrLf)
        Me.btnExistingDelete.ToolTipText = "Clicking this button will remove the selected " & vbCrLf & "OPOS profile from the computer."
        Me.btnExistingProgram.BoarderColor = System.Drawing.Color.Black
        Me.btnExistingProgram.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnExistingProgram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExistingProgram.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnExistingProgram.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnExistingProgram.GradientTopColor = System.Drawing.Color.White
        Me.btnExistingProgram.HighlightColor = System.Drawing.Color.Blue
        Me.btnExistingProgram.Image = CType(resources.GetObject("btnExistingProgram.Image"), System.Drawing.Image)
        Me.btnExistingProgram.ImageAlpha = 100
        Me.btnExistingProgram.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnExistingProgram.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnExistingProgram.ImageScale = True
        Me.btnExistingProgram.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnExistingProgram.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnExistingProgram.Location = New System.Drawing.Point(4, 4)
        Me.btnExistingProgram.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.btnExistingProgram.Name = "btnExistingProgram"
        Me.btnExistingProgram.Size = New System.Drawing.Size(112, 56)
        Me.btnExistingProgram.TabIndex = 3
        Me.btnExistingProgram.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnExistingProgram.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExistingProgram.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExistingProgram.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnExistingProgram.TextPosition = OposAdmin.TextPosition.Right
        Me.btnExistingProgram.TextShow = True
        Me.btnExistingProgram.TextString = "Program"
        Me.uxToolTip.SetToolTip(Me.btnExistingProgram, "Clicking this button will attempt to reconfigure " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected device to work" & _
                " with the Honeywell OPOS driver." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnExistingProgram.ToolTipText = "Clicking this button will attempt to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reconfigure the selected device to work " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the Honeywell OP" & _
                "OS driver."
        Me.pnlProfileModControlsOld.Controls.Add(Me.cmdExistingProgram)
        Me.pnlProfileModControlsOld.Controls.Add(Me.cmdExistingSave)
        Me.pnlProfileModControlsOld.Controls.Add(Me.cmdExistingDelete)
        Me.pnlProfileModControlsOld.Location = New System.Drawing.Point(328, 280)
        Me.pnlProfileModControlsOld.Name = "pnlProfileModControlsOld"
        Me.pnlProfileModControlsOld.Size = New System.Drawing.Size(352, 60)
        Me.pnlProfileModControlsOld.TabIndex = 147
        Me.pnlProfileModControlsOld.Visible = False
        Me.cmdExistingSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExistingSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdExistingSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExistingSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider.SetHelpString(Me.cmdExistingSave, "This button will attempt to save the settings to the registry.  ")
        Me.cmdExistingSave.Image = CType(resources.GetObject("cmdExistingSave.Image"), System.Drawing.Image)
        Me.cmdExistingSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExistingSave.Location = New System.Drawing.Point(236, 4)
        Me.cmdExistingSave.Name = "cmdExistingSave"
        Me.cmdExistingSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me.cmdExistingSave, True)
        Me.cmdExistingSave.Size = New System.Drawing.Size(112, 52)
        Me.cmdExistingSave.TabIndex = 146
        Me.cmdExistingSave.Tag = "Save"
        Me.cmdExistingSave.Text = "&Save   "
        Me.cmdExistingSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uxToolTip.SetToolTip(Me.cmdExistingSave, "This button will attempt to save the settings to the registry.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No changes will be stored unt" & _
                "il you click this button.")
        Me.cmdExistingSave.UseVisualStyleBackColor = False
        Me.uxTabPageSimpleTest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxTabPageSimpleTest.Controls.Add(Me.uxGrboxOption_2)
        Me.uxTabPageSimpleTest.ImageIndex = 3
        Me.uxTabPageSimpleTest.Location = New System.Drawing.Point(4, 52)
        Me.uxTabPageSimpleTest.Name = "uxTabPageSimpleTest"
        Me.uxTabPageSimpleTest.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageSimpleTest.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.uxTabPageSimpleTest.Size = New System.Drawing.Size(755, 372)
        Me.uxTabPageSimpleTest.TabIndex = 2
        Me.uxTabPageSimpleTest.Tag = "Simple Test"
        Me.uxTabPageSimpleTest.Text = "    Simple Test       "
        Me.uxToolTip.SetToolTip(Me.uxTabPageSimpleTest, "33")
        Me.uxTabPageSimpleTest.ToolTipText = "3"
        Me.uxTabPageSimpleTest.UseVisualStyleBackColor = True
        Me.uxGrboxOption_2.BackColor = System.Drawing.SystemColors.Control
        Me.uxGrboxOption_2.Controls.Add(Me.SimpleScan)
        Me.uxGrboxOption_2.Controls.Add(Me.SimpleScale)
        Me.uxGrboxOption_2.Controls.Add(Me.pnlScannerSimpleTest1)
        Me.uxGrboxOption_2.Controls.Add(Me.pnlScannerSimpleTest2)
        Me.uxGrboxOption_2.Controls.Add(Me.Label3)
        Me.uxGrboxOption_2.Controls.Add(Me._lstSimpleDeviceName_1)
        Me.uxGrboxOption_2.Controls.Add(Me._lstSimpleDeviceName_0)
        Me.uxGrboxOption_2.Controls.Add(Me.lblSimpleZeroWeightNotice)
        Me.uxGrboxOption_2.Controls.Add(Me._Label_17)
        Me.uxGrboxOption_2.Controls.Add(Me._Label_2)
        Me.uxGrboxOption_2.Controls.Add(Me.lblSimpleDataType)
        Me.uxGrboxOption_2.Controls.Add(Me._Label_6)
        Me.uxGrboxOption_2.Controls.Add(Me.lblSimpleScanData)
        Me.uxGrboxOption_2.Controls.Add(Me._Label_5)
        Me.uxGrboxOption_2.Controls.Add(Me._Label_3)
        Me.uxGrboxOption_2.Controls.Add(Me.lblSimpleScaleWeight)
        Me.uxGrboxOption_2.Controls.Add(Me.pnlScaleSimpleTest1)
        Me.uxGrboxOption_2.Controls.Add(Me.pnlScaleSimpleTest2)
        Me.uxGrboxOption_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxGrboxOption_2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxGrboxOption_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOption.SetIndex(Me.uxGrboxOption_2, CType(2, Short))
        Me.uxGrboxOption_2.Location = New System.Drawing.Point(3, 3)
        Me.uxGrboxOption_2.Name = "uxGrboxOption_2"
        Me.uxGrboxOption_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxGrboxOption_2.Size = New System.Drawing.Size(747, 364)
        Me.uxGrboxOption_2.TabIndex = 74
        Me.uxGrboxOption_2.TabStop = False
        Me.uxGrboxOption_2.Text = "Simple Test"
        Me.SimpleScan.Enabled = True
        Me.SimpleScan.Location = New System.Drawing.Point(444, 335)
        Me.SimpleScan.Name = "SimpleScan"
        Me.SimpleScan.OcxState = CType(resources.GetObject("SimpleScan.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SimpleScan.Size = New System.Drawing.Size(192, 192)
        Me.SimpleScan.TabIndex = 164
        Me.SimpleScale.Enabled = True
        Me.SimpleScale.Location = New System.Drawing.Point(235, 312)
        Me.SimpleScale.Name = "SimpleScale"
        Me.SimpleScale.OcxState = CType(resources.GetObject("SimpleScale.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SimpleScale.Size = New System.Drawing.Size(192, 192)
        Me.SimpleScale.TabIndex = 163
        Me.pnlScannerSimpleTest1.Controls.Add(Me.btnStartSimpleScanner)
        Me.pnlScannerSimpleTest1.Controls.Add(Me.btnStopSimpleScanner)
        Me.pnlScannerSimpleTest1.Location = New System.Drawing.Point(192, 24)
        Me.pnlScannerSimpleTest1.Name = "pnlScannerSimpleTest1"
        Me.pnlScannerSimpleTest1.Size = New System.Drawing.Size(268, 56)
        Me.pnlScannerSimpleTest1.TabIndex = 162
        Me.btnStartSimpleScanner.BoarderColor = System.Drawing.Color.Black
        Me.btnStartSimpleScanner.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnStartSimpleScanner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartSimpleScanner.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnStartSimpleScanner.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnStartSimpleScanner.GradientTopColor = System.Drawing.Color.White
        Me.btnStartSimpleScanner.HighlightColor = System.Drawing.Color.Blue
        Me.btnStartSimpleScanner.Image = CType(resources.GetObject("btnStartSimpleScanner.Image"), System.Drawing.Image)
        Me.btnStartSimpleScanner.ImageAlpha = 100
        Me.btnStartSimpleScanner.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnStartSimpleScanner.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnStartSimpleScanner.ImageScale = True
        Me.btnStartSimpleScanner.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnStartSimpleScanner.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnStartSimpleScanner.Location = New System.Drawing.Point(4, 4)
        Me.btnStartSimpleScanner.Margin = New System.Windows.Forms.Padding(9, 6, 9, 6)
        Me.btnStartSimpleScanner.Name = "btnStartSimpleScanner"
        Me.btnStartSimpleScanner.Size = New System.Drawing.Size(128, 52)
        Me.btnStartSimpleScanner.TabIndex = 155
        Me.btnStartSimpleScanner.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnStartSimpleScanner.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartSimpleScanner.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnStartSimpleScanner.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnStartSimpleScanner.TextPosition = OposAdmin.TextPosition.Right
        Me.btnStartSimpleScanner.TextShow = True
        Me.btnStartSimpleScanner.TextString = "Begin Test"
        Me.uxToolTip.SetToolTip(Me.btnStartSimpleScanner, "This button will begin a simple test of the selected device. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple test will enable" & _
                " a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it is received by the serv" & _
                "ice object." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnStartSimpleScanner.ToolTipText = "This button will begin a simple test of the selected device. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple test will enable" & _
                " a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it is received by the serv" & _
                "ice object."
        Me.btnStopSimpleScanner.BoarderColor = System.Drawing.Color.Black
        Me.btnStopSimpleScanner.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnStopSimpleScanner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopSimpleScanner.Enabled = False
        Me.btnStopSimpleScanner.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnStopSimpleScanner.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnStopSimpleScanner.GradientTopColor = System.Drawing.Color.White
        Me.btnStopSimpleScanner.HighlightColor = System.Drawing.Color.Blue
        Me.btnStopSimpleScanner.Image = CType(resources.GetObject("btnStopSimpleScanner.Image"), System.Drawing.Image)
        Me.btnStopSimpleScanner.ImageAlpha = 100
        Me.btnStopSimpleScanner.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnStopSimpleScanner.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnStopSimpleScanner.ImageScale = True
        Me.btnStopSimpleScanner.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnStopSimpleScanner.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnStopSimpleScanner.Location = New System.Drawing.Point(136, 4)
        Me.btnStopSimpleScanner.Margin = New System.Windows.Forms.Padding(14, 7, 14, 7)
        Me.btnStopSimpleScanner.Name = "btnStopSimpleScanner"
        Me.btnStopSimpleScanner.Size = New System.Drawing.Size(128, 52)
        Me.btnStopSimpleScanner.TabIndex = 156
        Me.btnStopSimpleScanner.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnStopSimpleScanner.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStopSimpleScanner.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnStopSimpleScanner.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnStopSimpleScanner.TextPosition = OposAdmin.TextPosition.Right
        Me.btnStopSimpleScanner.TextShow = True
        Me.btnStopSimpleScanner.TextString = "End Test  "
        Me.uxToolTip.SetToolTip(Me.btnStopSimpleScanner, "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pressed, th" & _
                "e device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be received f" & _
                "rom the device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnStopSimpleScanner.ToolTipText = "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pressed, th" & _
                "e device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be received f" & _
                "rom the device."
        Me.pnlScannerSimpleTest2.Controls.Add(Me.cmdSimpleScannerBegin)
        Me.pnlScannerSimpleTest2.Controls.Add(Me.cmdSimpleScannerEnd)
        Me.pnlScannerSimpleTest2.Location = New System.Drawing.Point(192, 24)
        Me.pnlScannerSimpleTest2.Name = "pnlScannerSimpleTest2"
        Me.pnlScannerSimpleTest2.Size = New System.Drawing.Size(268, 56)
        Me.pnlScannerSimpleTest2.TabIndex = 161
        Me.pnlScannerSimpleTest2.Visible = False
        Me.Label3.BackColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(4, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(738, 1)
        Me.Label3.TabIndex = 154
        Me.lblSimpleZeroWeightNotice.BackColor = System.Drawing.SystemColors.Control
        Me.lblSimpleZeroWeightNotice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSimpleZeroWeightNotice.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimpleZeroWeightNotice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSimpleZeroWeightNotice.Location = New System.Drawing.Point(8, 248)
        Me.lblSimpleZeroWeightNotice.Name = "lblSimpleZeroWeightNotice"
        Me.lblSimpleZeroWeightNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSimpleZeroWeightNotice.Size = New System.Drawing.Size(596, 41)
        Me.lblSimpleZeroWeightNotice.TabIndex = 152
        Me.lblSimpleZeroWeightNotice.Tag = "Zero Weight Notice"
        Me.lblSimpleZeroWeightNotice.Text = "Note, Zero (0) Weight responses are currently prohibited for Single-Cable Scale b" & _
            "y the value of Global Configuration setting Zero Weight Suppression (Single-Cabl" & _
            "e Scale)."
        Me.lblSimpleZeroWeightNotice.Visible = False
        Me._Label_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_17, CType(17, Short))
        Me._Label_17.Location = New System.Drawing.Point(8, 164)
        Me._Label_17.Name = "_Label_17"
        Me._Label_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_17.Size = New System.Drawing.Size(176, 20)
        Me._Label_17.TabIndex = 38
        Me._Label_17.Tag = "Scale Name"
        Me._Label_17.Text = "Sc&ale Name:"
        Me._Label_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_2, CType(2, Short))
        Me._Label_2.Location = New System.Drawing.Point(8, 220)
        Me._Label_2.Name = "_Label_2"
        Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_2.Size = New System.Drawing.Size(176, 20)
        Me._Label_2.TabIndex = 81
        Me._Label_2.Text = "Scale Weight:"
        Me._Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_6, CType(6, Short))
        Me._Label_6.Location = New System.Drawing.Point(8, 112)
        Me._Label_6.Name = "_Label_6"
        Me._Label_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_6.Size = New System.Drawing.Size(176, 20)
        Me._Label_6.TabIndex = 78
        Me._Label_6.Text = "Scan data type:"
        Me._Label_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_5, CType(5, Short))
        Me._Label_5.Location = New System.Drawing.Point(8, 84)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(176, 20)
        Me._Label_5.TabIndex = 76
        Me._Label_5.Text = "Scan data:"
        Me._Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_3, CType(3, Short))
        Me._Label_3.Location = New System.Drawing.Point(8, 26)
        Me._Label_3.Name = "_Label_3"
        Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_3.Size = New System.Drawing.Size(176, 20)
        Me._Label_3.TabIndex = 32
        Me._Label_3.Text = "&Scanner Name:"
        Me._Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlScaleSimpleTest1.Controls.Add(Me.btnStartSimpleScale)
        Me.pnlScaleSimpleTest1.Controls.Add(Me.btnStopSimpleScale)
        Me.pnlScaleSimpleTest1.Location = New System.Drawing.Point(192, 160)
        Me.pnlScaleSimpleTest1.Name = "pnlScaleSimpleTest1"
        Me.pnlScaleSimpleTest1.Size = New System.Drawing.Size(268, 56)
        Me.pnlScaleSimpleTest1.TabIndex = 160
        Me.btnStartSimpleScale.BoarderColor = System.Drawing.Color.Black
        Me.btnStartSimpleScale.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnStartSimpleScale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartSimpleScale.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnStartSimpleScale.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnStartSimpleScale.GradientTopColor = System.Drawing.Color.White
        Me.btnStartSimpleScale.HighlightColor = System.Drawing.Color.Blue
        Me.btnStartSimpleScale.Image = CType(resources.GetObject("btnStartSimpleScale.Image"), System.Drawing.Image)
        Me.btnStartSimpleScale.ImageAlpha = 100
        Me.btnStartSimpleScale.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnStartSimpleScale.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnStartSimpleScale.ImageScale = True
        Me.btnStartSimpleScale.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnStartSimpleScale.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnStartSimpleScale.Location = New System.Drawing.Point(4, 4)
        Me.btnStartSimpleScale.Margin = New System.Windows.Forms.Padding(14, 7, 14, 7)
        Me.btnStartSimpleScale.Name = "btnStartSimpleScale"
        Me.btnStartSimpleScale.Size = New System.Drawing.Size(128, 52)
        Me.btnStartSimpleScale.TabIndex = 157
        Me.btnStartSimpleScale.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnStartSimpleScale.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartSimpleScale.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnStartSimpleScale.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnStartSimpleScale.TextPosition = OposAdmin.TextPosition.Right
        Me.btnStartSimpleScale.TextShow = True
        Me.btnStartSimpleScale.TextString = "Begin Test"
        Me.uxToolTip.SetToolTip(Me.btnStartSimpleScale, "This button will begin a simple test of the selected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple test will enable" & _
                " a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it is received by the serv" & _
                "ice object." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnStartSimpleScale.ToolTipText = "This button will begin a simple test of the selected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A simple test will enable" & _
                " a device and allow it to display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data as it is received by the serv" & _
                "ice object."
        Me.btnStopSimpleScale.BoarderColor = System.Drawing.Color.Black
        Me.btnStopSimpleScale.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnStopSimpleScale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopSimpleScale.Enabled = False
        Me.btnStopSimpleScale.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnStopSimpleScale.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnStopSimpleScale.GradientTopColor = System.Drawing.Color.White
        Me.btnStopSimpleScale.HighlightColor = System.Drawing.Color.Blue
        Me.btnStopSimpleScale.Image = CType(resources.GetObject("btnStopSimpleScale.Image"), System.Drawing.Image)
        Me.btnStopSimpleScale.ImageAlpha = 100
        Me.btnStopSimpleScale.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnStopSimpleScale.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnStopSimpleScale.ImageScale = True
        Me.btnStopSimpleScale.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnStopSimpleScale.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnStopSimpleScale.Location = New System.Drawing.Point(136, 4)
        Me.btnStopSimpleScale.Margin = New System.Windows.Forms.Padding(14, 7, 14, 7)
        Me.btnStopSimpleScale.Name = "btnStopSimpleScale"
        Me.btnStopSimpleScale.Size = New System.Drawing.Size(128, 52)
        Me.btnStopSimpleScale.TabIndex = 158
        Me.btnStopSimpleScale.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnStopSimpleScale.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStopSimpleScale.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnStopSimpleScale.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnStopSimpleScale.TextPosition = OposAdmin.TextPosition.Right
        Me.btnStopSimpleScale.TextShow = True
        Me.btnStopSimpleScale.TextString = "End Test  "
        Me.uxToolTip.SetToolTip(Me.btnStopSimpleScale, "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pressed, th" & _
                "e device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be received f" & _
                "rom the device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnStopSimpleScale.ToolTipText = "This button will end the simple test for a device.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When this button is pressed, th" & _
                "e device will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disabled and no more data will be received f" & _
                "rom the device."
        Me.pnlScaleSimpleTest2.Controls.Add(Me.cmdSimpleScaleBegin)
        Me.pnlScaleSimpleTest2.Controls.Add(Me.cmdSimpleScaleEnd)
        Me.pnlScaleSimpleTest2.Location = New System.Drawing.Point(192, 160)
        Me.pnlScaleSimpleTest2.Name = "pnlScaleSimpleTest2"
        Me.pnlScaleSimpleTest2.Size = New System.Drawing.Size(272, 56)
        Me.pnlScaleSimpleTest2.TabIndex = 159
        Me.pnlScaleSimpleTest2.Visible = False
        Me.uxTabPageDetailedTest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxTabPageDetailedTest.Controls.Add(Me.uxGrboxOption_3)
        Me.uxTabPageDetailedTest.ImageIndex = 4
        Me.uxTabPageDetailedTest.Location = New System.Drawing.Point(4, 52)
        Me.uxTabPageDetailedTest.Name = "uxTabPageDetailedTest"
        Me.uxTabPageDetailedTest.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageDetailedTest.Size = New System.Drawing.Size(755, 372)
        Me.uxTabPageDetailedTest.TabIndex = 3
        Me.uxTabPageDetailedTest.Tag = "Detailed Test"
        Me.uxTabPageDetailedTest.Text = "    Detailed Test     "
        Me.uxTabPageDetailedTest.ToolTipText = "4"
        Me.uxTabPageDetailedTest.UseVisualStyleBackColor = True
        Me.uxGrboxOption_3.BackColor = System.Drawing.SystemColors.Control
        Me.uxGrboxOption_3.Controls.Add(Me.chkDetailedAutoDisable)
        Me.uxGrboxOption_3.Controls.Add(Me.chkDetailedFreezeEvents)
        Me.uxGrboxOption_3.Controls.Add(Me._Label_59)
        Me.uxGrboxOption_3.Controls.Add(Me.lblDetailedResultCode)
        Me.uxGrboxOption_3.Controls.Add(Me.lblDetailedState)
        Me.uxGrboxOption_3.Controls.Add(Me._Label_39)
        Me.uxGrboxOption_3.Controls.Add(Me._Label_38)
        Me.uxGrboxOption_3.Controls.Add(Me._Label_31)
        Me.uxGrboxOption_3.Controls.Add(Me._Label_30)
        Me.uxGrboxOption_3.Controls.Add(Me._lstDetailedDeviceName_0)
        Me.uxGrboxOption_3.Controls.Add(Me._lstDetailedDeviceName_1)
        Me.uxGrboxOption_3.Controls.Add(Me.lstDetailedDeviceType)
        Me.uxGrboxOption_3.Controls.Add(Me._fraDetailedDeviceSpecific_1)
        Me.uxGrboxOption_3.Controls.Add(Me._fraDetailedDeviceSpecific_0)
        Me.uxGrboxOption_3.Controls.Add(Me.pnlDetailedTest2)
        Me.uxGrboxOption_3.Controls.Add(Me.pnlDetailedTest1)
        Me.uxGrboxOption_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxGrboxOption_3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxGrboxOption_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOption.SetIndex(Me.uxGrboxOption_3, CType(3, Short))
        Me.uxGrboxOption_3.Location = New System.Drawing.Point(3, 3)
        Me.uxGrboxOption_3.Name = "uxGrboxOption_3"
        Me.uxGrboxOption_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxGrboxOption_3.Size = New System.Drawing.Size(747, 364)
        Me.uxGrboxOption_3.TabIndex = 75
        Me.uxGrboxOption_3.TabStop = False
        Me.uxGrboxOption_3.Text = "Detailed Test"
        Me._Label_59.BackColor = System.Drawing.SystemColors.Control
        Me._Label_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_59.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_59, CType(59, Short))
        Me._Label_59.Location = New System.Drawing.Point(618, 104)
        Me._Label_59.Name = "_Label_59"
        Me._Label_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_59.Size = New System.Drawing.Size(140, 20)
        Me._Label_59.TabIndex = 149
        Me._Label_59.Text = "Retrieve Statistics"
        Me._Label_59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_59.Visible = False
        Me._Label_39.BackColor = System.Drawing.SystemColors.Control
        Me._Label_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_39.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_39, CType(39, Short))
        Me._Label_39.Location = New System.Drawing.Point(348, 56)
        Me._Label_39.Name = "_Label_39"
        Me._Label_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_39.Size = New System.Drawing.Size(92, 20)
        Me._Label_39.TabIndex = 89
        Me._Label_39.Tag = "State"
        Me._Label_39.Text = "State:"
        Me._Label_39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_38.BackColor = System.Drawing.SystemColors.Control
        Me._Label_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_38.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_38, CType(38, Short))
        Me._Label_38.Location = New System.Drawing.Point(348, 28)
        Me._Label_38.Name = "_Label_38"
        Me._Label_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_38.Size = New System.Drawing.Size(92, 20)
        Me._Label_38.TabIndex = 88
        Me._Label_38.Tag = "Result Code"
        Me._Label_38.Text = "Result Code:"
        Me._Label_38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_31.BackColor = System.Drawing.SystemColors.Control
        Me._Label_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_31, CType(31, Short))
        Me._Label_31.Location = New System.Drawing.Point(8, 26)
        Me._Label_31.Name = "_Label_31"
        Me._Label_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_31.Size = New System.Drawing.Size(108, 20)
        Me._Label_31.TabIndex = 87
        Me._Label_31.Tag = "Device Class"
        Me._Label_31.Text = "Device Class:"
        Me._Label_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_30.BackColor = System.Drawing.SystemColors.Control
        Me._Label_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_30, CType(30, Short))
        Me._Label_30.Location = New System.Drawing.Point(8, 58)
        Me._Label_30.Name = "_Label_30"
        Me._Label_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_30.Size = New System.Drawing.Size(104, 20)
        Me._Label_30.TabIndex = 86
        Me._Label_30.Tag = "Profile Name"
        Me._Label_30.Text = "Profile Name:"
        Me._Label_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._lstDetailedDeviceName_1.BackColor = System.Drawing.SystemColors.Window
        Me._lstDetailedDeviceName_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstDetailedDeviceName_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._lstDetailedDeviceName_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstDetailedDeviceName_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDetailedDeviceName.SetIndex(Me._lstDetailedDeviceName_1, CType(1, Short))
        Me._lstDetailedDeviceName_1.Location = New System.Drawing.Point(120, 56)
        Me._lstDetailedDeviceName_1.Name = "_lstDetailedDeviceName_1"
        Me._lstDetailedDeviceName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstDetailedDeviceName_1.Size = New System.Drawing.Size(220, 24)
        Me._lstDetailedDeviceName_1.TabIndex = 45
        Me._fraDetailedDeviceSpecific_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.chkDetailedStatusNotify)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.DetailScan)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.pnlDetailedTest4)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.DetailScale)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.chkDetailedAsyncScale)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.lblDetailZeroWeightNotice)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.lblDetailedMaxWeight)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me._Label_49)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.lblDetailedWeightData)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me._Label_48)
        Me._fraDetailedDeviceSpecific_1.Controls.Add(Me.pnlDetailedTest3)
        Me._fraDetailedDeviceSpecific_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDetailedDeviceSpecific_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDetailedDeviceSpecific_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDetailedDeviceSpecific.SetIndex(Me._fraDetailedDeviceSpecific_1, CType(1, Short))
        Me._fraDetailedDeviceSpecific_1.Location = New System.Drawing.Point(8, 200)
        Me._fraDetailedDeviceSpecific_1.Name = "_fraDetailedDeviceSpecific_1"
        Me._fraDetailedDeviceSpecific_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDetailedDeviceSpecific_1.Size = New System.Drawing.Size(732, 163)
        Me._fraDetailedDeviceSpecific_1.TabIndex = 93
        Me._fraDetailedDeviceSpecific_1.Text = "Scale"
        Me.chkDetailedStatusNotify.AutoSize = True
        Me.HelpProvider.SetHelpString(Me.chkDetailedStatusNotify, "When Status Notify is checked, the control will send notification of the scale's " & _
                "weight change. ")
        Me.chkDetailedStatusNotify.Location = New System.Drawing.Point(0, 139)
        Me.chkDetailedStatusNotify.Name = "chkDetailedStatusNotify"
        Me.HelpProvider.SetShowHelp(Me.chkDetailedStatusNotify, True)
        Me.chkDetailedStatusNotify.Size = New System.Drawing.Size(115, 20)
        Me.chkDetailedStatusNotify.TabIndex = 164
        Me.chkDetailedStatusNotify.Text = "Status Notify"
        Me.uxToolTip.SetToolTip(Me.chkDetailedStatusNotify, "When Status Notify is checked, the control will send notification of the scale's " & _
                "weight change. ")
        Me.chkDetailedStatusNotify.UseVisualStyleBackColor = True
        Me.DetailScan.Enabled = True
        Me.DetailScan.Location = New System.Drawing.Point(574, 114)
        Me.DetailScan.Name = "DetailScan"
        Me.DetailScan.OcxState = CType(resources.GetObject("DetailScan.OcxState"), System.Windows.Forms.AxHost.State)
        Me.DetailScan.Size = New System.Drawing.Size(192, 192)
        Me.DetailScan.TabIndex = 163
        Me.pnlDetailedTest4.Controls.Add(Me.btnDetailedScaleWeight)
        Me.pnlDetailedTest4.Controls.Add(Me.btnDetailedZeroScale)
        Me.pnlDetailedTest4.Location = New System.Drawing.Point(-4, 4)
        Me.pnlDetailedTest4.Name = "pnlDetailedTest4"
        Me.pnlDetailedTest4.Size = New System.Drawing.Size(232, 64)
        Me.pnlDetailedTest4.TabIndex = 163
        Me.btnDetailedScaleWeight.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedScaleWeight.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedScaleWeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedScaleWeight.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedScaleWeight.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedScaleWeight.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedScaleWeight.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedScaleWeight.Image = CType(resources.GetObject("btnDetailedScaleWeight.Image"), System.Drawing.Image)
        Me.btnDetailedScaleWeight.ImageAlpha = 100
        Me.btnDetailedScaleWeight.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedScaleWeight.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedScaleWeight.ImageScale = True
        Me.btnDetailedScaleWeight.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedScaleWeight.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedScaleWeight.Location = New System.Drawing.Point(116, 4)
        Me.btnDetailedScaleWeight.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.btnDetailedScaleWeight.Name = "btnDetailedScaleWeight"
        Me.btnDetailedScaleWeight.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedScaleWeight.TabIndex = 7
        Me.btnDetailedScaleWeight.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedScaleWeight.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedScaleWeight.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedScaleWeight.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedScaleWeight.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedScaleWeight.TextShow = True
        Me.btnDetailedScaleWeight.TextString = "Read Weight"
        Me.btnDetailedScaleWeight.ToolTipText = "This button will invoke the OPOS ReadWeight method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will attempt to" & _
                " retrieve a weight from a scale."
        Me.btnDetailedZeroScale.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedZeroScale.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedZeroScale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedZeroScale.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedZeroScale.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedZeroScale.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedZeroScale.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedZeroScale.Image = CType(resources.GetObject("btnDetailedZeroScale.Image"), System.Drawing.Image)
        Me.btnDetailedZeroScale.ImageAlpha = 100
        Me.btnDetailedZeroScale.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedZeroScale.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedZeroScale.ImageScale = True
        Me.btnDetailedZeroScale.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedZeroScale.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedZeroScale.Location = New System.Drawing.Point(4, 4)
        Me.btnDetailedZeroScale.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.btnDetailedZeroScale.Name = "btnDetailedZeroScale"
        Me.btnDetailedZeroScale.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedZeroScale.TabIndex = 6
        Me.btnDetailedZeroScale.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedZeroScale.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedZeroScale.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedZeroScale.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedZeroScale.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedZeroScale.TextShow = True
        Me.btnDetailedZeroScale.TextString = "Zero Scale"
        Me.btnDetailedZeroScale.ToolTipText = "This button will invoke the OPOS ZeroScale method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will zero a scale" & _
                ". Note that zero scale will " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "work if only for weight less than 0" & _
                ".6 lb (0.27 kg)"
        Me.DetailScale.Enabled = True
        Me.DetailScale.Location = New System.Drawing.Point(500, 114)
        Me.DetailScale.Name = "DetailScale"
        Me.DetailScale.OcxState = CType(resources.GetObject("DetailScale.OcxState"), System.Windows.Forms.AxHost.State)
        Me.DetailScale.Size = New System.Drawing.Size(53, 80)
        Me.DetailScale.TabIndex = 162
        Me.lblDetailZeroWeightNotice.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetailZeroWeightNotice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDetailZeroWeightNotice.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetailZeroWeightNotice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDetailZeroWeightNotice.Location = New System.Drawing.Point(232, 72)
        Me.lblDetailZeroWeightNotice.Name = "lblDetailZeroWeightNotice"
        Me.lblDetailZeroWeightNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDetailZeroWeightNotice.Size = New System.Drawing.Size(496, 72)
        Me.lblDetailZeroWeightNotice.TabIndex = 153
        Me.lblDetailZeroWeightNotice.Tag = "Zero Weight Notice"
        Me.lblDetailZeroWeightNotice.Text = "Note, Zero (0) Weight responses are currently prohibited for Single-Cable Scale b" & _
            "y the value of Global Configuration setting Zero Weight Suppression (Single-Cabl" & _
            "e Scale)."
        Me.lblDetailZeroWeightNotice.Visible = False
        Me.pnlDetailedTest3.Controls.Add(Me.cmdDetailedZeroScale)
        Me.pnlDetailedTest3.Controls.Add(Me.cmdDetailedScaleWeight)
        Me.pnlDetailedTest3.Location = New System.Drawing.Point(0, 4)
        Me.pnlDetailedTest3.Name = "pnlDetailedTest3"
        Me.pnlDetailedTest3.Size = New System.Drawing.Size(228, 60)
        Me.pnlDetailedTest3.TabIndex = 162
        Me.pnlDetailedTest3.Visible = False
        Me._fraDetailedDeviceSpecific_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.chkDetailedDecodeData)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.chkDetailedDataEventAlways)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.chkDetailedDataEvent)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.lblDetailedScanDataASCII)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me._Label_60)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.lblDetailedScanData)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.lblDetailedScanDataLabel)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.lblDetailedScanDataType)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me.lblDetailedScanDataCount)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me._Label_43)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me._Label_40)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me._Label_42)
        Me._fraDetailedDeviceSpecific_0.Controls.Add(Me._Label_41)
        Me._fraDetailedDeviceSpecific_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDetailedDeviceSpecific_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDetailedDeviceSpecific_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDetailedDeviceSpecific.SetIndex(Me._fraDetailedDeviceSpecific_0, CType(0, Short))
        Me._fraDetailedDeviceSpecific_0.Location = New System.Drawing.Point(8, 200)
        Me._fraDetailedDeviceSpecific_0.Name = "_fraDetailedDeviceSpecific_0"
        Me._fraDetailedDeviceSpecific_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDetailedDeviceSpecific_0.Size = New System.Drawing.Size(732, 152)
        Me._fraDetailedDeviceSpecific_0.TabIndex = 92
        Me._fraDetailedDeviceSpecific_0.Text = "Scanner"
        Me._Label_60.BackColor = System.Drawing.SystemColors.Control
        Me._Label_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_60.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_60, CType(60, Short))
        Me._Label_60.Location = New System.Drawing.Point(204, 124)
        Me._Label_60.Name = "_Label_60"
        Me._Label_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_60.Size = New System.Drawing.Size(140, 20)
        Me._Label_60.TabIndex = 150
        Me._Label_60.Tag = "Scan Data (ASCII)"
        Me._Label_60.Text = "Scan Data (ASCII):"
        Me._Label_60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDetailedScanDataLabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetailedScanDataLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDetailedScanDataLabel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetailedScanDataLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblDetailedScanDataLabel.Location = New System.Drawing.Point(348, 96)
        Me.lblDetailedScanDataLabel.Name = "lblDetailedScanDataLabel"
        Me.lblDetailedScanDataLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDetailedScanDataLabel.Size = New System.Drawing.Size(376, 24)
        Me.lblDetailedScanDataLabel.TabIndex = 100
        Me.lblDetailedScanDataLabel.Tag = "Scan Data Label"
        Me.lblDetailedScanDataLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_43.BackColor = System.Drawing.SystemColors.Control
        Me._Label_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_43.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_43, CType(43, Short))
        Me._Label_43.Location = New System.Drawing.Point(204, 12)
        Me._Label_43.Name = "_Label_43"
        Me._Label_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_43.Size = New System.Drawing.Size(140, 20)
        Me._Label_43.TabIndex = 97
        Me._Label_43.Tag = "Data Count"
        Me._Label_43.Text = "Data Count:"
        Me._Label_43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_40.BackColor = System.Drawing.SystemColors.Control
        Me._Label_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_40.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_40, CType(40, Short))
        Me._Label_40.Location = New System.Drawing.Point(204, 40)
        Me._Label_40.Name = "_Label_40"
        Me._Label_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_40.Size = New System.Drawing.Size(140, 20)
        Me._Label_40.TabIndex = 96
        Me._Label_40.Tag = "Scan Data Type"
        Me._Label_40.Text = "Scan Data Type:"
        Me._Label_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_42.BackColor = System.Drawing.SystemColors.Control
        Me._Label_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_42.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_42, CType(42, Short))
        Me._Label_42.Location = New System.Drawing.Point(204, 96)
        Me._Label_42.Name = "_Label_42"
        Me._Label_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_42.Size = New System.Drawing.Size(140, 20)
        Me._Label_42.TabIndex = 95
        Me._Label_42.Tag = "Scan Data Label"
        Me._Label_42.Text = "Scan Data Label:"
        Me._Label_42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_41.BackColor = System.Drawing.SystemColors.Control
        Me._Label_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_41.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_41, CType(41, Short))
        Me._Label_41.Location = New System.Drawing.Point(204, 68)
        Me._Label_41.Name = "_Label_41"
        Me._Label_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_41.Size = New System.Drawing.Size(140, 20)
        Me._Label_41.TabIndex = 94
        Me._Label_41.Tag = "Scan Data"
        Me._Label_41.Text = "Scan Data:"
        Me._Label_41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlDetailedTest2.Controls.Add(Me.Label8)
        Me.pnlDetailedTest2.Controls.Add(Me.Label9)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedRetrieveStatistics)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedClearInput)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedDirectIO)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedDisable)
    End Sub
#End Region
End Class
