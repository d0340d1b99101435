Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Walks a new user through creating one scanner or scale profile. It is shown by tmrWizard at
''' startup and by File > Wizard.
''' </summary>
Friend Class WizardForm
    Inherits System.Windows.Forms.Form

    Private Sub WizardForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Port As Short
        Dim i As Integer
        Dim IFace() As String
        Dim objCReg As New CommonPOSCode.CRegistry

        ' The ports and interfaces are read from MainForm as ConfigScaleForm reads them, and the
        ' models are copied from the New Profile tab as LoadModels copies them.
        For i = 1 To Len(MainForm.AvailableComPorts) Step 2
            Port = CShort(Mid(MainForm.AvailableComPorts, i, 2))
            lstSerialPort.Items.Add("COM" & CStr(Port))
        Next i

        IFace = Split(MainForm.AvailableInterfaces, Chr(13))
        For i = LBound(IFace) To UBound(IFace)
            lstInterface.Items.Add(IFace(i))
        Next i

        For i = 0 To MainForm.lstNewModelNumber.Items.Count - 1
            lstModelNumber.Items.Add(VB6.GetItemString(MainForm.lstNewModelNumber, i))
        Next i

        lstModelNumber.SelectedIndex = 0
        lstScaleType.SelectedIndex = 0
        lstWeightUnit.SelectedIndex = 0
        lstDisplay.SelectedIndex = 0
        lstDeviceType.SelectedIndex = 0
        ' This raises lstInterface_SelectedIndexChanged, which selects the first port.
        lstInterface.SelectedIndex = 0

        ' MainForm_Load shows the wizard when this value is 0 or missing.
        objCReg.root = CommonPOSCode.HKEY_CURRENT_USER
        objCReg.key = OposTools.OposRegistry.RegPathOposAdmin
        chkStartup.Checked = (CInt("0" & objCReg.GetValue(OposTools.OposRegistry.RegKeyWizardStartup)) = 0)
        objCReg = Nothing
    End Sub

    Private Sub WizardForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim objCReg As New CommonPOSCode.CRegistry

        ' 0 shows the wizard at the next start, 1 does not.
        objCReg.root = CommonPOSCode.HKEY_CURRENT_USER
        objCReg.key = OposTools.OposRegistry.RegPathOposAdmin
        If chkStartup.Checked Then
            objCReg.SetValue(OposTools.OposRegistry.RegKeyWizardStartup, "0")
        Else
            objCReg.SetValue(OposTools.OposRegistry.RegKeyWizardStartup, "1")
        End If
        objCReg = Nothing
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the profile as GetNewDeviceSettings does on the New Profile tab, writes it to the
    ''' registry and hands it to MainForm, which lists it on every tab. A profile of the same name
    ''' is replaced.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCreate.Click
        Dim objDevice As _CDevice
        Dim objScanner As _CGenericScanner
        Dim objScale As _CGenericScale
        Dim Port As Short

        ' Drops the "COM" prefix, e.g. "COM12" becomes 12; USB interfaces have no port.
        If lstInterface.SelectedIndex = 0 Then
            Port = CShort(Strings.Right(lstSerialPort.Text, Len(lstSerialPort.Text) - 3))
        Else
            Port = 0
        End If

        If lstDeviceType.SelectedIndex = 0 Then
            objDevice = New CScanner2
            objScanner = objDevice
            objScanner.Model = lstModelNumber.Text
            If lstInterface.SelectedIndex = 0 Then
                If lstModelNumber.Text = "Stratos 20xx/21xx/23xx" Or lstModelNumber.Text = "Stratos/2400" Or lstModelNumber.Text = "Industrial 220" Then
                    objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_STRATOSJAVELIN
                Else
                    objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_SUPERCOMET
                End If
            ElseIf lstInterface.SelectedIndex = 1 Then
                objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_PS2
            Else
                objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_USB
            End If
            objScanner.SerialPort = Port
        Else
            ' Index 0 (Single-Cable) builds a CScale2; Dual-Cable builds a CAveryScale.
            If lstScaleType.SelectedIndex = 0 Then
                objDevice = New CScale2
            Else
                objDevice = New CAveryScale
            End If
            objScale = objDevice
            objScale.SerialPort = Port
            objScale.WeightUnit = CShort(lstWeightUnit.SelectedIndex)
            objScale.Display = CShort(lstDisplay.SelectedIndex)
        End If
        objDevice.DeviceName = txtDeviceName.Text

        objDevice.SaveDevice(True)
        MainForm.AddDevice(objDevice)

        Me.Close()
    End Sub

    Private Sub lstDeviceType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstDeviceType.SelectedIndexChanged
        Dim IsScale As Boolean = (lstDeviceType.SelectedIndex = 1)

        lstModelNumber.Enabled = Not IsScale
        lstScaleType.Enabled = IsScale
        lstWeightUnit.Enabled = IsScale
        lstDisplay.Enabled = IsScale
        SetInterfaceEnabled()
    End Sub

    Private Sub lstScaleType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstScaleType.SelectedIndexChanged
        SetInterfaceEnabled()
    End Sub

    ''' <summary>
    ''' A dual-cable scale is serial only, as on the New Profile tab.
    ''' </summary>
    Private Sub SetInterfaceEnabled()
        lstInterface.Enabled = Not (lstDeviceType.SelectedIndex = 1 And lstScaleType.SelectedIndex = 1)
        If lstInterface.Enabled = False Then
            lstInterface.SelectedIndex = 0
        End If
    End Sub

    Private Sub lstInterface_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInterface.SelectedIndexChanged
        If lstInterface.SelectedIndex = 0 Then
            lstSerialPort.Enabled = True
            lstSerialPort.SelectedIndex = 0
        Else
            lstSerialPort.Enabled = False
            lstSerialPort.SelectedIndex = -1
        End If
    End Sub

    Private Sub txtDeviceName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDeviceName.TextChanged
        ' As on the New Profile tab, a name needs at least one character other than a space.
        btnCreate.Enabled = (Trim(txtDeviceName.Text) <> "")
    End Sub
End Class
