<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DirectIOForm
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
	Public WithEvents txtString As System.Windows.Forms.TextBox
	Public WithEvents txtData As System.Windows.Forms.TextBox
	Public WithEvents txtEventNumber As System.Windows.Forms.TextBox
	Public WithEvents cmdSend As System.Windows.Forms.Button
	Public WithEvents _Label_2 As System.Windows.Forms.Label
	Public WithEvents _Label_1 As System.Windows.Forms.Label
	Public WithEvents _Label_0 As System.Windows.Forms.Label
	Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DirectIOForm))
		Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.txtString = New System.Windows.Forms.TextBox
		Me.txtData = New System.Windows.Forms.TextBox
		Me.txtEventNumber = New System.Windows.Forms.TextBox
		Me.cmdSend = New System.Windows.Forms.Button
		Me._Label_2 = New System.Windows.Forms.Label
		Me._Label_1 = New System.Windows.Forms.Label
		Me._Label_0 = New System.Windows.Forms.Label
		Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.btnSend = New OposAdmin.TmGradientButton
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
		'txtString
		'
		Me.txtString.AcceptsReturn = True
		Me.txtString.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtString.BackColor = System.Drawing.SystemColors.Window
		Me.txtString.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtString.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtString.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtString.Location = New System.Drawing.Point(84, 72)
		Me.txtString.MaxLength = 0
		Me.txtString.Name = "txtString"
		Me.txtString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtString.Size = New System.Drawing.Size(201, 26)
		Me.txtString.TabIndex = 2
		'
		'txtData
		'
		Me.txtData.AcceptsReturn = True
		Me.txtData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtData.BackColor = System.Drawing.SystemColors.Window
		Me.txtData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtData.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtData.Location = New System.Drawing.Point(84, 40)
		Me.txtData.MaxLength = 0
		Me.txtData.Name = "txtData"
		Me.txtData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtData.Size = New System.Drawing.Size(201, 26)
		Me.txtData.TabIndex = 1
		Me.txtData.Text = "0"
		'
		'txtEventNumber
		'
		Me.txtEventNumber.AcceptsReturn = True
		Me.txtEventNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtEventNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtEventNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEventNumber.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEventNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEventNumber.Location = New System.Drawing.Point(84, 8)
		Me.txtEventNumber.MaxLength = 0
		Me.txtEventNumber.Name = "txtEventNumber"
		Me.txtEventNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEventNumber.Size = New System.Drawing.Size(201, 26)
		Me.txtEventNumber.TabIndex = 0
		Me.txtEventNumber.Text = "0"
		'
		'cmdSend
		'
		Me.cmdSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.cmdSend.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSend.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdSend.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cmdSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSend.Image = My.Resources.Resources.Redo
		Me.cmdSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdSend.Location = New System.Drawing.Point(84, 104)
		Me.cmdSend.Name = "cmdSend"
		Me.cmdSend.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSend.Size = New System.Drawing.Size(148, 52)
		Me.cmdSend.TabIndex = 3
		Me.cmdSend.Text = "Send Direct &IO"
		Me.cmdSend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdSend.UseVisualStyleBackColor = False
		Me.cmdSend.Visible = False
		'
		'_Label_2
		'
		Me._Label_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_2, CType(2, Short))
		Me._Label_2.Location = New System.Drawing.Point(8, 76)
		Me._Label_2.Name = "_Label_2"
		Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_2.Size = New System.Drawing.Size(72, 20)
		Me._Label_2.TabIndex = 6
		Me._Label_2.Text = "p&String:"
		Me._Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_Label_1
		'
		Me._Label_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_1, CType(1, Short))
		Me._Label_1.Location = New System.Drawing.Point(8, 44)
		Me._Label_1.Name = "_Label_1"
		Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_1.Size = New System.Drawing.Size(72, 20)
		Me._Label_1.TabIndex = 5
		Me._Label_1.Text = "p&Data:"
		Me._Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_Label_0
		'
		Me._Label_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_0.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_0, CType(0, Short))
		Me._Label_0.Location = New System.Drawing.Point(8, 12)
		Me._Label_0.Name = "_Label_0"
		Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_0.Size = New System.Drawing.Size(72, 20)
		Me._Label_0.TabIndex = 4
		Me._Label_0.Text = "&Event Number:"
		Me._Label_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnSend
		'
		Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnSend.BoarderColor = System.Drawing.Color.Black
		Me.btnSend.ContentPadding = New System.Windows.Forms.Padding(4)
		Me.btnSend.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnSend.GradientBottomColor = System.Drawing.Color.LightGray
		Me.btnSend.GradientMiddleColor = System.Drawing.Color.DarkGray
		Me.btnSend.GradientTopColor = System.Drawing.Color.White
		Me.btnSend.HighlightColor = System.Drawing.Color.Blue
        Me.btnSend.Image = My.Resources.Resources.Redo
		Me.btnSend.ImageAlpha = 100
		Me.btnSend.ImagePadding = New System.Windows.Forms.Padding(5)
		Me.btnSend.ImagePosition = ImagePosition.Left
		Me.btnSend.ImageScale = True
		Me.btnSend.ImageSize = New System.Drawing.Size(48, 48)
		Me.btnSend.Location = New System.Drawing.Point(84, 104)
		Me.btnSend.Margin = New System.Windows.Forms.Padding(14, 10, 14, 10)
		Me.btnSend.Name = "btnSend"
		Me.btnSend.Size = New System.Drawing.Size(148, 52)
		Me.btnSend.TabIndex = 160
		Me.btnSend.TextAlignment = TextPosition.Center
		Me.btnSend.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSend.TextForeColor = System.Drawing.SystemColors.ControlText
		Me.btnSend.TextPadding = New System.Windows.Forms.Padding(5)
		Me.btnSend.TextPosition = TextPosition.Right
		Me.btnSend.TextShow = True
		Me.btnSend.TextString = "Send Direct IO"
		Me.btnSend.ToolTipText = "This will send Direct IO data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from above fields"
		'
		'DirectIOForm
		'
		Me.AcceptButton = Me.cmdSend
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(292, 164)
		Me.Controls.Add(Me.btnSend)
		Me.Controls.Add(Me.txtString)
		Me.Controls.Add(Me.txtData)
		Me.Controls.Add(Me.txtEventNumber)
		Me.Controls.Add(Me.cmdSend)
		Me.Controls.Add(Me._Label_2)
		Me.Controls.Add(Me._Label_1)
		Me.Controls.Add(Me._Label_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
		Me.HelpButton = True
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(600, 188)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(300, 188)
		Me.Name = "DirectIOForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Direct IO"
		CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents btnSend As OposAdmin.TmGradientButton
#End Region 
End Class
