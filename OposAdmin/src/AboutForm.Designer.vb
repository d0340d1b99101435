<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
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
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents lblDescription As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblDisclaimer As System.Windows.Forms.Label
	Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me._Line1_1 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me.lblDisclaimer = New System.Windows.Forms.Label
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TmColorWithAlpha1 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha2 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha3 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha4 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha5 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha6 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha7 = New OposAdmin.TmColorWithAlpha
        Me.TmColorWithAlpha8 = New OposAdmin.TmColorWithAlpha
        Me.uxLogoControl = New OposAdmin.TmLogoControl
        Me.TmColorWithAlpha9 = New OposAdmin.TmColorWithAlpha
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescription.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Location = New System.Drawing.Point(12, 112)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescription.Size = New System.Drawing.Size(620, 57)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "Description"
        Me.uxToolTip.SetToolTip(Me.lblDescription, "Description of the OPOS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Administrator application")
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(12, 56)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(620, 24)
        Me.lblVersion.TabIndex = 4
        Me.lblVersion.Text = "Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxToolTip.SetToolTip(Me.lblVersion, "Version of the OPOS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Administrator application")
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.SystemColors.Control
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(12, 84)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCopyright.Size = New System.Drawing.Size(620, 24)
        Me.lblCopyright.TabIndex = 20
        Me.lblCopyright.Text = "Copyright: "
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxToolTip.SetToolTip(Me.lblCopyright, "Copyright of the OPOS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Administrator application")
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(268, 217)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(100, 23)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.SetIndex(Me._Line1_1, CType(1, Short))
        Me._Line1_1.Location = New System.Drawing.Point(4, 172)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(628, 1)
        Me._Line1_1.TabIndex = 6
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Location = New System.Drawing.Point(12, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(398, 44)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "MetrOPOS™ Administrator Configuration Utility"
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.Color.White
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Location = New System.Drawing.Point(3, 173)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(625, 1)
        Me._Line1_0.TabIndex = 7
        '
        'lblDisclaimer
        '
        Me.lblDisclaimer.BackColor = System.Drawing.SystemColors.Control
        Me.lblDisclaimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDisclaimer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisclaimer.ForeColor = System.Drawing.Color.Black
        Me.lblDisclaimer.Location = New System.Drawing.Point(13, 180)
        Me.lblDisclaimer.Name = "lblDisclaimer"
        Me.lblDisclaimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDisclaimer.Size = New System.Drawing.Size(611, 31)
        Me.lblDisclaimer.TabIndex = 2
        Me.lblDisclaimer.Text = "Warning:  This computer program is protected by copyright law and international t" & _
            "reaties.  Unauthorized reproduction or distribution of this program may result i" & _
            "n severe civil and criminal penalties."
        '
        'TmColorWithAlpha1
        '
        Me.TmColorWithAlpha1.Alpha = 255
        Me.TmColorWithAlpha1.Color = System.Drawing.SystemColors.Control
        Me.TmColorWithAlpha1.Parent = Nothing
        '
        'TmColorWithAlpha2
        '
        Me.TmColorWithAlpha2.Alpha = 255
        Me.TmColorWithAlpha2.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha2.Parent = Nothing
        '
        'TmColorWithAlpha3
        '
        Me.TmColorWithAlpha3.Alpha = 255
        Me.TmColorWithAlpha3.Color = System.Drawing.SystemColors.Control
        Me.TmColorWithAlpha3.Parent = Nothing
        '
        'TmColorWithAlpha4
        '
        Me.TmColorWithAlpha4.Alpha = 255
        Me.TmColorWithAlpha4.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha4.Parent = Nothing
        '
        'TmColorWithAlpha5
        '
        Me.TmColorWithAlpha5.Alpha = 255
        Me.TmColorWithAlpha5.Color = System.Drawing.Color.LightGray
        Me.TmColorWithAlpha5.Parent = Nothing
        '
        'TmColorWithAlpha6
        '
        Me.TmColorWithAlpha6.Alpha = 255
        Me.TmColorWithAlpha6.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha6.Parent = Nothing
        '
        'TmColorWithAlpha7
        '
        Me.TmColorWithAlpha7.Alpha = 255
        Me.TmColorWithAlpha7.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha7.Parent = Nothing
        '
        'TmColorWithAlpha8
        '
        Me.TmColorWithAlpha8.Alpha = 255
        Me.TmColorWithAlpha8.Color = System.Drawing.Color.DarkGray
        Me.TmColorWithAlpha8.Parent = Nothing
        '
        'uxLogoControl
        '
        Me.uxLogoControl.BackColorBoarder = System.Drawing.Color.White
        Me.uxLogoControl.BackColorMiddle = System.Drawing.Color.White
        Me.uxLogoControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxLogoControl.Company = "Honeywell"
        Me.uxLogoControl.ForeColorText = System.Drawing.Color.Red
        Me.uxLogoControl.Location = New System.Drawing.Point(416, 4)
        Me.uxLogoControl.Name = "uxLogoControl"
        Me.uxLogoControl.Size = New System.Drawing.Size(215, 76)
        Me.uxLogoControl.TabIndex = 156
        Me.uxLogoControl.ToolTipText = "Honeywell company logo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to open support website."
        '
        'TmColorWithAlpha9
        '
        Me.TmColorWithAlpha9.Alpha = 255
        Me.TmColorWithAlpha9.Color = System.Drawing.Color.Red
        Me.TmColorWithAlpha9.Parent = Nothing
        '
        'AboutForm
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdOK
        Me.ClientSize = New System.Drawing.Size(640, 247)
        Me.Controls.Add(Me.uxLogoControl)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblDisclaimer)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(156, 129)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About OPOS Administrator"
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents TmColorWithAlpha1 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha2 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha3 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha4 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha5 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha6 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha7 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha8 As OposAdmin.TmColorWithAlpha
    Friend WithEvents uxLogoControl As OposAdmin.TmLogoControl
    Friend WithEvents TmColorWithAlpha9 As OposAdmin.TmColorWithAlpha
#End Region
End Class
