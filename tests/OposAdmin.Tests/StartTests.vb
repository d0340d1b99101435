Imports Microsoft.Win32

''' <summary>
''' Checks the main window's start-up and navigation: what Load reads from the admin and scanner
''' registry keys, what closing writes back, and which tab each File and Test menu item selects.
''' Each test starts from FreshRegistry and closes the window in Finally through CloseMain.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartLoadsListsAndRestoresPositionAndTab()
        FreshRegistry()
        ' Position is stored in twips at 15 per pixel, so 1500 and 1200 become the Location (100,
        ' 80) asserted below.
        Registry.CurrentUser.CreateSubKey(AdminKey).SetValue("Left", "1500")
        Registry.CurrentUser.CreateSubKey(AdminKey).SetValue("Top", "1200")
        Registry.CurrentUser.CreateSubKey(AdminKey).SetValue("SelectedTab", "2")
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            Assert.Equal("OPOS Administrator v2.0.0.0", f.Text)
            Assert.Equal(5, f.uxTabControl.TabCount)
            Assert.Equal(2, f.uxTabControl.SelectedIndex)
            Assert.Equal(New Drawing.Point(100, 80), f.Location)
            Assert.Equal(64, f.lstNewComPort.Items.Count)
            Assert.Contains("front", f.lstSimpleDeviceName(0).Items.Cast(Of Object).Select(Function(o) o.ToString()))
            Assert.False(f.lstLogLevel.Visible)
            f.uxTabControl.SelectedIndex = 4
            ' On close, the left of 40 pixels is written back as 600 (40 × 15), and tab 4 replaces
            ' the stored 2; both are read after CloseMain.
            f.Location = New Drawing.Point(40, 20)
        Finally
            CloseMain(f)
        End Try
        Assert.Equal("4", Registry.CurrentUser.OpenSubKey(AdminKey).GetValue("SelectedTab").ToString())
        Assert.Equal("600", Registry.CurrentUser.OpenSubKey(AdminKey).GetValue("Left").ToString())
    End Sub

    <Fact>
    Public Sub FileAndTestMenusSwitchTabsAndQuitCloses()
        FreshRegistry()
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.mnuTestSimple.PerformClick()
            Assert.Equal(2, f.uxTabControl.SelectedIndex)
            f.mnuTestDetailed.PerformClick()
            Assert.Equal(3, f.uxTabControl.SelectedIndex)
            f.mnuTestInfo.PerformClick()
            Assert.Equal(4, f.uxTabControl.SelectedIndex)
            f.mnuFileOpen.PerformClick()
            Assert.Equal(1, f.uxTabControl.SelectedIndex)
            f.mnuFileNew.PerformClick()
            Assert.Equal(0, f.uxTabControl.SelectedIndex)
            f.mnuFileQuit.PerformClick()
            ' Quit only has to dispose the form; Pump returns True as soon as IsDisposed holds
            ' within the 500 ms.
            Assert.True(Pump(500, Function() f.IsDisposed))
        Finally
            CloseMain(f)
        End Try
    End Sub
End Class
