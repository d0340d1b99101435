' Uses a text-entry dialog as the edit control for TmPropertyBaseEditor and returns the typed text
' as the new value. GetEditControl stores the form it creates in myControl, and GetEditedValue
' reads that same instance, so GetEditControl must run first.
Imports System.Windows.Forms.Design
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel
Imports System.Drawing.Design
Public Class TmPropertyTextEditor
    Inherits TmPropertyBaseEditor
    Private WithEvents myControl As TmPropertyTextForm
    Protected Overrides Function GetEditControl(ByVal PropertyName As String, ByVal CurrentValue As Object) As Control
        myControl = New TmPropertyTextForm
        myControl.Size = New Size(400, 300)
        myControl.Text = PropertyName & " Editor"
        ' A Nothing CurrentValue throws a NullReferenceException here.
        myControl.txtInput.Text = CurrentValue.ToString
        Return myControl
    End Function

    Protected Overrides Function GetEditedValue(ByVal EditControl As System.Windows.Forms.Control, ByVal PropertyName As String, ByVal OldValue As Object) As Object
        ' If no form was created, or the user cancelled by button or Escape, OldValue is returned.
        ' Otherwise the result is always a String, whatever type OldValue had.
        If myControl Is Nothing Then Return OldValue
        If myControl.IsCanceled Then Return OldValue
        Return myControl.txtInput.Text
    End Function

End Class
