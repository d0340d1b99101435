<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GlobalConfigForm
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
	Public WithEvents optZeroWeightNo As System.Windows.Forms.RadioButton
	Public WithEvents optZeroWeightYes As System.Windows.Forms.RadioButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	Public WithEvents fraZeroWeightReject As System.Windows.Forms.GroupBox
    Public WithEvents optEnableMX009Handling As System.Windows.Forms.RadioButton
    Public WithEvents optDisableMX009Handling As System.Windows.Forms.RadioButton
    Public WithEvents fraMX009Handling As System.Windows.Forms.GroupBox
    Public WithEvents optAllowAll As System.Windows.Forms.RadioButton
    Public WithEvents optNordariaOnly As System.Windows.Forms.RadioButton
    Public WithEvents fraVendorEnforcement As System.Windows.Forms.GroupBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GlobalConfigForm))
        Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraZeroWeightReject = New System.Windows.Forms.GroupBox
        Me.optZeroWeightNo = New System.Windows.Forms.RadioButton
        Me.optZeroWeightYes = New System.Windows.Forms.RadioButton
        Me.grboxRMM = New System.Windows.Forms.GroupBox
        Me.optAutoRMM = New System.Windows.Forms.RadioButton
        Me.optDisableRMM = New System.Windows.Forms.RadioButton
        Me.optEnabledRMM = New System.Windows.Forms.RadioButton
        Me.optEnableOnClose = New System.Windows.Forms.RadioButton
        Me.fraMX009Handling = New System.Windows.Forms.GroupBox
        Me.optEnableMX009Handling = New System.Windows.Forms.RadioButton
        Me.optDisableMX009Handling = New System.Windows.Forms.RadioButton
        Me.fraVendorEnforcement = New System.Windows.Forms.GroupBox
        Me.optAllowAll = New System.Windows.Forms.RadioButton
        Me.optNordariaOnly = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optDisableOnClose = New System.Windows.Forms.RadioButton
        Me.fraZeroWeightReject.SuspendLayout()
        Me.grboxRMM.SuspendLayout()
        Me.fraMX009Handling.SuspendLayout()
        Me.fraVendorEnforcement.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxToolTip
        '
        Me.uxToolTip.ShowAlways = True
        Me.uxToolTip.ToolTipTitle = "OPOS Configuration"
        '
        'fraZeroWeightReject
        '
        Me.fraZeroWeightReject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraZeroWeightReject.BackColor = System.Drawing.SystemColors.Control
        Me.fraZeroWeightReject.Controls.Add(Me.optZeroWeightNo)
        Me.fraZeroWeightReject.Controls.Add(Me.optZeroWeightYes)
        Me.fraZeroWeightReject.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraZeroWeightReject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraZeroWeightReject.Location = New System.Drawing.Point(4, 168)
        Me.fraZeroWeightReject.Name = "fraZeroWeightReject"
        Me.fraZeroWeightReject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZeroWeightReject.Size = New System.Drawing.Size(447, 72)
        Me.fraZeroWeightReject.TabIndex = 6
        Me.fraZeroWeightReject.TabStop = False
        Me.fraZeroWeightReject.Text = "Zero Weight Suppression (Single-Cable Scale)"
        Me.uxToolTip.SetToolTip(Me.fraZeroWeightReject, resources.GetString("fraZeroWeightReject.ToolTip"))
        '
        'optZeroWeightNo
        '
        Me.optZeroWeightNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optZeroWeightNo.BackColor = System.Drawing.SystemColors.Control
        Me.optZeroWeightNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optZeroWeightNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optZeroWeightNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZeroWeightNo.Location = New System.Drawing.Point(8, 48)
        Me.optZeroWeightNo.Name = "optZeroWeightNo"
        Me.optZeroWeightNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optZeroWeightNo.Size = New System.Drawing.Size(431, 20)
        Me.optZeroWeightNo.TabIndex = 8
        Me.optZeroWeightNo.TabStop = True
        Me.optZeroWeightNo.Text = "Do not allow zero (0) weight from Single-Cable Scale"
        Me.uxToolTip.SetToolTip(Me.optZeroWeightNo, resources.GetString("optZeroWeightNo.ToolTip"))
        Me.optZeroWeightNo.UseVisualStyleBackColor = False
        '
        'optZeroWeightYes
        '
        Me.optZeroWeightYes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optZeroWeightYes.BackColor = System.Drawing.SystemColors.Control
        Me.optZeroWeightYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.optZeroWeightYes.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optZeroWeightYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZeroWeightYes.Location = New System.Drawing.Point(8, 24)
        Me.optZeroWeightYes.Name = "optZeroWeightYes"
        Me.optZeroWeightYes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optZeroWeightYes.Size = New System.Drawing.Size(431, 20)
        Me.optZeroWeightYes.TabIndex = 7
        Me.optZeroWeightYes.TabStop = True
        Me.optZeroWeightYes.Text = "Allow zero (0) weight from Single-Cable Scale"
        Me.uxToolTip.SetToolTip(Me.optZeroWeightYes, resources.GetString("optZeroWeightYes.ToolTip"))
        Me.optZeroWeightYes.UseVisualStyleBackColor = False
        '
        'grboxRMM
        '
        Me.grboxRMM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grboxRMM.BackColor = System.Drawing.SystemColors.Control
        Me.grboxRMM.Controls.Add(Me.optAutoRMM)
        Me.grboxRMM.Controls.Add(Me.optDisableRMM)
        Me.grboxRMM.Controls.Add(Me.optEnabledRMM)
        Me.grboxRMM.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxRMM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grboxRMM.Location = New System.Drawing.Point(4, 248)
        Me.grboxRMM.Name = "grboxRMM"
        Me.grboxRMM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grboxRMM.Size = New System.Drawing.Size(447, 99)
        Me.grboxRMM.TabIndex = 7
        Me.grboxRMM.TabStop = False
        Me.grboxRMM.Text = "Remote MasterMind™ Feature"
        Me.uxToolTip.SetToolTip(Me.grboxRMM, resources.GetString("grboxRMM.ToolTip"))
        '
        'optAutoRMM
        '
        Me.optAutoRMM.AutoSize = True
        Me.optAutoRMM.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.optAutoRMM.Location = New System.Drawing.Point(8, 73)
        Me.optAutoRMM.Name = "optAutoRMM"
        Me.optAutoRMM.Size = New System.Drawing.Size(342, 18)
        Me.optAutoRMM.TabIndex = 9
        Me.optAutoRMM.Text = "Auto Enable Remote MasterMind™ for OPOS driver"
        Me.uxToolTip.SetToolTip(Me.optAutoRMM, "If enabled, on startup it will check if the RMM Mbean client is running. If it is" & _
                " running then Enable RMM is checked. ")
        Me.optAutoRMM.UseVisualStyleBackColor = True
        '
        'optDisableRMM
        '
        Me.optDisableRMM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optDisableRMM.BackColor = System.Drawing.SystemColors.Control
        Me.optDisableRMM.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDisableRMM.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDisableRMM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDisableRMM.Location = New System.Drawing.Point(8, 48)
        Me.optDisableRMM.Name = "optDisableRMM"
        Me.optDisableRMM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDisableRMM.Size = New System.Drawing.Size(431, 20)
        Me.optDisableRMM.TabIndex = 8
        Me.optDisableRMM.Text = "Disable Remote MasterMind™  for OPOS driver"
        Me.uxToolTip.SetToolTip(Me.optDisableRMM, resources.GetString("optDisableRMM.ToolTip"))
        Me.optDisableRMM.UseVisualStyleBackColor = False
        '
        'optEnabledRMM
        '
        Me.optEnabledRMM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optEnabledRMM.BackColor = System.Drawing.SystemColors.Control
        Me.optEnabledRMM.Cursor = System.Windows.Forms.Cursors.Default
        Me.optEnabledRMM.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnabledRMM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optEnabledRMM.Location = New System.Drawing.Point(8, 22)
        Me.optEnabledRMM.Name = "optEnabledRMM"
        Me.optEnabledRMM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optEnabledRMM.Size = New System.Drawing.Size(431, 20)
        Me.optEnabledRMM.TabIndex = 7
        Me.optEnabledRMM.Text = "Enable Remote MasterMind™ for OPOS driver"
        Me.uxToolTip.SetToolTip(Me.optEnabledRMM, resources.GetString("optEnabledRMM.ToolTip"))
        Me.optEnabledRMM.UseVisualStyleBackColor = False
        '
        'optEnableOnClose
        '
        Me.optEnableOnClose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optEnableOnClose.BackColor = System.Drawing.SystemColors.Control
        Me.optEnableOnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.optEnableOnClose.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnableOnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optEnableOnClose.Location = New System.Drawing.Point(8, 50)
        Me.optEnableOnClose.Name = "optEnableOnClose"
        Me.optEnableOnClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optEnableOnClose.Size = New System.Drawing.Size(240, 20)
        Me.optEnableOnClose.TabIndex = 8
        Me.optEnableOnClose.TabStop = True
        Me.optEnableOnClose.Text = "Leave Device Enabled On Close"
        Me.optEnableOnClose.UseVisualStyleBackColor = False
        '
        'fraMX009Handling
        '
        Me.fraMX009Handling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraMX009Handling.BackColor = System.Drawing.SystemColors.Control
        Me.fraMX009Handling.Controls.Add(Me.optEnableMX009Handling)
        Me.fraMX009Handling.Controls.Add(Me.optDisableMX009Handling)
        Me.fraMX009Handling.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMX009Handling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMX009Handling.Location = New System.Drawing.Point(4, 8)
        Me.fraMX009Handling.Name = "fraMX009Handling"
        Me.fraMX009Handling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMX009Handling.Size = New System.Drawing.Size(447, 76)
        Me.fraMX009Handling.TabIndex = 3
        Me.fraMX009Handling.TabStop = False
        Me.fraMX009Handling.Text = "MX009 Handling"
        '
        'optEnableMX009Handling
        '
        Me.optEnableMX009Handling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optEnableMX009Handling.BackColor = System.Drawing.SystemColors.Control
        Me.optEnableMX009Handling.Cursor = System.Windows.Forms.Cursors.Default
        Me.optEnableMX009Handling.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnableMX009Handling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optEnableMX009Handling.Location = New System.Drawing.Point(8, 48)
        Me.optEnableMX009Handling.Name = "optEnableMX009Handling"
        Me.optEnableMX009Handling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optEnableMX009Handling.Size = New System.Drawing.Size(431, 20)
        Me.optEnableMX009Handling.TabIndex = 5
        Me.optEnableMX009Handling.TabStop = True
        Me.optEnableMX009Handling.Text = "Enable special MX009 Handling"
        Me.optEnableMX009Handling.UseVisualStyleBackColor = False
        '
        'optDisableMX009Handling
        '
        Me.optDisableMX009Handling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optDisableMX009Handling.BackColor = System.Drawing.SystemColors.Control
        Me.optDisableMX009Handling.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDisableMX009Handling.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDisableMX009Handling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDisableMX009Handling.Location = New System.Drawing.Point(8, 24)
        Me.optDisableMX009Handling.Name = "optDisableMX009Handling"
        Me.optDisableMX009Handling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDisableMX009Handling.Size = New System.Drawing.Size(431, 20)
        Me.optDisableMX009Handling.TabIndex = 4
        Me.optDisableMX009Handling.TabStop = True
        Me.optDisableMX009Handling.Text = "Disable special MX009 Handling"
        Me.optDisableMX009Handling.UseVisualStyleBackColor = False
        '
        'fraVendorEnforcement
        '
        Me.fraVendorEnforcement.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraVendorEnforcement.BackColor = System.Drawing.SystemColors.Control
        Me.fraVendorEnforcement.Controls.Add(Me.optAllowAll)
        Me.fraVendorEnforcement.Controls.Add(Me.optNordariaOnly)
        Me.fraVendorEnforcement.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVendorEnforcement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraVendorEnforcement.Location = New System.Drawing.Point(4, 88)
        Me.fraVendorEnforcement.Name = "fraVendorEnforcement"
        Me.fraVendorEnforcement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraVendorEnforcement.Size = New System.Drawing.Size(447, 72)
        Me.fraVendorEnforcement.TabIndex = 0
        Me.fraVendorEnforcement.TabStop = False
        Me.fraVendorEnforcement.Text = "Full Speed USB Vendor ID"
        '
        'optAllowAll
        '
        Me.optAllowAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optAllowAll.BackColor = System.Drawing.SystemColors.Control
        Me.optAllowAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAllowAll.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAllowAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAllowAll.Location = New System.Drawing.Point(8, 24)
        Me.optAllowAll.Name = "optAllowAll"
        Me.optAllowAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAllowAll.Size = New System.Drawing.Size(431, 20)
        Me.optAllowAll.TabIndex = 2
        Me.optAllowAll.TabStop = True
        Me.optAllowAll.Text = "Allow compatible Non-Honeywell and Honeywell FS USB devices"
        Me.optAllowAll.UseVisualStyleBackColor = False
        '
        'optNordariaOnly
        '
        Me.optNordariaOnly.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optNordariaOnly.BackColor = System.Drawing.SystemColors.Control
        Me.optNordariaOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNordariaOnly.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNordariaOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNordariaOnly.Location = New System.Drawing.Point(8, 48)
        Me.optNordariaOnly.Name = "optNordariaOnly"
        Me.optNordariaOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNordariaOnly.Size = New System.Drawing.Size(431, 20)
        Me.optNordariaOnly.TabIndex = 1
        Me.optNordariaOnly.TabStop = True
        Me.optNordariaOnly.Text = "Allow only Honeywell FS USB devices "
        Me.optNordariaOnly.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.optEnableOnClose)
        Me.GroupBox1.Controls.Add(Me.optDisableOnClose)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(4, 353)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(447, 76)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Device Enabled Status"
        '
        'optDisableOnClose
        '
        Me.optDisableOnClose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optDisableOnClose.BackColor = System.Drawing.SystemColors.Control
        Me.optDisableOnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDisableOnClose.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDisableOnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDisableOnClose.Location = New System.Drawing.Point(8, 22)
        Me.optDisableOnClose.Name = "optDisableOnClose"
        Me.optDisableOnClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDisableOnClose.Size = New System.Drawing.Size(431, 20)
        Me.optDisableOnClose.TabIndex = 7
        Me.optDisableOnClose.TabStop = True
        Me.optDisableOnClose.Text = "Disable Device On Close (Default)"
        Me.optDisableOnClose.UseVisualStyleBackColor = False
        '
        'GlobalConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(457, 446)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grboxRMM)
        Me.Controls.Add(Me.fraZeroWeightReject)
        Me.Controls.Add(Me.fraMX009Handling)
        Me.Controls.Add(Me.fraVendorEnforcement)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GlobalConfigForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "OPOS Global Configuration"
        Me.fraZeroWeightReject.ResumeLayout(False)
        Me.grboxRMM.ResumeLayout(False)
        Me.grboxRMM.PerformLayout()
        Me.fraMX009Handling.ResumeLayout(False)
        Me.fraVendorEnforcement.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

    Public WithEvents grboxRMM As System.Windows.Forms.GroupBox
    Public WithEvents optDisableRMM As System.Windows.Forms.RadioButton
    Public WithEvents optEnabledRMM As System.Windows.Forms.RadioButton
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents optEnableOnClose As System.Windows.Forms.RadioButton
    Public WithEvents optDisableOnClose As System.Windows.Forms.RadioButton
    Public WithEvents optAutoRMM As System.Windows.Forms.RadioButton
End Class
