<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TmPropertyGridForm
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
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher
        Me._uxPropertyGrid = New System.Windows.Forms.PropertyGrid
        Me._bntCancel = New System.Windows.Forms.Button
        Me._bntOK = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        '_uxPropertyGrid
        '
        Me._uxPropertyGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._uxPropertyGrid.LineColor = System.Drawing.SystemColors.ScrollBar
        Me._uxPropertyGrid.Location = New System.Drawing.Point(0, 0)
        Me._uxPropertyGrid.Name = "_uxPropertyGrid"
        Me._uxPropertyGrid.Size = New System.Drawing.Size(191, 260)
        Me._uxPropertyGrid.TabIndex = 17
        '
        '_bntCancel
        '
        Me._bntCancel.Location = New System.Drawing.Point(89, 3)
        Me._bntCancel.Name = "_bntCancel"
        Me._bntCancel.Size = New System.Drawing.Size(77, 24)
        Me._bntCancel.TabIndex = 18
        Me._bntCancel.Text = "Cancel"
        Me._bntCancel.UseVisualStyleBackColor = True
        '
        '_bntOK
        '
        Me._bntOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._bntOK.Location = New System.Drawing.Point(6, 3)
        Me._bntOK.Name = "_bntOK"
        Me._bntOK.Size = New System.Drawing.Size(77, 24)
        Me._bntOK.TabIndex = 19
        Me._bntOK.Text = "OK"
        Me._bntOK.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me._bntCancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me._bntOK, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 264)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(173, 32)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'TmPropertyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(192, 300)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me._uxPropertyGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "TmPropertyForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form Property Editor"
        Me.TopMost = True
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents _uxPropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents _bntOK As System.Windows.Forms.Button
    Friend WithEvents _bntCancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
