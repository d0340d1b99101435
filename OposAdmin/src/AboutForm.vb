' Shows an About dialog whose labels are filled from the assembly's application info when the form
' loads. OK closes it, and clicking the logo opens a web page in a browser found at a fixed path.
Option Strict Off
Option Explicit On

Friend Class AboutForm
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		Me.Close()
	End Sub
	
	Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        With My.Application.Info
            Me.Text = "About " & .Title
            lblVersion.Text = "Version " & .Version.Major & "." & .Version.Minor & "." & .Version.Build & "." & .Version.Revision
            lblCopyright.Text = .Copyright
            ' Shows the title and product name on two separate lines.
            lblTitle.Text = .Title & vbCrLf & .ProductName
            lblDescription.Text = .Description
        End With
	End Sub

    Private Sub uxLogoControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxLogoControl.Click
        ' Checks for the executable first, so on a machine without it the click does nothing
        ' instead of reaching Shell.
        If System.IO.File.Exists("C:\Program Files\Internet Explorer\iexplore.exe") Then
            Shell("C:\Program Files\Internet Explorer\iexplore.exe www.honeywellaidc.com", AppWinStyle.NormalFocus)
        End If
    End Sub
    Private Sub TmGradientButton1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TmGradientButton1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
