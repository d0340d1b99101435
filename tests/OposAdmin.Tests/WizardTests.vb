Imports Microsoft.Win32

Public Class WizardTests
    <Fact>
    Public Sub FirstStartWizardCreatesAProfileListedAtOnceAndCanStayClosed()
        ' The registry is reset with the wizard flag set, so opening the main form should bring
        ' the wizard up without any user action.
        FreshRegistry(wizard:=True)
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            Assert.True(Pump(3000, Function() OpenForm(Of OposAdmin.WizardForm)() IsNot Nothing))
            Dim w As OposAdmin.WizardForm = OpenForm(Of OposAdmin.WizardForm)()
            w.lstDeviceType.SelectedIndex = 0
            w.txtDeviceName.Text = "wiz"
            w.lstInterface.SelectedIndex = 0
            ' Index 2 picks the third serial port entry; the assertion below expects it stored as
            ' "3".
            w.lstSerialPort.SelectedIndex = 2
            w.chkStartup.Checked = False
            Click(w.btnCreate)
            ' The create button must close the wizard within the wait limit.
            Assert.True(Pump(1000, Function() OpenForm(Of OposAdmin.WizardForm)() Is Nothing))
            Assert.Equal("3", ReadValue(ScannerKey & "wiz", "Serial Port"))
            ' The new name must already appear in both lists on the open main form.
            Assert.Contains("wiz", f.lstExistingDeviceName(0).Items.Cast(Of Object).Select(Function(o) o.ToString()))
            Assert.Contains("wiz", f.lstInfoDeviceName(0).Items.Cast(Of Object).Select(Function(o) o.ToString()))
            Assert.Equal("1", Registry.CurrentUser.OpenSubKey(AdminKey).GetValue("StartupWizard").ToString())
        Finally
            ' The main form is closed even when an assertion fails.
            CloseMain(f)
        End Try
    End Sub
End Class
