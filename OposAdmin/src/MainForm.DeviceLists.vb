' Lists the OPOS scanner and scale profiles on the main form and turns the New Device frame's
' choices into a device object. LoadScanners and LoadScales walk the OPOS service registry keys,
' wrap each subkey in a device object and add it to colDevices under a type-prefixed key.
' LoadDeviceLists then copies each device name into the combo arrays of the Existing, Simple,
' Detailed and Info frames, indexed by the device's DeviceType. LoadComPorts, LoadInterfaces and
' LoadModels give the Existing frame the same port, interface and model choices as the New frame.
' UpdateDeviceInfo briefly opens the selected profile to show its versions and descriptions.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Numbers the form's frames from zero in the order listed.
    ''' </summary>
    Private Enum Frames As Integer
        NewDevice = 0
        ExistingDevice = 1
        SimpleTest = 2
        DetailedTest = 3
        Information = 4
        Terminal = 5
        OposLog = 6
    End Enum

    ''' <summary>
    ''' Fills the Info frame for the profile selected in the combo of the current device type. It
    ''' opens the device only long enough to read its properties and closes it only when the open
    ''' succeeded.
    ''' </summary>
    Private Sub UpdateDeviceInfo()
        ResetDeviceInfoLabels()
        ' Lets the cleared labels repaint before Open, which can take a while, so stale values are
        ' not shown during the wait.
        System.Windows.Forms.Application.DoEvents()
        If bDeviceInUse Then
            MsgBox("In order to update information about device, " & vbNewLine & "you need to close all running tests and then " & vbNewLine & "press this button again. " & vbNewLine, MsgBoxStyle.Exclamation, "OPOS Notification")
        Else
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' DeviceIndex is the device type shown on the tab: 0 reads the
            ' scanner, 1 the scale, and any other value leaves the labels reset.
            Select Case DeviceIndex
                Case 0
                    InfoScan.Open(VB6.GetItemString(lstInfoDeviceName(DeviceIndex), lstInfoDeviceName(DeviceIndex).SelectedIndex))
                    If (InfoScan.OpenResult = OPOS_SUCCESS) Then
                        lblInfoDeviceName.Text = InfoScan.DeviceName
                        lblInfoDeviceDescription.Text = InfoScan.DeviceDescription
                        ' The version integer is formatted as a string with dot-separated
                        ' placeholder groups, so 1014003 reads 1.014.003.
                        lblInfoSOVersion.Text = VB6.Format(CStr(InfoScan.ServiceObjectVersion), "&&&.&&&.&&&")
                        lblInfoSODescription.Text = InfoScan.ServiceObjectDescription
                        InfoScan.Close()
                    Else
                        lblInfoDeviceName.Text = "Unable to open device (" & InfoScan.OpenResult & ")"
                    End If
                    ' The control object's version and description are set even when Open failed,
                    ' so this pair of labels is filled either way.
                    lblInfoCOVersion.Text = VB6.Format(CStr(InfoScan.ControlObjectVersion), "&&&.&&&.&&&")
                    lblInfoCODescription.Text = InfoScan.ControlObjectDescription
                Case 1
                    InfoScale.Open(VB6.GetItemString(lstInfoDeviceName(DeviceIndex), lstInfoDeviceName(DeviceIndex).SelectedIndex))
                    If (InfoScale.OpenResult = OPOS_SUCCESS) Then
                        lblInfoDeviceName.Text = InfoScale.DeviceName
                        lblInfoDeviceDescription.Text = InfoScale.DeviceDescription
                        lblInfoSOVersion.Text = VB6.Format(CStr(InfoScale.ServiceObjectVersion), "&&&.&&&.&&&")
                        lblInfoSODescription.Text = InfoScale.ServiceObjectDescription
                        InfoScale.Close()
                    Else
                        lblInfoDeviceName.Text = "Unable to open device (" & InfoScale.OpenResult & ")"
                    End If
                    lblInfoCOVersion.Text = VB6.Format(CStr(InfoScale.ControlObjectVersion), "&&&.&&&.&&&")
                    lblInfoCODescription.Text = InfoScale.ControlObjectDescription
            End Select
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
        End If
    End Sub


	Private Sub lstInfoDeviceName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInfoDeviceName.SelectedIndexChanged
		ResetDeviceInfoLabels()
		' The shown device type is taken, not the combo that raised the event: deleting or adding a
		' profile also changes the hidden combo of the other type.
		DeviceIndex = lstInfoDeviceType.SelectedIndex
	End Sub

    ''' <summary>
    ''' Builds a device object from the New Device frame without saving it. Type index 0 gives a
    ''' scanner and any other index gives a scale. For scales, scale type 0 gives CScale2 and any
    ''' other gives CAveryScale. The caller gets objDevice, which the interface variables below
    ''' point at, so the settings made through them are kept.
    ''' </summary>
    Private Function GetNewDeviceSettings() As _CDevice
        Dim objDevice As _CDevice
        Dim objScanner As _CGenericScanner
        Dim objScale As _CGenericScale

        If lstNewDeviceType.SelectedIndex = 0 Then
            objDevice = New CScanner2()
            ' Same object seen through the scanner interface; scanner settings written through
            ' objScanner land on objDevice.
            objScanner = objDevice
            objScanner.Model = lstNewModelNumber.Text
            ' Interface index 0 is serial, where the chosen model decides the scanner type; index
            ' 1 is PS/2 and any later index is USB.
            If lstNewInterface.SelectedIndex = 0 Then
                If lstNewModelNumber.Text = "Stratos 20xx/21xx/23xx" Or lstNewModelNumber.Text = "Stratos/2400" Or lstNewModelNumber.Text = "Industrial 220" Then
                    objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_STRATOSJAVELIN
                Else
                    objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_SUPERCOMET
                End If
            ElseIf lstNewInterface.SelectedIndex = 1 Then
                objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_PS2
            Else
                objScanner.ScannerType = OPOS_Scanner_Type_IDs.OPOS_STT_USB
            End If
            If lstNewInterface.SelectedIndex = 0 Then
                ' Strips the three-letter prefix, so "COM12" gives "12". Option Strict Off lets
                ' the string go into SerialPort; non-serial interfaces get port 0.
                objScanner.SerialPort = VB.Right(lstNewComPort.Text, Len(lstNewComPort.Text) - 3)
            Else
                objScanner.SerialPort = 0
            End If
            objScanner.SScaleType = lstNewScale.SelectedIndex
            objScanner.SWeightUnit = lstNewScaleWeightUnit(OPOS_Scale_Type.SCALE_SCANNER).SelectedIndex
            objScanner.SDisplay = lstNewScaleDisplay(OPOS_Scale_Type.SCALE_SCANNER).SelectedIndex
            ' The menu item's checked state is stored as 1 or 0.
            If ChkCtrlCharMenuItem.Checked Then
                objScanner.CtrlChar = 1
            Else
                objScanner.CtrlChar = 0
            End If
        Else
            If lstNewScaleType.SelectedIndex = 0 Then
                objDevice = New CScale2()
            Else
                objDevice = New CAveryScale()
            End If
            objScale = objDevice
            If lstNewInterface.SelectedIndex = 0 Then
                objScale.SerialPort = VB.Right(lstNewComPort.Text, Len(lstNewComPort.Text) - 3)
            Else
                objScale.SerialPort = 0
            End If
            objScale.Display = lstNewScaleDisplay(OPOS_Scale_Type.SCALE_SCALE).SelectedIndex
            objScale.WeightUnit = lstNewScaleWeightUnit(OPOS_Scale_Type.SCALE_SCALE).SelectedIndex
        End If
        objDevice.DeviceName = txtNewDeviceName.Text
        GetNewDeviceSettings = objDevice
    End Function

''' <summary>
''' Puts every New Device field back on its first choice. Setting SelectedIndex to 0 needs each
''' combo to have at least one item. Focus goes last so the user can type the name at once.
''' </summary>
Private Sub ResetNewFrame()
	
	txtNewDeviceName.Text = ""
	lstNewComPort.SelectedIndex = 0
	lstNewInterface.SelectedIndex = 0
	lstNewModelNumber.SelectedIndex = 0
	lstNewScale.SelectedIndex = 0
	lstNewScaleType.SelectedIndex = 0
	lstNewScaleWeightUnit(OPOS_Scale_Type.SCALE_SCALE).SelectedIndex = 0
	lstNewScaleWeightUnit(OPOS_Scale_Type.SCALE_SCANNER).SelectedIndex = 0
	lstNewScaleDisplay(OPOS_Scale_Type.SCALE_SCALE).SelectedIndex = 0
	lstNewScaleDisplay(OPOS_Scale_Type.SCALE_SCANNER).SelectedIndex = 0
	txtNewDeviceName.Focus()
End Sub

''' <summary>
''' Opens the wizard once, without blocking. The timer is turned off right after, so later ticks do
''' not open more wizards.
''' </summary>
Private Sub tmrWizard_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrWizard.Tick
	
	Dim frmWizard As New WizardForm
	
	frmWizard.Show(Me)
	tmrWizard.Enabled = False
	
End Sub

''' <summary>
''' Removes the first item whose text equals Remove and, when items remain, selects the first one.
''' That change of selection raises the combo's SelectedIndexChanged event.
''' </summary>
Private Sub RemoveComboItem(ByRef CB As System.Windows.Forms.ComboBox, ByRef Remove As String)
	
	Dim Index As Short
	
	' FindStringExact matches the first item whose whole text is the text, ignoring case, and
	' returns -1 when none does. RemoveAt(-1) then throws.
	Index = CB.FindStringExact(Remove)
	CB.Items.RemoveAt(Index)
	If CB.Items.Count > 0 Then CB.SelectedIndex = 0
End Sub
    ''' <summary>
    ''' Returns the string built by LoadComPorts: two digits per port, "01" through "64", 128
    ''' characters in all.
    ''' </summary>
    Public ReadOnly Property AvailableComPorts() As String
        Get
            AvailableComPorts = m_ComPorts
        End Get
    End Property
    ''' <summary>
    ''' Joins the interface names with carriage returns and drops the trailing one, so two items "A"
    ''' and "B" give "A", CR, "B".
    ''' </summary>
    Public ReadOnly Property AvailableInterfaces() As String
        Get
            Dim strInterfaces As String
            Dim Index As Short

            strInterfaces = String.Empty

            For Index = 0 To lstNewInterface.Items.Count - 1
                strInterfaces &= VB6.GetItemString(lstNewInterface, Index) & vbCr
            Next Index
            strInterfaces = VB.Left(strInterfaces, Len(strInterfaces) - 1)

            AvailableInterfaces = strInterfaces
        End Get
    End Property
    ''' <summary>
    ''' Lists COM1 to COM64 in both port combos, so list index i stands for port i + 1 in either
    ''' frame. m_ComPorts is rebuilt from empty on each call, but the combos are appended to.
    ''' </summary>
    Private Sub LoadComPorts()
        Dim ComCount As Integer

        m_ComPorts = ""

        For ComCount = 1 To 64
            m_ComPorts = m_ComPorts & VB.Right("00" & ComCount, 2)

            lstExistingComPort.Items.Add("COM" & ComCount)
            lstNewComPort.Items.Add("COM" & ComCount)
        Next ComCount
        lstExistingComPort.SelectedIndex = 0
        lstNewComPort.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Copies the New frame's interface names to the Existing frame so both use the same index for
    ''' the same interface, then selects the first in each.
    ''' </summary>
    Private Sub LoadInterfaces()
        Dim Index As Short

        For Index = 0 To lstNewInterface.Items.Count - 1
            lstExistingInterface.Items.Add(VB6.GetItemString(lstNewInterface, Index))
        Next Index
        lstNewInterface.SelectedIndex = 0
        lstExistingInterface.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Copies each model's text and ItemData. SetItemData uses the New list's index, which matches
    ''' only while lstExistingModelNumber was empty beforehand.
    ''' </summary>
    Private Sub LoadModels()
		
		Dim Index As Short
		
		For Index = 0 To lstNewModelNumber.Items.Count - 1
			lstExistingModelNumber.Items.Add(VB6.GetItemString(lstNewModelNumber, Index))
			VB6.SetItemData(lstExistingModelNumber, Index, VB6.GetItemData(lstNewModelNumber, Index))
		Next Index
		
	End Sub
	
	Private Sub LoadLogLevels()
		
		lstLogLevel.SelectedIndex = 0
		
	End Sub
 
	
	Private Sub LoadListBar()
		
	End Sub
	''' <summary>
	''' Adds one device per subkey of the scanner service key. The subkey name becomes the device
	''' name, and the key's default value picks the device class. Any error jumps to the handler,
	''' which reports it and stops the loop. Devices added before the error stay in colDevices.
	''' </summary>
	Private Sub LoadScanners()
        On Error GoTo LoadScannerDevices_Error


        Dim reg As CommonPOSCode.CRegistry
        Dim sLoadScannerDevicesErrorDesc As String
        Dim Key As CommonPOSCode.CRegistry
        Dim CurDevice As _CDevice
        Dim I As Short
        Dim KeyName As String

        Key = New CommonPOSCode.CRegistry
        Key.root = CommonPOSCode.OPOSERegRoot.HKEY_LOCAL_MACHINE
        reg = New CommonPOSCode.CRegistry
        reg.AutoCreate = False
        reg.root = CommonPOSCode.OPOSERegRoot.HKEY_LOCAL_MACHINE

        Key.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\"

        Dim name As String

        For I = 1 To Key.SubKeyCount
            KeyName = Key.GetSubKey(I - 1)

            reg.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & KeyName
            ' GetValue("") reads the key's default value. Unmatched values give a generic scanner.
            name = reg.GetValue("")

            If name = "Nordaria.Opos.Scanner" Then 'Stratos
                CurDevice = New CScanner2
            ElseIf name = "Nordaria.OPOS.Scanner.Serial" Then
                CurDevice = New CScanner1
            Else
                CurDevice = New CGenericScanner
            End If
            CurDevice.DeviceName = KeyName
            CurDevice.LoadDevice()
            ' The "Scanner" prefix keeps a scanner and a scale with the same name apart in
            ' colDevices. A repeated key raises an error and ends up in the handler.
            colDevices.Add(CurDevice, "Scanner" & KeyName)
        Next I

        reg = Nothing

        Exit Sub

' Turns the registry error codes into a message. KeyName names the subkey being loaded, or is
' empty if the error came before the loop.
LoadScannerDevices_Error:
        Select Case Err.Number
            Case OPOS_Registry_errors.OPOS_E_NOTOPENREGISTRY
                sLoadScannerDevicesErrorDesc = "Unable to open scanner registry key."
            Case OPOS_Registry_errors.OPOS_E_NOTCLOSEREGISTRY
                sLoadScannerDevicesErrorDesc = "Unable to close scanner registry key."
            Case OPOS_Registry_errors.OPOS_E_NOTCREATEREGISTRY
                sLoadScannerDevicesErrorDesc = "Unable to create scanner registry key."
            Case OPOS_Registry_errors.OPOS_E_NOTFOUND
                sLoadScannerDevicesErrorDesc = "The scanner registry key does not exist."
            Case OPOS_Registry_errors.OPOS_E_NOTINITIALIZED
                sLoadScannerDevicesErrorDesc = "The scanner registry key does not have any sub keys."
            Case OPOS_Registry_errors.OPOS_E_NOTREADREGISTRY
                sLoadScannerDevicesErrorDesc = "Unable to read from the scanner registry key."
            Case OPOS_Registry_errors.OPOS_E_NOTSUPPORTED
                sLoadScannerDevicesErrorDesc = "An unknown error occured while loading the scanner registry keys."
            Case Else
                sLoadScannerDevicesErrorDesc = "An error occured while loading OPOS scanner devices."
        End Select
        MsgBox(sLoadScannerDevicesErrorDesc & vbNewLine & "Error Number: " & Err.Number & vbNewLine & _
               "Error Description: " & Err.Description, MsgBoxStyle.Critical, "Error Loading [" & KeyName & "]")
        reg = Nothing

    End Sub
    ''' <summary>
    ''' Reads scales the same way as LoadScanners, but has no error handler, so any registry or
    ''' collection error goes to the caller.
    ''' </summary>
    Private Sub LoadScales()

        Dim reg As CommonPOSCode.CRegistry
        Dim Key As CommonPOSCode.CRegistry
        Dim I As Short
        Dim CurDevice As _CDevice
        Dim KeyName As String

        Key = New CommonPOSCode.CRegistry
        Key.root = CommonPOSCode.OPOSERegRoot.HKEY_LOCAL_MACHINE
        reg = New CommonPOSCode.CRegistry
        reg.AutoCreate = False
        reg.root = CommonPOSCode.OPOSERegRoot.HKEY_LOCAL_MACHINE

        Key.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\"

        For I = 1 To Key.SubKeyCount
            Dim name As String
            KeyName = Key.GetSubKey(I - 1)

            reg.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\" & KeyName
            name = reg.GetValue("")
            If name = "Nordaria.Opos.Scale" Then
                CurDevice = New CScale2
            ElseIf name = "OPOS.A702.SCALE.SO" Then
                'OPOS.A702.SCALE.SO is Avery Berkely
                CurDevice = New CAveryScale
            Else
                CurDevice = New CGenericScale
            End If
            CurDevice.DeviceName = KeyName
            CurDevice.LoadDevice()
            ' The "Scale" prefix keeps scale keys apart from scanner keys of the same name.
            colDevices.Add(CurDevice, "Scale" & KeyName)
        Next

        Key = Nothing
        reg = Nothing
    End Sub
    ''' <summary>
    ''' Empties every per-type combo, then refills them from colDevices. Each device goes into the
    ''' combo whose index is its DeviceType, so DeviceType has to lie within each array's bounds.
    ''' </summary>
    Private Sub LoadDeviceLists()
        Dim Index As Short
        Dim Dev As _CDevice

        For Index = lstExistingDeviceName.LBound To lstExistingDeviceName.UBound
            lstExistingDeviceName(Index).Items.Clear()
        Next Index

        For Index = lstSimpleDeviceName.LBound To lstSimpleDeviceName.UBound
            lstSimpleDeviceName(Index).Items.Clear()
        Next Index

        For Index = lstDetailedDeviceName.LBound To lstDetailedDeviceName.UBound
            lstDetailedDeviceName(Index).Items.Clear()
        Next Index

        For Index = lstInfoDeviceName.LBound To lstInfoDeviceName.UBound
            lstInfoDeviceName(Index).Items.Clear()
        Next Index

        For Each Dev In colDevices
            ' Check to see that the device is opos based and not just generic

            If InStr(VB.TypeName(Dev), "Generic") = 0 Then
                lstExistingDeviceName(Dev.DeviceType).Items.Add(Dev.DeviceName)
            End If

            lstSimpleDeviceName(Dev.DeviceType).Items.Add(Dev.DeviceName)
            lstDetailedDeviceName(Dev.DeviceType).Items.Add(Dev.DeviceName)
            lstInfoDeviceName(Dev.DeviceType).Items.Add(Dev.DeviceName)
        Next Dev

    End Sub
    ''' <summary>
    ''' Opens the help file named by the form's HelpProvider.
    ''' </summary>
    Private Sub MainForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Help.ShowHelp(Me, HelpProvider.HelpNamespace)
    End Sub

    Private Sub btnSaveNewProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNewProfile.Load


    End Sub
End Class
