Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizardForm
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
	Public WithEvents lblIntro As System.Windows.Forms.Label
	Public WithEvents lblDeviceType As System.Windows.Forms.Label
	Public WithEvents lstDeviceType As System.Windows.Forms.ComboBox
	Public WithEvents lblDeviceName As System.Windows.Forms.Label
	Public WithEvents txtDeviceName As System.Windows.Forms.TextBox
	Public WithEvents lblModelNumber As System.Windows.Forms.Label
	Public WithEvents lstModelNumber As System.Windows.Forms.ComboBox
	Public WithEvents lblScaleType As System.Windows.Forms.Label
	Public WithEvents lstScaleType As System.Windows.Forms.ComboBox
	Public WithEvents lblInterface As System.Windows.Forms.Label
	Public WithEvents lstInterface As System.Windows.Forms.ComboBox
	Public WithEvents lblSerialPort As System.Windows.Forms.Label
	Public WithEvents lstSerialPort As System.Windows.Forms.ComboBox
	Public WithEvents lblWeightUnit As System.Windows.Forms.Label
	Public WithEvents lstWeightUnit As System.Windows.Forms.ComboBox
	Public WithEvents lblDisplay As System.Windows.Forms.Label
	Public WithEvents lstDisplay As System.Windows.Forms.ComboBox
	Public WithEvents chkStartup As System.Windows.Forms.CheckBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblIntro = New System.Windows.Forms.Label
        Me.lblDeviceType = New System.Windows.Forms.Label
        Me.lstDeviceType = New System.Windows.Forms.ComboBox
        Me.lblDeviceName = New System.Windows.Forms.Label
        Me.txtDeviceName = New System.Windows.Forms.TextBox
        Me.lblModelNumber = New System.Windows.Forms.Label
        Me.lstModelNumber = New System.Windows.Forms.ComboBox
        Me.lblScaleType = New System.Windows.Forms.Label
        Me.lstScaleType = New System.Windows.Forms.ComboBox
        Me.lblInterface = New System.Windows.Forms.Label
        Me.lstInterface = New System.Windows.Forms.ComboBox
        Me.lblSerialPort = New System.Windows.Forms.Label
        Me.lstSerialPort = New System.Windows.Forms.ComboBox
        Me.lblWeightUnit = New System.Windows.Forms.Label
        Me.lstWeightUnit = New System.Windows.Forms.ComboBox
        Me.lblDisplay = New System.Windows.Forms.Label
        Me.lstDisplay = New System.Windows.Forms.ComboBox
        Me.chkStartup = New System.Windows.Forms.CheckBox
        Me.btnCancel = New TmGradientButton
        Me.btnCreate = New TmGradientButton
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
        'lblIntro
        '
        Me.lblIntro.Location = New System.Drawing.Point(11, 8)
        Me.lblIntro.Name = "lblIntro"
        Me.lblIntro.Size = New System.Drawing.Size(305, 41)
        Me.lblIntro.TabIndex = 0
        Me.lblIntro.Text = "This wizard creates a profile for your scanner or scale. Select the device type and fill in its settings."
        '
        'lblDeviceType
        '
        Me.lblDeviceType.Location = New System.Drawing.Point(11, 60)
        Me.lblDeviceType.Name = "lblDeviceType"
        Me.lblDeviceType.Size = New System.Drawing.Size(117, 17)
        Me.lblDeviceType.TabIndex = 1
        Me.lblDeviceType.Text = "Device &Type:"
        '
        'lstDeviceType
        '
        Me.lstDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstDeviceType.Items.AddRange(New Object() {"Scanner", "Scale"})
        Me.lstDeviceType.Location = New System.Drawing.Point(132, 56)
        Me.lstDeviceType.Name = "lstDeviceType"
        Me.lstDeviceType.Size = New System.Drawing.Size(184, 21)
        Me.lstDeviceType.TabIndex = 2
        Me.uxToolTip.SetToolTip(Me.lstDeviceType, OposInfo.DeviceType)
        '
        'lblDeviceName
        '
        Me.lblDeviceName.Location = New System.Drawing.Point(11, 92)
        Me.lblDeviceName.Name = "lblDeviceName"
        Me.lblDeviceName.Size = New System.Drawing.Size(117, 17)
        Me.lblDeviceName.TabIndex = 3
        Me.lblDeviceName.Text = "Profile &Name:"
        '
        'txtDeviceName
        '
        Me.txtDeviceName.Location = New System.Drawing.Point(132, 88)
        Me.txtDeviceName.Name = "txtDeviceName"
        Me.txtDeviceName.Size = New System.Drawing.Size(184, 21)
        Me.txtDeviceName.TabIndex = 4
        Me.uxToolTip.SetToolTip(Me.txtDeviceName, OposInfo.NewDeviceName)
        '
        'lblModelNumber
        '
        Me.lblModelNumber.Location = New System.Drawing.Point(11, 124)
        Me.lblModelNumber.Name = "lblModelNumber"
        Me.lblModelNumber.Size = New System.Drawing.Size(117, 17)
        Me.lblModelNumber.TabIndex = 5
        Me.lblModelNumber.Text = "&Model:"
        '
        'lstModelNumber
        '
        Me.lstModelNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstModelNumber.Location = New System.Drawing.Point(132, 120)
        Me.lstModelNumber.Name = "lstModelNumber"
        Me.lstModelNumber.Size = New System.Drawing.Size(184, 21)
        Me.lstModelNumber.TabIndex = 6
        Me.uxToolTip.SetToolTip(Me.lstModelNumber, OposInfo.NewModelNumber)
        '
        'lblScaleType
        '
        Me.lblScaleType.Location = New System.Drawing.Point(11, 156)
        Me.lblScaleType.Name = "lblScaleType"
        Me.lblScaleType.Size = New System.Drawing.Size(117, 17)
        Me.lblScaleType.TabIndex = 7
        Me.lblScaleType.Text = "Scale T&ype:"
        '
        'lstScaleType
        '
        Me.lstScaleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstScaleType.Items.AddRange(New Object() {"Single-Cable", "Dual-Cable"})
        Me.lstScaleType.Location = New System.Drawing.Point(132, 152)
        Me.lstScaleType.Name = "lstScaleType"
        Me.lstScaleType.Size = New System.Drawing.Size(184, 21)
        Me.lstScaleType.TabIndex = 8
        Me.uxToolTip.SetToolTip(Me.lstScaleType, OposInfo.NewScaleType)
        '
        'lblInterface
        '
        Me.lblInterface.Location = New System.Drawing.Point(11, 188)
        Me.lblInterface.Name = "lblInterface"
        Me.lblInterface.Size = New System.Drawing.Size(117, 17)
        Me.lblInterface.TabIndex = 9
        Me.lblInterface.Text = "&Interface:"
        '
        'lstInterface
        '
        Me.lstInterface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstInterface.Location = New System.Drawing.Point(132, 184)
        Me.lstInterface.Name = "lstInterface"
        Me.lstInterface.Size = New System.Drawing.Size(184, 21)
        Me.lstInterface.TabIndex = 10
        Me.uxToolTip.SetToolTip(Me.lstInterface, OposInfo.NewInterface)
        '
        'lblSerialPort
        '
        Me.lblSerialPort.Location = New System.Drawing.Point(11, 220)
        Me.lblSerialPort.Name = "lblSerialPort"
        Me.lblSerialPort.Size = New System.Drawing.Size(117, 17)
        Me.lblSerialPort.TabIndex = 11
        Me.lblSerialPort.Text = "&Serial Port:"
        '
        'lstSerialPort
        '
        Me.lstSerialPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSerialPort.Location = New System.Drawing.Point(132, 216)
        Me.lstSerialPort.Name = "lstSerialPort"
        Me.lstSerialPort.Size = New System.Drawing.Size(184, 21)
        Me.lstSerialPort.TabIndex = 12
        Me.uxToolTip.SetToolTip(Me.lstSerialPort, OposInfo.NewComPort)
        '
        'lblWeightUnit
        '
        Me.lblWeightUnit.Location = New System.Drawing.Point(11, 252)
        Me.lblWeightUnit.Name = "lblWeightUnit"
        Me.lblWeightUnit.Size = New System.Drawing.Size(117, 17)
        Me.lblWeightUnit.TabIndex = 13
        Me.lblWeightUnit.Text = "&Unit of Measure:"
        '
        'lstWeightUnit
        '
        Me.lstWeightUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstWeightUnit.Items.AddRange(New Object() {"English", "Metric"})
        Me.lstWeightUnit.Location = New System.Drawing.Point(132, 248)
        Me.lstWeightUnit.Name = "lstWeightUnit"
        Me.lstWeightUnit.Size = New System.Drawing.Size(184, 21)
        Me.lstWeightUnit.TabIndex = 14
        Me.uxToolTip.SetToolTip(Me.lstWeightUnit, OposInfo.ScaleWeightUnit)
        '
        'lblDisplay
        '
        Me.lblDisplay.Location = New System.Drawing.Point(11, 284)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(117, 17)
        Me.lblDisplay.TabIndex = 15
        Me.lblDisplay.Text = "&Display:"
        '
        'lstDisplay
        '
        Me.lstDisplay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstDisplay.Items.AddRange(New Object() {"No", "Yes"})
        Me.lstDisplay.Location = New System.Drawing.Point(132, 280)
        Me.lstDisplay.Name = "lstDisplay"
        Me.lstDisplay.Size = New System.Drawing.Size(184, 21)
        Me.lstDisplay.TabIndex = 16
        Me.uxToolTip.SetToolTip(Me.lstDisplay, OposInfo.ScaleDisplay)
        '
        'chkStartup
        '
        Me.chkStartup.Location = New System.Drawing.Point(11, 312)
        Me.chkStartup.Name = "chkStartup"
        Me.chkStartup.Size = New System.Drawing.Size(305, 21)
        Me.chkStartup.TabIndex = 17
        Me.chkStartup.Text = "S&how this wizard at startup"
        Me.uxToolTip.SetToolTip(Me.chkStartup, "When checked, this wizard opens " & vbCrLf & "each time the program starts.")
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
        Me.btnCancel.Location = New System.Drawing.Point(32, 340)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(130, 58)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.TextAlignment = TextPosition.Center
        Me.btnCancel.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnCancel.TextPosition = TextPosition.Right
        Me.btnCancel.TextShow = True
        Me.btnCancel.TextString = "Cancel "
        Me.btnCancel.ToolTipText = "This will close the wizard " & vbCrLf & "without creating a profile."
        '
        'btnCreate
        '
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
        Me.btnCreate.Location = New System.Drawing.Point(164, 340)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(130, 58)
        Me.btnCreate.TabIndex = 19
        Me.btnCreate.TextAlignment = TextPosition.Center
        Me.btnCreate.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCreate.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnCreate.TextPosition = TextPosition.Right
        Me.btnCreate.TextShow = True
        Me.btnCreate.TextString = "Create Profile"
        Me.btnCreate.ToolTipText = OposInfo.NewSave
        '
        'WizardForm
        '
        Me.ClientSize = New System.Drawing.Size(322, 404)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.chkStartup)
        Me.Controls.Add(Me.lstDisplay)
        Me.Controls.Add(Me.lblDisplay)
        Me.Controls.Add(Me.lstWeightUnit)
        Me.Controls.Add(Me.lblWeightUnit)
        Me.Controls.Add(Me.lstSerialPort)
        Me.Controls.Add(Me.lblSerialPort)
        Me.Controls.Add(Me.lstInterface)
        Me.Controls.Add(Me.lblInterface)
        Me.Controls.Add(Me.lstScaleType)
        Me.Controls.Add(Me.lblScaleType)
        Me.Controls.Add(Me.lstModelNumber)
        Me.Controls.Add(Me.lblModelNumber)
        Me.Controls.Add(Me.txtDeviceName)
        Me.Controls.Add(Me.lblDeviceName)
        Me.Controls.Add(Me.lstDeviceType)
        Me.Controls.Add(Me.lblDeviceType)
        Me.Controls.Add(Me.lblIntro)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizardForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile Wizard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As TmGradientButton
    Friend WithEvents btnCreate As TmGradientButton
#End Region
End Class
