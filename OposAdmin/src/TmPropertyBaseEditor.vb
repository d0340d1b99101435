Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design

''' <summary>
''' Base of the Tm property editors. The subclass builds the edit control for the property and
''' reads the edited value back from it. A form is shown as a modal dialog, any other control in
''' the property grid's drop-down, which CloseDropDownWindow closes.
''' </summary>
Public MustInherit Class TmPropertyBaseEditor
    Inherits UITypeEditor

    Private edSvc As IWindowsFormsEditorService
    Private ctlEdit As Control

    Protected MustOverride Function GetEditControl(ByVal PropertyName As String, ByVal CurrentValue As Object) As Control

    Protected MustOverride Function GetEditedValue(ByVal EditControl As Control, ByVal PropertyName As String, ByVal OldValue As Object) As Object

    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        edSvc = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        If edSvc Is Nothing Then Return value

        Dim PropertyName As String = context.PropertyDescriptor.Name
        Dim EditControl As Control = GetEditControl(PropertyName, value)
        ctlEdit = EditControl
        If TypeOf EditControl Is Form Then
            AddHandler EditControl.VisibleChanged, AddressOf EditForm_VisibleChanged
            edSvc.ShowDialog(CType(EditControl, Form))
        Else
            edSvc.DropDownControl(EditControl)
        End If
        EditValue = GetEditedValue(EditControl, PropertyName, value)
        EditControl.Dispose()
    End Function

    ''' <summary>
    ''' The edit forms hide themselves on OK and Cancel. Mono ends a dialog only when it is closed,
    ''' so a hidden edit form is closed.
    ''' </summary>
    Private Sub EditForm_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim EditForm As Form = CType(sender, Form)
        If Not EditForm.Visible Then EditForm.Close()
    End Sub

    ''' <summary>
    ''' Closes the drop-down while it is open. A call made while the control is put into the still
    ''' hidden drop-down (its VisibleChanged fires then) is ignored: Mono's drop-down, closed before
    ''' it opens, shows empty and hangs.
    ''' </summary>
    Protected Sub CloseDropDownWindow()
        If ctlEdit IsNot Nothing AndAlso ctlEdit.Parent IsNot Nothing AndAlso ctlEdit.Parent.Visible Then
            edSvc.CloseDropDown()
        End If
    End Sub

End Class
