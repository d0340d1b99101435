<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class RetrieveStatisticsForm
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
	Public WithEvents cmdRetrieveStatistics As System.Windows.Forms.Button
	Public WithEvents txtStatBuffString As System.Windows.Forms.TextBox
	Public WithEvents lblRetrieveStatsResultCode As System.Windows.Forms.Label
	Public WithEvents _Label_2 As System.Windows.Forms.Label
	Public WithEvents lblStats As System.Windows.Forms.Label
	Public WithEvents _Label_0 As System.Windows.Forms.Label
	Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RetrieveStatisticsForm))
		Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.lblRetrieveStatsResultCode = New System.Windows.Forms.Label
		Me.lblStats = New System.Windows.Forms.Label
		Me.txtStatBuffString = New System.Windows.Forms.TextBox
		Me.txtStats = New System.Windows.Forms.TextBox
		Me.cmdRetrieveStatistics = New System.Windows.Forms.Button
		Me._Label_2 = New System.Windows.Forms.Label
		Me._Label_0 = New System.Windows.Forms.Label
		Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.btnRetrieveStatistics = New OposAdmin.TmGradientButton
		Me.statstStrip = New System.Windows.Forms.StatusStrip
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
		Me.uxToolTip.ToolTipTitle = " Info"
		'
		'lblRetrieveStatsResultCode
		'
		Me.lblRetrieveStatsResultCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblRetrieveStatsResultCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblRetrieveStatsResultCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRetrieveStatsResultCode.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lblRetrieveStatsResultCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
		Me.lblRetrieveStatsResultCode.Location = New System.Drawing.Point(124, 36)
		Me.lblRetrieveStatsResultCode.Name = "lblRetrieveStatsResultCode"
		Me.lblRetrieveStatsResultCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRetrieveStatsResultCode.Size = New System.Drawing.Size(324, 20)
		Me.lblRetrieveStatsResultCode.TabIndex = 5
		Me.lblRetrieveStatsResultCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.uxToolTip.SetToolTip(Me.lblRetrieveStatsResultCode, "This is the return code sent back by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the last call of OPOS method" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		'
		'lblStats
		'
		Me.lblStats.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblStats.BackColor = System.Drawing.SystemColors.Control
		Me.lblStats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblStats.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStats.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStats.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me.lblStats, CType(1, Short))
		Me.lblStats.Location = New System.Drawing.Point(4, 64)
		Me.lblStats.Name = "lblStats"
		Me.lblStats.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStats.Size = New System.Drawing.Size(574, 372)
		Me.lblStats.TabIndex = 3
		Me.uxToolTip.SetToolTip(Me.lblStats, "This contains retrieved statistics data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the service object.")
		Me.lblStats.Visible = False
		'
		'txtStatBuffString
		'
		Me.txtStatBuffString.AcceptsReturn = True
		Me.txtStatBuffString.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtStatBuffString.BackColor = System.Drawing.SystemColors.Window
		Me.txtStatBuffString.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStatBuffString.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtStatBuffString.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStatBuffString.Location = New System.Drawing.Point(120, 4)
		Me.txtStatBuffString.MaxLength = 0
		Me.txtStatBuffString.Name = "txtStatBuffString"
		Me.txtStatBuffString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStatBuffString.Size = New System.Drawing.Size(330, 23)
		Me.txtStatBuffString.TabIndex = 1
		Me.uxToolTip.SetToolTip(Me.txtStatBuffString, """""     - retrieve ALL statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """U_"" - retrieve UnifiedPOS defined statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """M_"" - retrieve manufacturer defined st" & _
                "atistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *     - retrieve specific statistics where * is its name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		'
		'txtStats
		'
		Me.txtStats.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtStats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtStats.Font = New System.Drawing.Font("Lucida Console", 8.25!)
		Me.txtStats.Location = New System.Drawing.Point(4, 64)
		Me.txtStats.Multiline = True
		Me.txtStats.Name = "txtStats"
		Me.txtStats.ReadOnly = True
		Me.txtStats.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtStats.Size = New System.Drawing.Size(574, 372)
		Me.txtStats.TabIndex = 162
		Me.uxToolTip.SetToolTip(Me.txtStats, "This contains retrieved statistics data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the service object.")
		'
		'cmdRetrieveStatistics
		'
		Me.cmdRetrieveStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdRetrieveStatistics.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRetrieveStatistics.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdRetrieveStatistics.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRetrieveStatistics.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRetrieveStatistics.Image = My.Resources.Resources.Paste
		Me.cmdRetrieveStatistics.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdRetrieveStatistics.Location = New System.Drawing.Point(454, 4)
		Me.cmdRetrieveStatistics.Name = "cmdRetrieveStatistics"
		Me.cmdRetrieveStatistics.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRetrieveStatistics.Size = New System.Drawing.Size(124, 56)
		Me.cmdRetrieveStatistics.TabIndex = 2
		Me.cmdRetrieveStatistics.Text = "&Retrieve " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Statistics "
		Me.cmdRetrieveStatistics.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdRetrieveStatistics.UseVisualStyleBackColor = False
		Me.cmdRetrieveStatistics.Visible = False
		'
		'_Label_2
		'
		Me._Label_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_2, CType(2, Short))
		Me._Label_2.Location = New System.Drawing.Point(8, 36)
		Me._Label_2.Name = "_Label_2"
		Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_2.Size = New System.Drawing.Size(108, 20)
		Me._Label_2.TabIndex = 4
		Me._Label_2.Text = "Result Code:"
		'
		'_Label_0
		'
		Me._Label_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_0, CType(0, Short))
		Me._Label_0.Location = New System.Drawing.Point(8, 8)
		Me._Label_0.Name = "_Label_0"
		Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_0.Size = New System.Drawing.Size(108, 17)
		Me._Label_0.TabIndex = 0
		Me._Label_0.Text = "Statistics Buffer string:"
		'
		'btnRetrieveStatistics
		'
		Me.btnRetrieveStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnRetrieveStatistics.BoarderColor = System.Drawing.Color.Black
		Me.btnRetrieveStatistics.ContentPadding = New System.Windows.Forms.Padding(4)
		Me.btnRetrieveStatistics.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnRetrieveStatistics.GradientBottomColor = System.Drawing.Color.LightGray
		Me.btnRetrieveStatistics.GradientMiddleColor = System.Drawing.Color.DarkGray
		Me.btnRetrieveStatistics.GradientTopColor = System.Drawing.Color.White
		Me.btnRetrieveStatistics.HighlightColor = System.Drawing.Color.Blue
		Me.btnRetrieveStatistics.Image = My.Resources.Resources.Paste
		Me.btnRetrieveStatistics.ImageAlpha = 100
		Me.btnRetrieveStatistics.ImagePadding = New System.Windows.Forms.Padding(5)
		Me.btnRetrieveStatistics.ImagePosition = OposAdmin.ImagePosition.Left
		Me.btnRetrieveStatistics.ImageScale = True
		Me.btnRetrieveStatistics.ImageScaleSize = New System.Drawing.Size(90, 90)
		Me.btnRetrieveStatistics.ImageSize = New System.Drawing.Size(48, 48)
		Me.btnRetrieveStatistics.Location = New System.Drawing.Point(454, 4)
		Me.btnRetrieveStatistics.Margin = New System.Windows.Forms.Padding(14, 11, 14, 11)
		Me.btnRetrieveStatistics.Name = "btnRetrieveStatistics"
		Me.btnRetrieveStatistics.Size = New System.Drawing.Size(124, 56)
		Me.btnRetrieveStatistics.TabIndex = 161
		Me.btnRetrieveStatistics.TextAlignment = OposAdmin.TextPosition.Center
		Me.btnRetrieveStatistics.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnRetrieveStatistics.TextForeColor = System.Drawing.SystemColors.ControlText
		Me.btnRetrieveStatistics.TextPadding = New System.Windows.Forms.Padding(5)
		Me.btnRetrieveStatistics.TextPosition = OposAdmin.TextPosition.Right
		Me.btnRetrieveStatistics.TextShow = True
		Me.btnRetrieveStatistics.TextString = "Retrieve Statistics"
		Me.btnRetrieveStatistics.ToolTipText = "This button will invoke the OPOS Retrive Statistics method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method allows an application to retriv" & _
            "e statistics based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the Statistics Buffer field from the Service Object."
		'
		'statstStrip
		'
		Me.statstStrip.AutoSize = False
		Me.statstStrip.Location = New System.Drawing.Point(0, 440)
		Me.statstStrip.Name = "statstStrip"
		Me.statstStrip.Size = New System.Drawing.Size(582, 16)
		Me.statstStrip.TabIndex = 163
		Me.statstStrip.Text = "StatusStrip1"
		'
		'RetrieveStatisticsForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(582, 456)
		Me.Controls.Add(Me.statstStrip)
		Me.Controls.Add(Me.btnRetrieveStatistics)
		Me.Controls.Add(Me.cmdRetrieveStatistics)
		Me.Controls.Add(Me.txtStatBuffString)
		Me.Controls.Add(Me.lblRetrieveStatsResultCode)
		Me.Controls.Add(Me._Label_2)
		Me.Controls.Add(Me._Label_0)
		Me.Controls.Add(Me.txtStats)
		Me.Controls.Add(Me.lblStats)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(152, 176)
		Me.MinimumSize = New System.Drawing.Size(580, 380)
		Me.Name = "RetrieveStatisticsForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Retrieve Statistics"
		CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents btnRetrieveStatistics As OposAdmin.TmGradientButton
	Friend WithEvents txtStats As System.Windows.Forms.TextBox
    Friend WithEvents statstStrip As System.Windows.Forms.StatusStrip
#End Region 
End Class
