<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.uxBackgroundPanel = New TmGradientPanel
        Me.TmColorWithAlpha1 = New TmColorWithAlpha
        Me.TmColorWithAlpha2 = New TmColorWithAlpha
        Me.Label2 = New System.Windows.Forms.Label
        Me._uxSoftwareVersion = New System.Windows.Forms.Label
        Me._uxSoftwareTitle = New System.Windows.Forms.Label
        Me._uxCompanyLbl = New System.Windows.Forms.Label
        Me._uxVersionLbl = New System.Windows.Forms.Label
        Me._uxSoftwareCompany = New System.Windows.Forms.Label
        Me._uxSoftwareDescription = New System.Windows.Forms.Label
        Me._uxDescriptionLb = New System.Windows.Forms.Label
        Me.uxBackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxBackgroundPanel
        '
        Me.uxBackgroundPanel.BackColor = System.Drawing.Color.White
        Me.uxBackgroundPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.uxBackgroundPanel.Border = True
        Me.uxBackgroundPanel.BorderColor = System.Drawing.Color.Black
        Me.uxBackgroundPanel.Colors.Add(Me.TmColorWithAlpha1)
        Me.uxBackgroundPanel.Colors.Add(Me.TmColorWithAlpha2)
        Me.uxBackgroundPanel.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.uxBackgroundPanel.Controls.Add(Me.Label2)
        Me.uxBackgroundPanel.Controls.Add(Me._uxSoftwareVersion)
        Me.uxBackgroundPanel.Controls.Add(Me._uxSoftwareTitle)
        Me.uxBackgroundPanel.Controls.Add(Me._uxCompanyLbl)
        Me.uxBackgroundPanel.Controls.Add(Me._uxVersionLbl)
        Me.uxBackgroundPanel.Controls.Add(Me._uxSoftwareCompany)
        Me.uxBackgroundPanel.Controls.Add(Me._uxSoftwareDescription)
        Me.uxBackgroundPanel.Controls.Add(Me._uxDescriptionLb)
        Me.uxBackgroundPanel.CornerRadius = 20
        Me.uxBackgroundPanel.Corners = Corner.All
        Me.uxBackgroundPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxBackgroundPanel.Gradient = True
        Me.uxBackgroundPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.uxBackgroundPanel.GradientOffset = 1.0!
        Me.uxBackgroundPanel.GradientSize = New System.Drawing.Size(0, 0)
        Me.uxBackgroundPanel.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.uxBackgroundPanel.Grayscale = False
        Me.uxBackgroundPanel.Image = Nothing
        Me.uxBackgroundPanel.ImageAlpha = 75
        Me.uxBackgroundPanel.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.uxBackgroundPanel.ImagePosition = ImagePosition.BottomRight
        Me.uxBackgroundPanel.ImageScale = True
        Me.uxBackgroundPanel.ImageScaleSize = New System.Drawing.Size(100, 100)
        Me.uxBackgroundPanel.ImageSize = New System.Drawing.Size(48, 48)
        Me.uxBackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.uxBackgroundPanel.Name = "uxBackgroundPanel"
        Me.uxBackgroundPanel.Rounded = False
        Me.uxBackgroundPanel.Size = New System.Drawing.Size(580, 314)
        Me.uxBackgroundPanel.TabIndex = 37
        Me.uxBackgroundPanel.TextAlignment = TextPosition.Center
        Me.uxBackgroundPanel.TextData.Location = New System.Drawing.Point(0, 0)
        Me.uxBackgroundPanel.TextData.Name = ""
        Me.uxBackgroundPanel.TextData.TabIndex = 0
        Me.uxBackgroundPanel.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.uxBackgroundPanel.TextForeColor = System.Drawing.Color.Black
        Me.uxBackgroundPanel.TextPadding = New System.Windows.Forms.Padding(5)
        Me.uxBackgroundPanel.TextShow = False
        '
        'TmColorWithAlpha1
        '
        Me.TmColorWithAlpha1.Alpha = 255
        Me.TmColorWithAlpha1.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha1.Parent = Me.uxBackgroundPanel
        '
        'TmColorWithAlpha2
        '
        Me.TmColorWithAlpha2.Alpha = 255
        Me.TmColorWithAlpha2.Color = System.Drawing.SystemColors.ActiveCaptionText
        Me.TmColorWithAlpha2.Parent = Me.uxBackgroundPanel
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Britannic Bold", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(7, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(532, 56)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Honeywell"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_uxSoftwareVersion
        '
        Me._uxSoftwareVersion.BackColor = System.Drawing.Color.Transparent
        Me._uxSoftwareVersion.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxSoftwareVersion.ForeColor = System.Drawing.Color.Black
        Me._uxSoftwareVersion.Location = New System.Drawing.Point(113, 168)
        Me._uxSoftwareVersion.Name = "_uxSoftwareVersion"
        Me._uxSoftwareVersion.Size = New System.Drawing.Size(464, 22)
        Me._uxSoftwareVersion.TabIndex = 33
        Me._uxSoftwareVersion.Text = "2.2.1.2"
        '
        '_uxSoftwareTitle
        '
        Me._uxSoftwareTitle.BackColor = System.Drawing.Color.Transparent
        Me._uxSoftwareTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me._uxSoftwareTitle.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxSoftwareTitle.ForeColor = System.Drawing.Color.Black
        Me._uxSoftwareTitle.Location = New System.Drawing.Point(12, 92)
        Me._uxSoftwareTitle.Name = "_uxSoftwareTitle"
        Me._uxSoftwareTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._uxSoftwareTitle.Size = New System.Drawing.Size(560, 60)
        Me._uxSoftwareTitle.TabIndex = 12
        Me._uxSoftwareTitle.Text = "OPOS Administrator Configuration Utility" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OPOS Driver "
        Me._uxSoftwareTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_uxCompanyLbl
        '
        Me._uxCompanyLbl.BackColor = System.Drawing.Color.Transparent
        Me._uxCompanyLbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxCompanyLbl.ForeColor = System.Drawing.Color.Black
        Me._uxCompanyLbl.Location = New System.Drawing.Point(12, 200)
        Me._uxCompanyLbl.Name = "_uxCompanyLbl"
        Me._uxCompanyLbl.Size = New System.Drawing.Size(92, 22)
        Me._uxCompanyLbl.TabIndex = 31
        Me._uxCompanyLbl.Text = "Company:"
        Me._uxCompanyLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_uxVersionLbl
        '
        Me._uxVersionLbl.BackColor = System.Drawing.Color.Transparent
        Me._uxVersionLbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxVersionLbl.ForeColor = System.Drawing.Color.Black
        Me._uxVersionLbl.Location = New System.Drawing.Point(10, 168)
        Me._uxVersionLbl.Name = "_uxVersionLbl"
        Me._uxVersionLbl.Size = New System.Drawing.Size(92, 22)
        Me._uxVersionLbl.TabIndex = 29
        Me._uxVersionLbl.Text = "Version:"
        Me._uxVersionLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_uxSoftwareCompany
        '
        Me._uxSoftwareCompany.BackColor = System.Drawing.Color.Transparent
        Me._uxSoftwareCompany.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxSoftwareCompany.ForeColor = System.Drawing.Color.Black
        Me._uxSoftwareCompany.Location = New System.Drawing.Point(113, 200)
        Me._uxSoftwareCompany.Name = "_uxSoftwareCompany"
        Me._uxSoftwareCompany.Size = New System.Drawing.Size(464, 22)
        Me._uxSoftwareCompany.TabIndex = 35
        Me._uxSoftwareCompany.Text = "Honeywell Scanning and Mobility"
        '
        '_uxSoftwareDescription
        '
        Me._uxSoftwareDescription.BackColor = System.Drawing.Color.Transparent
        Me._uxSoftwareDescription.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxSoftwareDescription.ForeColor = System.Drawing.Color.Black
        Me._uxSoftwareDescription.Location = New System.Drawing.Point(116, 234)
        Me._uxSoftwareDescription.Name = "_uxSoftwareDescription"
        Me._uxSoftwareDescription.Size = New System.Drawing.Size(464, 56)
        Me._uxSoftwareDescription.TabIndex = 36
        Me._uxSoftwareDescription.Text = "This utility will configure a host system to use the OPOS driver and program a sc" & _
            "anner to interface with the OPOS driver."
        '
        '_uxDescriptionLb
        '
        Me._uxDescriptionLb.BackColor = System.Drawing.Color.Transparent
        Me._uxDescriptionLb.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._uxDescriptionLb.ForeColor = System.Drawing.Color.Black
        Me._uxDescriptionLb.Location = New System.Drawing.Point(12, 234)
        Me._uxDescriptionLb.Name = "_uxDescriptionLb"
        Me._uxDescriptionLb.Size = New System.Drawing.Size(92, 22)
        Me._uxDescriptionLb.TabIndex = 32
        Me._uxDescriptionLb.Text = "Description:"
        Me._uxDescriptionLb.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SplashForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(580, 314)
        Me.ControlBox = False
        Me.Controls.Add(Me.uxBackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SplashForm"
        Me.uxBackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _uxSoftwareTitle As System.Windows.Forms.Label
    Friend WithEvents _uxSoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents _uxSoftwareDescription As System.Windows.Forms.Label
    Friend WithEvents _uxSoftwareCompany As System.Windows.Forms.Label
    Friend WithEvents _uxVersionLbl As System.Windows.Forms.Label
    Friend WithEvents _uxCompanyLbl As System.Windows.Forms.Label
    Friend WithEvents _uxDescriptionLb As System.Windows.Forms.Label
    Friend WithEvents TmColorWithAlpha1 As TmColorWithAlpha
    Public WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents uxBackgroundPanel As TmGradientPanel
    Friend WithEvents TmColorWithAlpha2 As TmColorWithAlpha
End Class
