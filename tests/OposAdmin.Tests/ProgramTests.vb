''' <summary>
''' Drives scanner programming through the main window's buttons and checks what reaches the
''' scanner: the string handed to the programming dialog's MetroX object, and the device file for
''' the port, which Scanner seeds with a patterned configuration map followed by a software number.
''' NewScanner fills the New Profile tab. Click or Answering starts programming, and Dialog finds
''' the ProgramForm that results; CloseDialog presses that form's Close button before the next run.
''' Each test starts from FreshRegistry and ends in Done inside Finally, so a failed assertion still
''' closes every dialog and the main window.
''' </summary>
Public Class ProgramTests
    ''' <summary>The configuration map the scanner on the port returns: hex byte pairs, then the 6-character software number.</summary>
    Private Shared Function Map(Optional ByVal size As Integer = 1542) As Byte()
        ' Byte i is (i * 7 + 3) Mod 256, so the map starts 03 0A 11 and byte 409 is 0x32; the
        ' default 1542 bytes give 3084 hex digits when written without separators.
        Return Enumerable.Range(0, size).Select(Function(i) CByte((i * 7 + 3) Mod 256)).ToArray()
    End Function

    Private Shared Function Hex(ByVal bytes() As Byte, ByVal sep As String) As String
        Return String.Join(sep, bytes.Select(Function(b) b.ToString("X2")))
    End Function

    Private Shared Sub Scanner(ByVal port As Integer, ByVal software As String, Optional ByVal size As Integer = 1542)
        ' The file holds space-separated hex pairs followed directly by the software number, which
        ' is the layout the assertions later compare against.
        IO.File.WriteAllText(DeviceFile("COM" & port & ".cfg"), Hex(Map(size), " ") & software)
    End Sub

    ''' <summary>Fills in a serial scanner on COM3 on the New Profile tab.</summary>
    Private Shared Sub NewScanner(ByVal f As OposAdmin.MainForm, ByVal model As String, Optional ByVal scale As Integer = 0)
        f.uxTabControl.SelectedIndex = 0
        f.lstNewDeviceType.SelectedIndex = 0
        f.txtNewDeviceName.Text = "front"
        f.lstNewInterface.SelectedIndex = 0
        ' Index 2 is the third port, COM3, which matches the port number the tests pass to
        ' Scanner.
        f.lstNewComPort.SelectedIndex = 2
        ' A model missing from the list gives IndexOf -1, which clears the selection instead of
        ' throwing.
        f.lstNewModelNumber.SelectedIndex = f.lstNewModelNumber.Items.IndexOf(model)
        f.lstNewScale.SelectedIndex = scale
        Pump(50)
    End Sub

    ''' <summary>The programming dialog MainForm opened; its Close button ends it.</summary>
    Private Shared Function Dialog() As OposAdmin.ProgramForm
        ' Returns Nothing when no programming dialog is open; SingleOrDefault throws if two are
        ' open at once.
        Return Application.OpenForms.OfType(Of OposAdmin.ProgramForm)().SingleOrDefault()
    End Function

    Private Shared Sub CloseDialog()
        Click(Dialog().cmdClose)
        Pump(50)
    End Sub

    ''' <summary>Closes any programming dialog a failed test left open, then the main window.</summary>
    Private Shared Sub Done(ByVal f As OposAdmin.MainForm)
        ' ToList takes a snapshot first, because each Close removes a form from OpenForms while
        ' the loop runs.
        For Each d As Form In Application.OpenForms.OfType(Of OposAdmin.ProgramForm)().ToList()
            d.Close()
        Next
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub ProgramReadsChangesAndSendsTheConfigurationTwice()
        FreshRegistry()
        Scanner(3, "400312")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            NewScanner(f, "Stratos 20xx/21xx/23xx", 2) ' dual-cable scale: 16 + 4 + 2
            f.ChkCtrlCharMenuItem.Checked = True
            ' Programming must leave both program buttons as enabled or disabled as it found them.
            Dim before As Boolean() = {f.btnNewProgram.Enabled, f.btnExistingProgram.Enabled}
            Click(f.btnNewProgram)
            Assert.True(Dialog().fraSuccess.Visible)
            Assert.Equal("Configuration Success!", Dialog().Label0.Text)
            Assert.True(Dialog().cmdClose.Visible And Dialog().cmdClose.Enabled)
            Assert.Equal(before, {f.btnNewProgram.Enabled, f.btnExistingProgram.Enabled})
            Dim b() As Byte = Map()
            ' Each pair is an offset into the map and the value the program is expected to have
            ' written there; every other byte is kept.
            For Each p As Integer() In {({75, &H82}), ({155, &H50}), ({158, &H25}), ({160, &H98}), ({166, 0}), ({178, &HC0}),
                                        ({184, &HD}), ({198, &H80}), ({417, 1}), ({506, 2}), ({414, &H15}), ({277, &H80}), ({180, &H20})}
                b(p(0)) = CByte(p(1))
            Next
            b(248) = b(248) Or CByte(8)
            ' With this map, byte 409 goes from 0x32 to 0x32 (bit 4 is already set) and then to
            ' 0x30 after the low three bits are cleared.
            b(409) = (b(409) Or CByte(16)) And CByte(&HF8)
            b(410) = b(410) Or CByte(1)
            ' The dialog receives an "APM" prefix and unseparated hex, while the file below is
            ' rewritten without the spaces it was seeded with.
            Assert.Equal("APM" & Hex(b, ""), Dialog().MetroX.ScannerConfig)
            Assert.Equal(Hex(b, "") & "400312", IO.File.ReadAllText(DeviceFile("COM3.cfg")))
            CloseDialog()

            ' The programmed scanner keeps its memory format and software number, so it can be programmed again.
            f.ChkCtrlCharMenuItem.Checked = False
            Click(f.btnNewProgram)
            Assert.True(Dialog().fraSuccess.Visible)
            ' With the control-character menu item unchecked, byte 277 is expected as 0 instead of
            ' 0x80, and the rest of the map stays as programmed.
            b(277) = 0
            Assert.Equal(Hex(b, "") & "400312", IO.File.ReadAllText(DeviceFile("COM3.cfg")))
            CloseDialog()
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub NoScannerOnThePortShowsFailureAndRestoresTheButtons()
        FreshRegistry()
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            NewScanner(f, "Stratos 20xx/21xx/23xx")
            ' Saving a serial scanner asks whether to program it now.
            Answering(DialogResult.Yes, Sub() Click(f.btnSaveNewProfile))
            ' Answering records each box as caption, colon and text, so this matches the save
            ' prompt's caption.
            Assert.Contains(Answered, Function(a) a.StartsWith("Program Scanner?:"))
            Assert.True(Dialog().fraFailure.Visible)
            Assert.False(Dialog().fraSuccess.Visible)
            Assert.Equal("Configuration Failure", Dialog().Label2.Text)
            Assert.True(Dialog().cmdClose.Visible And Dialog().cmdClose.Enabled)
            Assert.True(f.btnNewProgram.Enabled And f.cmdNewProgram.Enabled)
            CloseDialog()
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PowerCycleTypeShowsTheNoticeAndMustExitTypeWaits()
        FreshRegistry()
        ' The 102-byte map makes the expected configuration 204 hex digits long.
        Scanner(3, "400312", 102) ' an old omni scanner's 102-byte map
        WriteProfile(ScannerKey & "back", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690", "Serial Port", "3", "Scanner Version", "1")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            NewScanner(f, "6720")
            Answering(DialogResult.OK, Sub() Click(f.btnNewProgram))
            Assert.Contains(Answered, Function(a) a.StartsWith("OPOS Information: You must recycle power"))
            Assert.True(Dialog().fraSuccess.Visible)
            Assert.Matches("^!@#3,APM[0-9A-F]{204}$", Dialog().MetroX.ScannerConfig)
            CloseDialog()

            ' Focus/1690 must exit programming mode: ProgramDevice waits 5 s and sends without a prefix.
            Scanner(3, "400312")
            f.uxTabControl.SelectedIndex = 1
            f.lstExistingDeviceType.SelectedIndex = 0
            f.lstExistingDeviceName(0).SelectedIndex = f.lstExistingDeviceName(0).Items.IndexOf("back")
            Pump(50)
            Dim started As Date = Now
            Click(f.btnExistingProgram)
            ' The wait happens inside the click, so the elapsed time measured around it must reach
            ' 5000 ms.
            Assert.True((Now - started).TotalMilliseconds >= 5000)
            Assert.True(Dialog().fraSuccess.Visible)
            ' With no prefix, the whole configuration is the 1542-byte map as 3084 hex digits.
            Assert.Matches("^[0-9A-F]{3084}$", Dialog().MetroX.ScannerConfig)
            Assert.True(f.btnExistingProgram.Enabled)
            CloseDialog()
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub UsbScannerGetsTheConfigurationNoticeInsteadOfProgramming()
        FreshRegistry()
        Scanner(3, "400312")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            NewScanner(f, "Stratos 20xx/21xx/23xx")
            f.lstNewInterface.SelectedIndex = 2 ' POS USB
            Assert.False(f.btnNewProgram.Enabled)
            Answering(DialogResult.OK, Sub() Click(f.btnSaveNewProfile))
            Assert.Contains(Answered, Function(a) a.StartsWith("OPOS Information: If not already configured") AndAlso a.Contains("POS USB driver"))
            Assert.Null(Dialog())
            ' The device file is still in its seeded, space-separated form, so nothing was sent to
            ' the port.
            Assert.Equal(Hex(Map(), " ") & "400312", IO.File.ReadAllText(DeviceFile("COM3.cfg")))
            Assert.Equal("3", ReadValue(ScannerKey & "front", "Scanner Version"))
            Assert.Null(ReadValue(ScannerKey & "front", "Serial Port"))
        Finally
            Done(f)
        End Try
    End Sub

    ''' <summary>The prefix before the map follows the configuration type and, from Config2400 up, the software number.</summary>
    <Fact>
    Public Sub PrefixesFollowConfigurationTypeAndSoftwareNumber()
        FreshRegistry()
        WriteProfile(ScannerKey & "old", "", "Nordaria.OPOS.Scanner.Serial", "ModelNumber", "MS7180", "SerialPort", "COM3")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            ' Each case gives the model, the software number written to the device file, and the
            ' expected prefix; Nothing means programming is expected to fail.
            For Each c As String() In {({"Quantum/3480", "400312", "!@#3,APM"}), ({"Stratos/2400", " 40150", ""}),
                                       ({"Stratos/2400", " 40192", "APM"}), ({"Stratos/2400", "4A0150", Nothing})}
                Scanner(3, c(1))
                NewScanner(f, c(0))
                Click(f.btnNewProgram)
                Assert.Equal(c(2) IsNot Nothing, Dialog().fraSuccess.Visible)
                Dim sent As String = Dialog().MetroX.ScannerConfig
                ' The prefix is whatever precedes the trailing 3084 map digits, so an empty string
                ' means the map was sent bare.
                If c(2) IsNot Nothing Then Assert.Equal(c(2), sent.Substring(0, sent.Length - 3084))
                CloseDialog()
            Next

            ' A profile stored with an old model code is programmed as its model.
            Scanner(3, "400312")
            f.uxTabControl.SelectedIndex = 1
            ' The profile was written with old-style value names (ModelNumber and SerialPort
            ' holding "COM3").
            f.lstExistingDeviceName(0).SelectedItem = "old"
            Click(f.btnExistingProgram)
            Assert.StartsWith("!@#3,APM", Dialog().MetroX.ScannerConfig)
            CloseDialog()
        Finally
            Done(f)
        End Try
    End Sub
End Class
