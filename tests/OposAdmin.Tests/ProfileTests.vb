Imports Microsoft.Win32

''' <summary>New Profile, Modify Profile, Global Configuration and log level, driven as the user drives them.</summary>
Public Class ProfileTests
    ''' <summary>
    ''' Returns the item texts of a combo box, so lists can be searched by name and an index found
    ''' with Array.IndexOf.
    ''' </summary>
    Private Shared Function Names(ByVal c As ComboBox) As String()
        Return c.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Checks the Existing, Simple, Detailed and Info lists of one type, where type indexes each
    ''' control array: 0 for scanners, 1 for scales. The listed flag says whether the name must be
    ''' present in all four lists or in none.
    ''' </summary>
    Private Shared Sub AssertListed(ByVal f As OposAdmin.MainForm, ByVal type As Integer, ByVal name As String, ByVal listed As Boolean)
        For Each c As ComboBox In {f.lstExistingDeviceName(type), f.lstSimpleDeviceName(type), f.lstDetailedDeviceName(type), f.lstInfoDeviceName(type)}
            Assert.Equal(listed, Names(c).Contains(name))
        Next
    End Sub

    <Fact>
    Public Sub NewSerialScannerIsSavedAndListed()
        FreshRegistry()
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.txtNewDeviceName.Text = "front"
            ' The saved port is the list index plus one: index 2 is written as Serial Port 3.
            f.lstNewComPort.SelectedIndex = 2
            ' Answering with No covers any question raised after the save; only the created
            ' message is checked among the answers.
            Answering(DialogResult.No, Sub() Click(f.btnSaveNewProfile))
            Assert.Contains("OPOS Profile Created: Device profile created successfully.", Answered)
            Assert.Equal("Nordaria.Opos.Scanner", ReadValue(ScannerKey & "front", ""))
            Assert.Equal("3", ReadValue(ScannerKey & "front", "Serial Port"))
            ' With the default model and the serial interface, the scanner is stored with Scanner
            ' Version 1 and ScaleType 0, meaning no attached scale.
            Assert.Equal("1", ReadValue(ScannerKey & "front", "Scanner Version"))
            Assert.Equal("Focus/1690", ReadValue(ScannerKey & "front", "Model"))
            Assert.Equal("0", ReadValue(ScannerKey & "front", "ScaleType"))
            Assert.Equal("MetroSO.dll", ReadValue(ScannerKey & "front", "Service"))
            AssertListed(f, 0, "front", True)

            ' The first profile is chosen on every tab, so it can be opened and read without choosing it.
            Click(f.btnDetailedOpen)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Click(f.btnDetailedClose)
            Click(f.btnUpdateInfo)
            Assert.Equal("Focus/1690 (front)", f.lblInfoDeviceName.Text)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub ScannerWithScaleSavesScaleOnCreateOnly()
        FreshRegistry()
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            ' When create is True the scale dialog is accepted, and when False it is cancelled.
            ' ScaleType 1 is written to the scanner either way, but only the accepted pass writes
            ' a scale profile, as checked after the loop.
            For Each create As Boolean In {True, False}
                Dim name As String = If(create, "front", "back")
                f.txtNewDeviceName.Text = name
                f.lstNewModelNumber.SelectedIndex = 1
                f.lstNewScale.SelectedIndex = 1
                ' Weight unit element 0 belongs to the scanner's scale; index 1 chosen here must
                ' reach the dialog's own weight unit list.
                f.lstNewScaleWeightUnit(0).SelectedIndex = 1
                Answering(DialogResult.No, Sub() OnDialog(Of OposAdmin.ConfigScaleForm)(
                    Sub(d)
                        Assert.Equal(name, d.txtScaleName.Text)
                        Assert.Equal(1, d.lstWeightUnit.SelectedIndex)
                        Click(If(create, d.btnCreate, d.btnCancel))
                    End Sub, Sub() Click(f.btnSaveNewProfile)))
                Assert.Equal("1", ReadValue(ScannerKey & name, "ScaleType"))
            Next
            ' The main form is enabled again after the dialog closes by either button.
            Assert.True(f.Enabled)
            Assert.Equal("Nordaria.Opos.Scale", ReadValue(ScaleKey & "front", ""))
            Assert.Equal("1", ReadValue(ScaleKey & "front", "WeightUnit"))
            AssertListed(f, 1, "front", True)
            Assert.Null(Registry.LocalMachine.OpenSubKey(ScaleKey & "back"))
            AssertListed(f, 1, "back", False)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub NewScalesOfBothTypesAreSaved()
        FreshRegistry()
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.lstNewDeviceType.SelectedIndex = 1
            f.txtNewDeviceName.Text = "single"
            ' COM index 1 saves as Serial Port 2, following the same index-plus-one rule.
            f.lstNewComPort.SelectedIndex = 1
            Answering(DialogResult.OK, Sub() Click(f.btnSaveNewProfile))
            Assert.Equal("Nordaria.Opos.Scale", ReadValue(ScaleKey & "single", ""))
            Assert.Equal("2", ReadValue(ScaleKey & "single", "Serial Port"))

            f.lstNewDeviceType.SelectedIndex = 1
            f.txtNewDeviceName.Text = "dual"
            ' Scale type 1 saves under a different program ID, and its weight unit comes from
            ' element 1 of lstNewScaleWeightUnit, the stand-alone scale's.
            f.lstNewScaleType.SelectedIndex = 1
            f.lstNewScaleWeightUnit(1).SelectedIndex = 1
            Answering(DialogResult.OK, Sub() Click(f.btnSaveNewProfile))
            Assert.Equal("OPOS.A702.SCALE.SO", ReadValue(ScaleKey & "dual", ""))
            Assert.Equal("1", ReadValue(ScaleKey & "dual", "WeightUnit"))
            AssertListed(f, 1, "single", True)
            AssertListed(f, 1, "dual", True)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub ExistingNameAsksBlankNameCannotBeSavedClearResets()
        FreshRegistry()
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Cubit/6520")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            ' A name made only of spaces keeps Save disabled; any other character enables it.
            f.txtNewDeviceName.Text = "   "
            Assert.False(f.btnSaveNewProfile.Enabled)
            f.txtNewDeviceName.Text = "front"
            Assert.True(f.btnSaveNewProfile.Enabled)
            ' An existing name raises the Overwrite question, and No leaves the stored Model as it
            ' was.
            Answering(DialogResult.No, Sub() Click(f.btnSaveNewProfile))
            Assert.Contains(Answered, Function(a) a.StartsWith("Overwrite Settings?"))
            Assert.Equal("Cubit/6520", ReadValue(ScannerKey & "front", "Model"))

            f.lstNewInterface.SelectedIndex = 2
            f.lstNewModelNumber.SelectedIndex = 3
            ' Clear returns the name, interface, model and COM port to their first entries, even
            ' after other entries were chosen.
            Click(f.btnClearProfile)
            Assert.Equal("", f.txtNewDeviceName.Text)
            Assert.Equal(0, f.lstNewInterface.SelectedIndex)
            Assert.Equal(0, f.lstNewModelNumber.SelectedIndex)
            Assert.Equal("COM1", f.lstNewComPort.Text)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub ModifyShowsSavesAndDeletesProfiles()
        FreshRegistry()
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Stratos 20xx/21xx/23xx", "Serial Port", "3",
                     "Scanner Version", "0", "ScaleType", "1", "WeightUnit", "1", "Display", "1", "Allow Control Characters", "1",
                     "Log Level", "2", "VendorEnforcement", "1", "MX009Handling", "1")
        WriteProfile(ScannerKey & "old", "", "Nordaria.OPOS.Scanner.Serial", "ModelNumber", "MS3480", "SerialPort", "COM2", "MX009Handling", "1")
        WriteProfile(ScaleKey & "deli", "", "Nordaria.Opos.Scale", "WeightUnit", "1", "Serial Port", "2")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.uxTabControl.SelectedIndex = 1
            ' With no scale chosen, the first one, deli, is shown; its WeightUnit of 1 selects
            ' index 1 of the stand-alone weight unit list.
            f.lstExistingDeviceType.SelectedIndex = 1
            Pump(100)
            Assert.True(f.lstExistingScaleWeightUnit(1).Visible)
            Assert.Equal(1, f.lstExistingScaleWeightUnit(1).SelectedIndex)
            Assert.True(f.btnExistingProgram.Enabled) ' a single-cable scale can be programmed
            ' Switching to dual-cable and back must leave Program enabled for the single-cable
            ' scale.
            f.lstExistingScaleType.SelectedIndex = 1
            f.lstExistingScaleType.SelectedIndex = 0
            Assert.True(f.btnExistingProgram.Enabled)
            f.lstExistingDeviceType.SelectedIndex = 0

            Dim list As ComboBox = f.lstExistingDeviceName(0)
            list.SelectedIndex = Array.IndexOf(Names(list), "front")
            Pump(100)
            ' Each stored value maps back to its control: Serial Port 3 to COM3, ScaleType 1 to
            ' index 1, and Allow Control Characters 1 to the ticked menu item.
            Assert.Equal("Stratos 20xx/21xx/23xx", f.lstExistingModelNumber.Text)
            Assert.Equal(0, f.lstExistingInterface.SelectedIndex)
            Assert.Equal("COM3", f.lstExistingComPort.Text)
            Assert.Equal(1, f.lstExistingScale.SelectedIndex)
            Assert.Equal(1, f.lstExistingScaleWeightUnit(0).SelectedIndex)
            Assert.Equal(1, f.lstExistingScaleDisplay(0).SelectedIndex)
            Assert.True(f.ChkCtrlCharMenuItem.Checked)
            ' Saving keeps the values that the tab does not show.
            Answering(DialogResult.OK, Sub() Click(f.btnExistingSave))
            Assert.Equal({"2", "1", "1"}, {"Log Level", "VendorEnforcement", "MX009Handling"}.Select(Function(n) ReadValue(ScannerKey & "front", n)))

            ' This profile uses the older value names ModelNumber and SerialPort; the model code
            ' is shown under its display name and the port string COM2 is read as it stands.
            list.SelectedIndex = Array.IndexOf(Names(list), "old")
            Pump(100)
            Assert.Equal("Quantum/3480", f.lstExistingModelNumber.Text)
            Assert.Equal("COM2", f.lstExistingComPort.Text)
            ' Index 4 is written back as the string COM5 under SerialPort, the older name, while
            ' ModelNumber and MX009Handling stay as stored.
            f.lstExistingComPort.SelectedIndex = 4
            Answering(DialogResult.OK, Sub() Click(f.btnExistingSave))
            Assert.Equal("COM5", ReadValue(ScannerKey & "old", "SerialPort"))
            Assert.Equal("MS3480", ReadValue(ScannerKey & "old", "ModelNumber"))
            Assert.Equal("1", ReadValue(ScannerKey & "old", "MX009Handling"))

            ' The profile is also selected on the other tabs, so deletion must take it out of
            ' lists where it is the current choice.
            For Each other As ComboBox In {f.lstSimpleDeviceName(0), f.lstDetailedDeviceName(0), f.lstInfoDeviceName(0)}
                other.SelectedIndex = Array.IndexOf(Names(other), "old")
            Next
            Answering(DialogResult.Yes, Sub() Click(f.btnExistingDelete))
            Assert.Contains(Answered, Function(a) a.StartsWith("Delete OPOS Profile?"))
            Assert.Null(Registry.LocalMachine.OpenSubKey(ScannerKey & "old"))
            AssertListed(f, 0, "old", False)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub DeletingANameTakesOnlyThatNameOffTheLists()
        FreshRegistry()
        WriteProfile(ScannerKey & "front1", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            ' The profile front is created through New Profile next to front1; deleting it must
            ' leave front1 listed, so names are matched whole.
            f.txtNewDeviceName.Text = "front"
            Answering(DialogResult.No, Sub() Click(f.btnSaveNewProfile))
            f.uxTabControl.SelectedIndex = 1
            f.lstExistingDeviceName(0).SelectedItem = "front"
            Answering(DialogResult.Yes, Sub() Click(f.btnExistingDelete))
            Assert.Null(Registry.LocalMachine.OpenSubKey(ScannerKey & "front"))
            AssertListed(f, 0, "front", False)
            AssertListed(f, 0, "front1", True)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub ProfileInUseIsNotDeleted()
        FreshRegistry()
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690", "Serial Port", "1", "Scanner Version", "1")
        WriteProfile(ScannerKey & "back", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.lstSimpleDeviceName(0).SelectedItem = "front"
            f.lstExistingDeviceName(0).SelectedItem = "front"
            ' A running simple test holds the profile, so deletion shows an error and the key and
            ' all four listings stay.
            Answering(DialogResult.OK, Sub() Click(f.btnStartSimpleScanner))
            Assert.True(f.btnStopSimpleScanner.Enabled)
            Answering(DialogResult.Yes, Sub() Click(f.btnExistingDelete))
            Assert.Contains(Answered, Function(a) a.StartsWith("OPOS Delete Error"))
            Assert.NotNull(Registry.LocalMachine.OpenSubKey(ScannerKey & "front"))
            AssertListed(f, 0, "front", True)
            Click(f.btnStopSimpleScanner)

            ' Choosing another name on the Detailed tab closes the opened profile and releases it.
            f.lstDetailedDeviceName(0).SelectedItem = "front"
            Click(f.btnDetailedOpen)
            f.lstDetailedDeviceName(0).SelectedItem = "back"
            ' With the profile released, deletion now removes its key.
            Answering(DialogResult.Yes, Sub() Click(f.btnExistingDelete))
            Assert.Null(Registry.LocalMachine.OpenSubKey(ScannerKey & "front"))
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub GlobalConfigurationShowsAndWritesEachOption()
        FreshRegistry()
        ' Each stored value must select one option button on opening: VendorEnforcement 0 allows
        ' all vendors, MX009Handling 1 enables handling, ZeroWeightReject 1 picks No, RMMEnabled 0
        ' disables it and DisableOnClose 1 picks disable.
        WriteProfile(ServiceInfoKey, "VendorEnforcement", "0", "MX009Handling", "1", "ZeroWeightReject", "1", "RMMEnabled", "0", "DisableOnClose", "1")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            OnDialog(Of OposAdmin.GlobalConfigForm)(
                Sub(d)
                    Assert.True(d.optAllowAll.Checked)
                    Assert.True(d.optEnableMX009Handling.Checked)
                    Assert.True(d.optZeroWeightNo.Checked)
                    Assert.True(d.optDisableRMM.Checked)
                    Assert.True(d.optDisableOnClose.Checked)
                    ' Each option writes to the registry as soon as it is checked, with no Save.
                    ' The four changes give VendorEnforcement 1, MX009Handling 0, ZeroWeightReject
                    ' 0 and an empty RMMEnabled.
                    d.optNordariaOnly.Checked = True
                    d.optDisableMX009Handling.Checked = True
                    d.optZeroWeightYes.Checked = True
                    d.optAutoRMM.Checked = True
                    Assert.Equal("1", ReadValue(ServiceInfoKey, "VendorEnforcement"))
                    Assert.Equal("0", ReadValue(ServiceInfoKey, "MX009Handling"))
                    Assert.Equal("0", ReadValue(ServiceInfoKey, "ZeroWeightReject"))
                    Assert.Equal("", ReadValue(ServiceInfoKey, "RMMEnabled"))
                    ' Enabling on close asks first: No puts disable back and keeps the value 1,
                    ' while Yes writes 0.
                    Answering(DialogResult.No, Sub() d.optEnableOnClose.Checked = True)
                    Assert.True(d.optDisableOnClose.Checked)
                    Assert.Equal("1", ReadValue(ServiceInfoKey, "DisableOnClose"))
                    Answering(DialogResult.Yes, Sub() d.optEnableOnClose.Checked = True)
                    Assert.Equal("0", ReadValue(ServiceInfoKey, "DisableOnClose"))
                End Sub, Sub() f.mnuGlobalConfig.PerformClick())
            ' Only the two on-close questions were asked; the other option changes showed no
            ' message box.
            Assert.Equal(2, Answered.Count)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub LogLevelShowsStoredValueAndWritesIndexLessOne()
        FreshRegistry()
        WriteProfile(ServiceInfoKey, "LogVerbosity", "2")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            ' The list index is the stored verbosity plus one: a stored 2 shows as index 3, and
            ' choosing index 5 writes 4 at once.
            Assert.Equal(3, f.lstLogLevel.SelectedIndex)
            f.lstLogLevel.SelectedIndex = 5
            Assert.Equal("4", ReadValue(ServiceInfoKey, "LogVerbosity"))
        Finally
            CloseMain(f)
        End Try
    End Sub
End Class
