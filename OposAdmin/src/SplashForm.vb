' Shows the company, description, title, product name and version from an assembly info object, by
' default the running application's, on a splash form. On load it raises FormLoading, fills the
' labels, waits 1.5 seconds, then raises FormLoaded.
Imports System.ComponentModel

Public Class SplashForm
    Public Event FormLoading()
    Public Event FormLoaded()
    Private _AsmbInfo As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo = My.Application.Info
    Private _Loaded As Boolean = False
    Private Sub SplashForm_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        RaiseEvent FormLoading()
        ' Must be set before UpdateInfo, which leaves the labels untouched until the form has
        ' loaded.
        _Loaded = True
        UpdateInfo()
        System.Threading.Thread.Sleep(1500)
        RaiseEvent FormLoaded()
    End Sub
    Public Sub UpdateInfo(ByVal AsmbInfo As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo)
        _AsmbInfo = AsmbInfo
        UpdateInfo()
    End Sub
    Public Sub UpdateInfo()
        If _Loaded Then
            Me._uxSoftwareCompany.Text = _AsmbInfo.CompanyName
            Me._uxSoftwareDescription.Text = _AsmbInfo.Description
            Me._uxSoftwareTitle.Text = _AsmbInfo.Title & vbCrLf & _AsmbInfo.ProductName
            Dim v As Version = _AsmbInfo.Version
            Me._uxSoftwareVersion.Text = _
                v.Major & "." & _
                v.Minor & "." & _
                v.Build & "." & _
                v.Revision
            v = Nothing
        End If
    End Sub
    <Category(".TmSoftwareInfo"), _
     Browsable(False)> Public Property AsmbInfo() As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        Get
            Return _AsmbInfo
        End Get
        Set(ByVal Value As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo)
            ' Unlike the UpdateInfo overload, setting this does not refresh the labels.
            _AsmbInfo = Value
        End Set
    End Property
End Class
