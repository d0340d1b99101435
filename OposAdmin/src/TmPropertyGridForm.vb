' Dialog form around a PropertyGrid. OK and Cancel both hide the form instead of closing it, so
' the caller can still read IsCanceled once the dialog is gone. Only OK raises PropertyChanged.
Imports System.Windows.Forms
Public Class TmPropertyGridForm
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public IsClosed As Boolean = False
    Public IsCanceled As Boolean = False
    ''' <summary>
    ''' The getter and setter only read and write _uxPropertyGrid. Assigning a grid here does not
    ''' add it to the form's controls.
    ''' </summary>
    Public Property PropertyGrid() As PropertyGrid
        Get
            Return _uxPropertyGrid
        End Get
        Set(ByVal value As PropertyGrid)
            _uxPropertyGrid = value
        End Set
    End Property
    Private Sub TmPropertyGridForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub TmPropertyGridForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        IsClosed = False
    End Sub

    Private Sub _bntOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _bntOK.Click
        IsCanceled = False
        ' Hiding keeps the instance and its flags alive for the caller to inspect.
        Me.Hide()
        ' This is raised after the form is hidden and with no sender. Handlers therefore see
        ' IsCanceled already set to False.
        RaiseEvent PropertyChanged(Nothing, EventArgs.Empty)
    End Sub

    Private Sub _bntCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _bntCancel.Click
        IsCanceled = True
        Me.Hide()
    End Sub

End Class
