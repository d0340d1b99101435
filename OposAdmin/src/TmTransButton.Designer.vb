<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TmTransButton
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.uxBaseButton = New TmTransButtonBase
        Me.TmColorWithAlpha1 = New TmColorWithAlpha
        Me.TmColorWithAlpha2 = New TmColorWithAlpha
        Me.SuspendLayout()
        '
        'uxBaseButton
        '
        Me.uxBaseButton.BackColor = System.Drawing.Color.Transparent
        Me.uxBaseButton.Border = True
        Me.uxBaseButton.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.uxBaseButton.Colors.Add(Me.TmColorWithAlpha1)
        Me.uxBaseButton.Colors.Add(Me.TmColorWithAlpha2)
        Me.uxBaseButton.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.uxBaseButton.CornerRadius = 20
        Me.uxBaseButton.Corners = OposAdmin.Corner.All
        Me.uxBaseButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxBaseButton.Gradient = True
        Me.uxBaseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.uxBaseButton.GradientOffset = 1.0!
        Me.uxBaseButton.GradientSize = New System.Drawing.Size(0, 0)
        Me.uxBaseButton.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.uxBaseButton.Grayscale = False
        Me.uxBaseButton.Image = Nothing
        Me.uxBaseButton.ImageAlpha = 100
        Me.uxBaseButton.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.uxBaseButton.ImagePosition = OposAdmin.ImagePosition.Left
        Me.uxBaseButton.ImageScale = True
        Me.uxBaseButton.ImageSize = New System.Drawing.Size(48, 48)
        Me.uxBaseButton.Location = New System.Drawing.Point(0, 0)
        Me.uxBaseButton.Name = "uxBaseButton"
        Me.uxBaseButton.OnClickBoarderColor = System.Drawing.Color.White
        Me.uxBaseButton.OnClickMiddleColor = System.Drawing.Color.LightGray
        Me.uxBaseButton.Rounded = True
        Me.uxBaseButton.Size = New System.Drawing.Size(150, 150)
        Me.uxBaseButton.TabIndex = 0
        Me.uxBaseButton.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.uxBaseButton.TextForeColor = System.Drawing.Color.Black
        Me.uxBaseButton.TextPadding = New System.Windows.Forms.Padding(5)
        Me.uxBaseButton.TextShow = False
        Me.uxBaseButton.TextString = "Button"
        '
        'TmColorWithAlpha1
        '
        Me.TmColorWithAlpha1.Alpha = 255
        Me.TmColorWithAlpha1.Color = System.Drawing.Color.White
        Me.TmColorWithAlpha1.Parent = Me.uxBaseButton
        '
        'TmColorWithAlpha2
        '
        Me.TmColorWithAlpha2.Alpha = 255
        Me.TmColorWithAlpha2.Color = System.Drawing.Color.LightGray
        Me.TmColorWithAlpha2.Parent = Me.uxBaseButton
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxBaseButton)
        Me.Name = "UserControl1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxBaseButton As TmTransButtonBase
    Friend WithEvents TmColorWithAlpha1 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha2 As OposAdmin.TmColorWithAlpha

End Class
