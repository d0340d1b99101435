Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigScaleForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public uxToolTip As System.Windows.Forms.ToolTip
	Public WithEvents lstWeightUnit As System.Windows.Forms.ComboBox
	Public WithEvents lstDisplay As System.Windows.Forms.ComboBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdCreate As System.Windows.Forms.Button
	Public WithEvents txtScaleName As System.Windows.Forms.TextBox
	Public WithEvents lstSerialPort As System.Windows.Forms.ComboBox
	Public WithEvents lstInterface As System.Windows.Forms.ComboBox
	Public WithEvents lstScaleType As System.Windows.Forms.ComboBox
	Public WithEvents _Label_5 As System.Windows.Forms.Label
	Public WithEvents _Label_23 As System.Windows.Forms.Label
	Public WithEvents _Label_4 As System.Windows.Forms.Label
	Public WithEvents _Label_3 As System.Windows.Forms.Label
	Public WithEvents _Label_2 As System.Windows.Forms.Label
	Public WithEvents _Label_1 As System.Windows.Forms.Label
	Public WithEvents _Label_0 As System.Windows.Forms.Label
	Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigScaleForm))
        Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lstWeightUnit = New System.Windows.Forms.ComboBox
        Me.lstDisplay = New System.Windows.Forms.ComboBox
        Me.txtScaleName = New System.Windows.Forms.TextBox
        Me.lstSerialPort = New System.Windows.Forms.ComboBox
        Me.lstInterface = New System.Windows.Forms.ComboBox
        Me.lstScaleType = New System.Windows.Forms.ComboBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdCreate = New System.Windows.Forms.Button
        Me._Label_5 = New System.Windows.Forms.Label
        Me._Label_23 = New System.Windows.Forms.Label
        Me._Label_4 = New System.Windows.Forms.Label
        Me._Label_3 = New System.Windows.Forms.Label
        Me._Label_2 = New System.Windows.Forms.Label
        Me._Label_1 = New System.Windows.Forms.Label
        Me._Label_0 = New System.Windows.Forms.Label
        Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.btnCancel = New TmGradientButton
        Me.btnCreate = New TmGradientButton
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxToolTip
        '
        Me.uxToolTip.AutoPopDelay = 5000
        Me.uxToolTip.InitialDelay = 300
        Me.uxToolTip.ReshowDelay = 100
        Me.uxToolTip.ShowAlways = True
        Me.uxToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.uxToolTip.ToolTipTitle = " ToolTip"
        '
        'lstWeightUnit
        '
        Me.lstWeightUnit.BackColor = System.Drawing.SystemColors.Window
        Me.lstWeightUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstWeightUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstWeightUnit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstWeightUnit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstWeightUnit.Items.AddRange(New Object() {"English", "Metric"})
        Me.lstWeightUnit.Location = New System.Drawing.Point(132, 192)
        Me.lstWeightUnit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstWeightUnit.Name = "lstWeightUnit"
        Me.lstWeightUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstWeightUnit.Size = New System.Drawing.Size(184, 21)
        Me.lstWeightUnit.TabIndex = 9
        Me.uxToolTip.SetToolTip(Me.lstWeightUnit, "Select the measure of weight " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the scale will report." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lstDisplay
        '
        Me.lstDisplay.BackColor = System.Drawing.SystemColors.Window
        Me.lstDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDisplay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstDisplay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDisplay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDisplay.Items.AddRange(New Object() {"No", "Yes"})
        Me.lstDisplay.Location = New System.Drawing.Point(132, 224)
        Me.lstDisplay.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstDisplay.Name = "lstDisplay"
        Me.lstDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDisplay.Size = New System.Drawing.Size(184, 21)
        Me.lstDisplay.TabIndex = 11
        Me.uxToolTip.SetToolTip(Me.lstDisplay, "If your scale is configured to use a display, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select Yes.  Otherwise, select No." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtScaleName
        '
        Me.txtScaleName.AcceptsReturn = True
        Me.txtScaleName.BackColor = System.Drawing.SystemColors.Window
        Me.txtScaleName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtScaleName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScaleName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScaleName.Location = New System.Drawing.Point(132, 64)
        Me.txtScaleName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtScaleName.MaxLength = 0
        Me.txtScaleName.Name = "txtScaleName"
        Me.txtScaleName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtScaleName.Size = New System.Drawing.Size(184, 21)
        Me.txtScaleName.TabIndex = 1
        Me.uxToolTip.SetToolTip(Me.txtScaleName, "Enter the name of the profile to create. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To use this device profile, you will use this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "value in the Open method." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lstSerialPort
        '
        Me.lstSerialPort.BackColor = System.Drawing.SystemColors.Window
        Me.lstSerialPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSerialPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSerialPort.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSerialPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSerialPort.Location = New System.Drawing.Point(132, 160)
        Me.lstSerialPort.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstSerialPort.Name = "lstSerialPort"
        Me.lstSerialPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSerialPort.Size = New System.Drawing.Size(184, 21)
        Me.lstSerialPort.TabIndex = 7
        Me.uxToolTip.SetToolTip(Me.lstSerialPort, "Select the serial port the device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be connected to." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lstInterface
        '
        Me.lstInterface.BackColor = System.Drawing.SystemColors.Window
        Me.lstInterface.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstInterface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstInterface.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInterface.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstInterface.Location = New System.Drawing.Point(132, 128)
        Me.lstInterface.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstInterface.Name = "lstInterface"
        Me.lstInterface.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstInterface.Size = New System.Drawing.Size(184, 21)
        Me.lstInterface.TabIndex = 5
        Me.uxToolTip.SetToolTip(Me.lstInterface, "Select the interface used to connect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the scale to the PC." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lstScaleType
        '
        Me.lstScaleType.BackColor = System.Drawing.SystemColors.Window
        Me.lstScaleType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstScaleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstScaleType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstScaleType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstScaleType.Items.AddRange(New Object() {"Single-Cable", "Dual-Cable"})
        Me.lstScaleType.Location = New System.Drawing.Point(132, 96)
        Me.lstScaleType.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstScaleType.Name = "lstScaleType"
        Me.lstScaleType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstScaleType.Size = New System.Drawing.Size(184, 21)
        Me.lstScaleType.TabIndex = 3
        Me.uxToolTip.SetToolTip(Me.lstScaleType, "If the scanner supports a scale, select whether it uses " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "one or two cables to connect to the PC." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Image = Global.OposAdmin.My.Resources.Resources.Cancel
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(52, 256)
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(108, 53)
        Me.cmdCancel.TabIndex = 14
        Me.cmdCancel.Text = "&Cancel "
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = False
        Me.cmdCancel.Visible = False
        '
        'cmdCreate
        '
        Me.cmdCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCreate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCreate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCreate.Enabled = False
        Me.cmdCreate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCreate.Image = Global.OposAdmin.My.Resources.Resources.CheckMark
        Me.cmdCreate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCreate.Location = New System.Drawing.Point(167, 256)
        Me.cmdCreate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdCreate.Name = "cmdCreate"
        Me.cmdCreate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCreate.Size = New System.Drawing.Size(119, 53)
        Me.cmdCreate.TabIndex = 13
        Me.cmdCreate.Text = "Create " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Profile "
        Me.cmdCreate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCreate.UseVisualStyleBackColor = False
        Me.cmdCreate.Visible = False
        '
        '_Label_5
        '
        Me._Label_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_5, CType(5, Short))
        Me._Label_5.Location = New System.Drawing.Point(11, 196)
        Me._Label_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(117, 17)
        Me._Label_5.TabIndex = 8
        Me._Label_5.Text = "&Unit of Measure:"
        '
        '_Label_23
        '
        Me._Label_23.BackColor = System.Drawing.SystemColors.Control
        Me._Label_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_23, CType(23, Short))
        Me._Label_23.Location = New System.Drawing.Point(11, 132)
        Me._Label_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_23.Name = "_Label_23"
        Me._Label_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_23.Size = New System.Drawing.Size(117, 17)
        Me._Label_23.TabIndex = 4
        Me._Label_23.Text = "&Interface:"
        '
        '_Label_4
        '
        Me._Label_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_4, CType(4, Short))
        Me._Label_4.Location = New System.Drawing.Point(11, 228)
        Me._Label_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_4.Name = "_Label_4"
        Me._Label_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_4.Size = New System.Drawing.Size(117, 17)
        Me._Label_4.TabIndex = 10
        Me._Label_4.Text = "&Display:"
        '
        '_Label_3
        '
        Me._Label_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_3, CType(3, Short))
        Me._Label_3.Location = New System.Drawing.Point(11, 100)
        Me._Label_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_3.Name = "_Label_3"
        Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_3.Size = New System.Drawing.Size(117, 17)
        Me._Label_3.TabIndex = 2
        Me._Label_3.Text = "Scale &Type:"
        '
        '_Label_2
        '
        Me._Label_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_2, CType(2, Short))
        Me._Label_2.Location = New System.Drawing.Point(11, 164)
        Me._Label_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_2.Name = "_Label_2"
        Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_2.Size = New System.Drawing.Size(117, 17)
        Me._Label_2.TabIndex = 6
        Me._Label_2.Text = "&Serial Port:"
        '
        '_Label_1
        '
        Me._Label_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_1, CType(1, Short))
        Me._Label_1.Location = New System.Drawing.Point(11, 68)
        Me._Label_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(117, 17)
        Me._Label_1.TabIndex = 0
        Me._Label_1.Text = "Scale &Name:"
        '
        '_Label_0
        '
        Me._Label_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_0, CType(0, Short))
        Me._Label_0.Location = New System.Drawing.Point(11, 8)
        Me._Label_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_0.Size = New System.Drawing.Size(313, 41)
        Me._Label_0.TabIndex = 12
        Me._Label_0.Text = "Do you wish to create a profile for the scale as well?  This will allow you to us" & _
            "e the scanner and scale with OPOS at the same time."
        '
        'btnCancel
        '
        Me.btnCancel.BoarderColor = System.Drawing.Color.Black
        Me.btnCancel.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnCancel.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnCancel.GradientTopColor = System.Drawing.Color.White
        Me.btnCancel.HighlightColor = System.Drawing.Color.Blue
        Me.btnCancel.Image = Global.OposAdmin.My.Resources.Resources.Cancel
        Me.btnCancel.ImageAlpha = CType(100, Byte)
        Me.btnCancel.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnCancel.ImagePosition = ImagePosition.Left
        Me.btnCancel.ImageScale = True
        Me.btnCancel.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnCancel.Location = New System.Drawing.Point(32, 252)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(19, 11, 19, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(130, 58)
        Me.btnCancel.TabIndex = 161
        Me.btnCancel.TextAlignment = TextPosition.Center
        Me.btnCancel.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnCancel.TextPosition = TextPosition.Right
        Me.btnCancel.TextShow = True
        Me.btnCancel.TextString = "Cancel "
        Me.btnCancel.ToolTipText = "This will cancel saving of above " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "settings as scale profile."
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCreate.BoarderColor = System.Drawing.Color.Black
        Me.btnCreate.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnCreate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCreate.Enabled = False
        Me.btnCreate.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnCreate.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnCreate.GradientTopColor = System.Drawing.Color.White
        Me.btnCreate.HighlightColor = System.Drawing.Color.Blue
        Me.btnCreate.Image = Global.OposAdmin.My.Resources.Resources.CheckMark
        Me.btnCreate.ImageAlpha = CType(100, Byte)
        Me.btnCreate.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnCreate.ImagePosition = ImagePosition.Left
        Me.btnCreate.ImageScale = True
        Me.btnCreate.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnCreate.Location = New System.Drawing.Point(164, 252)
        Me.btnCreate.Margin = New System.Windows.Forms.Padding(25, 12, 25, 12)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(130, 58)
        Me.btnCreate.TabIndex = 162
        Me.btnCreate.TextAlignment = TextPosition.Center
        Me.btnCreate.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCreate.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnCreate.TextPosition = TextPosition.Right
        Me.btnCreate.TextShow = True
        Me.btnCreate.TextString = "Create Profile"
        Me.btnCreate.ToolTipText = "This will save above settings " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as scale profile."
        '
        'ConfigScaleForm
        '
        Me.AcceptButton = Me.cmdCreate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(322, 312)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lstWeightUnit)
        Me.Controls.Add(Me.lstDisplay)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdCreate)
        Me.Controls.Add(Me.txtScaleName)
        Me.Controls.Add(Me.lstSerialPort)
        Me.Controls.Add(Me.lstInterface)
        Me.Controls.Add(Me.lstScaleType)
        Me.Controls.Add(Me._Label_5)
        Me.Controls.Add(Me._Label_23)
        Me.Controls.Add(Me._Label_4)
        Me.Controls.Add(Me._Label_3)
        Me.Controls.Add(Me._Label_2)
        Me.Controls.Add(Me._Label_1)
        Me.Controls.Add(Me._Label_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfigScaleForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configure Scale?"
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As TmGradientButton
    Friend WithEvents btnCreate As TmGradientButton
#End Region
End Class
