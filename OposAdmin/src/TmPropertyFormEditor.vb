''' <summary>
''' Edits the value in a separate grid form, and cancelling keeps the old value.
''' </summary>
Public Class TmPropertyFormEditor
    Inherits TmPropertyBaseEditor

    ''' <summary>
    ''' Only the most recent control is held; each GetEditControl call replaces it.
    ''' </summary>
    Private WithEvents myControl As TmPropertyGridForm

    Protected Overrides Function GetEditControl(ByVal PropertyName As String, ByVal CurrentValue As Object) As Windows.Forms.Control
        myControl = New TmPropertyGridForm()
        myControl.Size = New Drawing.Size(300, 300)
        myControl.Text = PropertyName & " Editor"
        ' The grid changes the object it shows, so it shows a copy where one can be made, and a
        ' cancel leaves the old value as it was.
        If TypeOf CurrentValue Is ICloneable Then CurrentValue = CType(CurrentValue, ICloneable).Clone()
        myControl.PropertyGrid.SelectedObject = CurrentValue
        Return myControl
    End Function

    Protected Overrides Function GetEditedValue(ByVal EditControl As Windows.Forms.Control, ByVal PropertyName As String, ByVal OldValue As Object) As Object
        ' With no control yet, or a cancelled form, OldValue is returned unchanged.
        If myControl Is Nothing Then
            Return OldValue
        ElseIf myControl.IsCanceled Then
            Return OldValue
        Else
            Return myControl.PropertyGrid.SelectedObject
        End If
    End Function

End Class
