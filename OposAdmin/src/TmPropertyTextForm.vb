' Text-entry dialog that records the user's choice in IsCanceled and hides itself instead of
' closing. TmPropertyTextEditor fills txtInput before the dialog is shown and reads txtInput and
' IsCanceled afterwards. Only OK raises PropertyChanged.
Imports System.Windows.Forms
Public Class TmPropertyTextForm
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public IsClosed As Boolean = False
    Public IsCanceled As Boolean = False

    Private Sub TmPropertyTextForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub TmPropertyTextForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        IsClosed = False
        ' With the prefilled value selected, the first keystroke replaces it.
        txtInput.SelectAll()

    End Sub

    Private Sub _bntOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _bntOK.Click
        IsCanceled = False
        Me.Hide()
        RaiseEvent PropertyChanged(Nothing, EventArgs.Empty)
    End Sub

    Private Sub _bntCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _bntCancel.Click
        IsCanceled = True
        Me.Hide()
    End Sub

    Private Sub txtInput_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtInput.PreviewKeyDown
        ' Escape only sets the flag and does not hide the form. A later OK click resets the flag
        ' to False.
        If e.KeyCode = Keys.Escape Then
            IsCanceled = True
        End If

    End Sub

End Class
