''' <summary>
''' Edits a value in a plain 300 by 300 PropertyGrid that shows the current object itself, so
''' changes apply to it directly, and GetEditedValue returns whatever object the grid holds.
''' GetEditControl must run first to create the grid. When the grid is hidden, CloseDropDownWindow
''' is called.
''' </summary>
Public Class TmPropertyGridEditor
    Inherits TmPropertyBaseEditor

    Private WithEvents myControl As System.Windows.Forms.PropertyGrid

    Protected Overrides Function GetEditControl(ByVal PropertyName As String, ByVal CurrentValue As Object) As Windows.Forms.Control
        myControl = New System.Windows.Forms.PropertyGrid()
        myControl.Size = New Drawing.Size(300, 300)
        myControl.Visible = True
        myControl.SelectedObject = CurrentValue
        Return myControl
    End Function

    Protected Overrides Function GetEditedValue(ByVal EditControl As Windows.Forms.Control, ByVal PropertyName As String, ByVal OldValue As Object) As Object
        Return myControl.SelectedObject
    End Function

    Private Sub myControl_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles myControl.VisibleChanged
        If Not myControl.Visible Then
            CloseDropDownWindow()
        End If
    End Sub

End Class
