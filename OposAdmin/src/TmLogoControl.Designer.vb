<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TmLogoControl
    Inherits System.Windows.Forms.UserControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.uxGradPanel = New OposAdmin.TmGradientPanel()
        Me.TmColorWithAlpha1 = New OposAdmin.TmColorWithAlpha()
        Me.TmColorWithAlpha2 = New OposAdmin.TmColorWithAlpha()
        Me.TmColorWithAlpha3 = New OposAdmin.TmColorWithAlpha()
        Me.uxLogoLink = New System.Windows.Forms.Label()
        Me.uxToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.uxGradPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxGradPanel
        '
        Me.uxGradPanel.BackColor = System.Drawing.Color.Transparent
        Me.uxGradPanel.Border = False
        Me.uxGradPanel.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.uxGradPanel.Colors.Add(Me.TmColorWithAlpha1)
        Me.uxGradPanel.Colors.Add(Me.TmColorWithAlpha2)
        Me.uxGradPanel.Colors.Add(Me.TmColorWithAlpha3)
        Me.uxGradPanel.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.uxGradPanel.Controls.Add(Me.uxLogoLink)
        Me.uxGradPanel.CornerRadius = 20
        Me.uxGradPanel.Corners = OposAdmin.Corner.All
        Me.uxGradPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxGradPanel.Gradient = True
        Me.uxGradPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.uxGradPanel.GradientOffset = 1.0!
        Me.uxGradPanel.GradientSize = New System.Drawing.Size(0, 0)
        Me.uxGradPanel.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.uxGradPanel.Grayscale = False
        Me.uxGradPanel.Image = Nothing
        Me.uxGradPanel.ImageAlpha = 75
        Me.uxGradPanel.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.uxGradPanel.ImagePosition = OposAdmin.ImagePosition.Left
        Me.uxGradPanel.ImageScale = True
        Me.uxGradPanel.ImageSize = New System.Drawing.Size(48, 48)
        Me.uxGradPanel.Location = New System.Drawing.Point(0, 0)
        Me.uxGradPanel.Name = "uxGradPanel"
        Me.uxGradPanel.Rounded = False
        Me.uxGradPanel.Size = New System.Drawing.Size(199, 47)
        Me.uxGradPanel.TabIndex = 0
        Me.uxGradPanel.TextData.AutoSize = True
        Me.uxGradPanel.TextData.BackColor = System.Drawing.Color.Transparent
        Me.uxGradPanel.TextData.Font = New System.Drawing.Font("Verdana", 8.75!)
        Me.uxGradPanel.TextData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uxGradPanel.TextData.Location = New System.Drawing.Point(4, 4)
        Me.uxGradPanel.TextData.Name = "lblText"
        Me.uxGradPanel.TextData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxGradPanel.TextData.Size = New System.Drawing.Size(33, 14)
        Me.uxGradPanel.TextData.TabIndex = 0
        Me.uxGradPanel.TextData.Text = "Title"
        Me.uxGradPanel.TextData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxGradPanel.TextData.Visible = False
        Me.uxGradPanel.TextPadding = New System.Windows.Forms.Padding(5)
        Me.uxGradPanel.TextShow = False
        '
        'TmColorWithAlpha1
        '
        Me.TmColorWithAlpha1.Alpha = 255
        Me.TmColorWithAlpha1.Color = System.Drawing.Color.LightGray
        Me.TmColorWithAlpha1.Parent = Me.uxGradPanel
        '
        'TmColorWithAlpha2
        '
        Me.TmColorWithAlpha2.Alpha = 255
        Me.TmColorWithAlpha2.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha2.Parent = Me.uxGradPanel
        '
        'TmColorWithAlpha3
        '
        Me.TmColorWithAlpha3.Alpha = 255
        Me.TmColorWithAlpha3.Color = System.Drawing.Color.LightGray
        Me.TmColorWithAlpha3.Parent = Me.uxGradPanel
        '
        'uxLogoLink
        '
        Me.uxLogoLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxLogoLink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxLogoLink.Font = New System.Drawing.Font("Britannic Bold", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxLogoLink.ForeColor = System.Drawing.Color.Red
        Me.uxLogoLink.Location = New System.Drawing.Point(0, 0)
        Me.uxLogoLink.Name = "uxLogoLink"
        Me.uxLogoLink.Size = New System.Drawing.Size(199, 47)
        Me.uxLogoLink.TabIndex = 1
        Me.uxLogoLink.Text = "Honeywell"
        Me.uxLogoLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxToolTip
        '
        Me.uxToolTip.AutoPopDelay = 5000
        Me.uxToolTip.InitialDelay = 300
        Me.uxToolTip.ReshowDelay = 100
        Me.uxToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.uxToolTip.ToolTipTitle = " Info"
        '
        'TmLogoControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.uxGradPanel)
        Me.Name = "TmLogoControl"
        Me.Size = New System.Drawing.Size(199, 47)
        Me.uxGradPanel.ResumeLayout(False)
        Me.uxGradPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxGradPanel As OposAdmin.TmGradientPanel
    Friend WithEvents TmColorWithAlpha1 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha2 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha3 As OposAdmin.TmColorWithAlpha
    Friend WithEvents uxLogoLink As System.Windows.Forms.Label
    Friend WithEvents uxToolTip As System.Windows.Forms.ToolTip

End Class
