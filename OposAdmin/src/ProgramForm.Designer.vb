<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents MetroX As AxMetroX2.AxMetroX
    Public ToolTip1 As ToolTip
    Public WithEvents cmdClose As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Public WithEvents fraFailure As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label0 As Label
    Public WithEvents fraSuccess As Panel
    Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramForm))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.MetroX = New AxMetroX2.AxMetroX
        Me.fraSuccess = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label0 = New System.Windows.Forms.Label
        Me.fraFailure = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.MetroX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSuccess.SuspendLayout()
        Me.fraFailure.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Location = New System.Drawing.Point(93, 219)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'MetroX
        '
        Me.MetroX.Enabled = True
        Me.MetroX.Location = New System.Drawing.Point(2, 1)
        Me.MetroX.Name = "MetroX"
        Me.MetroX.OcxState = CType(resources.GetObject("MetroX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MetroX.Size = New System.Drawing.Size(283, 256)
        Me.MetroX.TabIndex = 0
        '
        'fraSuccess
        '
        Me.fraSuccess.BackColor = System.Drawing.SystemColors.InfoText
        Me.fraSuccess.Controls.Add(Me.Label1)
        Me.fraSuccess.Controls.Add(Me.Label0)
        Me.fraSuccess.Location = New System.Drawing.Point(2, 1)
        Me.fraSuccess.Name = "fraSuccess"
        Me.fraSuccess.Size = New System.Drawing.Size(283, 256)
        Me.fraSuccess.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(27, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 75)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Your scanner has been configured correctly and is ready to be used with the OPOS " & _
            "driver. "
        '
        'Label0
        '
        Me.Label0.AutoSize = True
        Me.Label0.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label0.Location = New System.Drawing.Point(23, 15)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(185, 18)
        Me.Label0.TabIndex = 0
        Me.Label0.Tag = ""
        Me.Label0.Text = "Configuration Success!"
        '
        'fraFailure
        '
        Me.fraFailure.BackColor = System.Drawing.SystemColors.InfoText
        Me.fraFailure.Controls.Add(Me.Label3)
        Me.fraFailure.Controls.Add(Me.Label2)
        Me.fraFailure.Location = New System.Drawing.Point(2, 1)
        Me.fraFailure.Name = "fraFailure"
        Me.fraFailure.Size = New System.Drawing.Size(283, 256)
        Me.fraFailure.TabIndex = 3
        Me.fraFailure.Text = "GroupBox1"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(23, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 151)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "The scanner could not be configured to work with the OPOS driver. Please make sure" & _
            " you have the correct model number and serial port selected before attempting to " & _
            "program the scanner"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(22, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(197, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Configuration Failure"
        '
        'ProgramForm
        '
        Me.ClientSize = New System.Drawing.Size(287, 257)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.MetroX)
        Me.Controls.Add(Me.fraSuccess)
        Me.Controls.Add(Me.fraFailure)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "ProgramForm"
        CType(Me.MetroX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSuccess.ResumeLayout(False)
        Me.fraSuccess.PerformLayout()
        Me.fraFailure.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
