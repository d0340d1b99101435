#Region "Imports"
Imports System.IO
Imports OposAdmin.OposTools.OposManager
Imports CommonPOSCode
Imports System.Reflection
Imports Microsoft.VisualBasic.Compatibility.VB6

#End Region
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Event Handlers"

#Region "Existing Settings"
    ''' <summary>
    ''' Handles the SelectedIndexChanged event for the Model list
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstExistingModelNumber_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstExistingModelNumber.SelectedIndexChanged
        ' InStr returns 0 when "Stratos" is absent, so only Stratos models can attach a scale.
        lstExistingScale.Enabled = InStr(GetItemString(lstExistingModelNumber, lstExistingModelNumber.SelectedIndex), "Stratos") > 0 'enable scale combo box if model is stratos
        Dim foundpicture As Boolean = False
        Dim ImageSearchText As String
        If lstExistingModelNumber.SelectedItem.ToString = "Stratos 20xx/21xx/23xx" Then
            ' The integer converts to the string "2020". The search is a substring match, so the
            ' first resource name containing it is used.
            ImageSearchText = 2020
        ElseIf lstExistingModelNumber.SelectedItem.ToString = "Industrial 220" Then
            ' This converts to the text "2201" for the same substring search.
            ImageSearchText = 2201
        Else
            ImageSearchText = GetModelNumber(lstExistingModelNumber.SelectedItem.ToString)
        End If
        Dim ResourceNames As String() = Assembly.GetExecutingAssembly.GetManifestResourceNames
        ' String.Contains returns True for an empty search text, so without this exit the loop
        ' below would show the first embedded resource whatever it is.
        If ImageSearchText.Equals(String.Empty) Then
            imgExistingModelPicture.Image = Nothing
            Exit Sub
        End If
        ' Only the first resource whose name contains the search text is used, so a model number
        ' that is part of another resource name can pick the wrong picture.
        For x = 0 To ResourceNames.Length - 1
            If ResourceNames(x).Contains(ImageSearchText) Then
                imgExistingModelPicture.Image = GetResourceImage(ResourceNames(x))
                foundpicture = True
                Exit For
            End If
        Next
        If foundpicture = False Then
            imgExistingModelPicture.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Handles the SelectedIndexChanged event of the scale list box to disable the Label and 
    ''' Units lists when "None" is selected.
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstExistingScale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstExistingScale.SelectedIndexChanged
        ' Index 0 is the "no scale" entry. The hidden lists keep their selection here; only the
        ' new-profile handler resets it.
        If lstExistingScale.SelectedIndex = 0 Then
            Label(57).Visible = False
            Label(58).Visible = False
            lstExistingScaleWeightUnit(0).Enabled = False
            lstExistingScaleWeightUnit(0).Visible = False
            lstExistingScaleDisplay(0).Enabled = False
            lstExistingScaleDisplay(0).Visible = False
        Else
            Label(57).Visible = True
            Label(58).Visible = True
            lstExistingScaleWeightUnit(0).Enabled = True
            lstExistingScaleWeightUnit(0).Visible = True
            lstExistingScaleDisplay(0).Enabled = True
            lstExistingScaleDisplay(0).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the SelectedIndexChanged for the scale type combo box
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstExistingScaleType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstExistingScaleType.SelectedIndexChanged
        ' As in the new-profile handler, only scale type 0 can be programmed.
        cmdExistingProgram.Enabled = lstExistingScaleType.SelectedIndex = 0 'The SP and AV scales can't be programmed
        btnExistingProgram.Enabled = lstExistingScaleType.SelectedIndex = 0
        lstExistingScaleWeightUnit(1).Enabled = True
        lstExistingScaleDisplay(1).Enabled = True
    End Sub

    ''' <summary>
    ''' Program the current profile
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExistingProgram()
        Dim gDevice As _CDevice
        Dim USBType As String
        ' Only interface 0, serial, can be programmed from here. Index 1 is IBM OEM USB and any
        ' higher index is POS USB; both only get the configuration notice.
        If lstExistingInterface.SelectedIndex = 0 Then 'The usb in existing is serial.
            Dim dlgProgram As ProgramForm = New ProgramForm
            dlgProgram.Location = CenterLocation(Me.Bounds, dlgProgram.Size)
            dlgProgram.Cursor = Cursors.WaitCursor
            dlgProgram.Show(Me)
            If lstExistingDeviceType.SelectedIndex = 0 Then
                ' colDevices keys are the device type prefix, "Scanner" or "Scale", followed by
                ' the profile name. The same rule is used in AddDevice, SaveDevice and
                ' ExistingDelete.
                gDevice = colDevices.Item("Scanner" & lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).Text)
            Else
                gDevice = colDevices.Item("Scale" & lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).Text)
            End If
            ' The current button states are captured before the buttons are disabled below, and
            ' ProgramComplete restores them. Moving these lines after the disabling would restore
            ' disabled buttons.
            m_ProgramStatus.ExistingConfig = btnExistingProgram.Enabled
            m_ProgramStatus.NewConfig = btnNewProgram.Enabled
            btnNewProgram.UseWaitCursor = True
            btnNewProgram.Enabled = False
            btnExistingProgram.UseWaitCursor = True
            btnExistingProgram.Enabled = False
            cmdNewProgram.Enabled = False
            cmdExistingProgram.Enabled = False
            dlgProgram.ProgramDevice(gDevice)
        Else 'the usb in existing is not serial.
            If lstExistingInterface.SelectedIndex = 1 Then
                USBType = "IBM OEM USB"
            Else
                USBType = "POS USB"
            End If
            MsgBox("If not already configured for use with Honeywell OPOS, your " & USBType & " scanner " & Chr(13) & Chr(10) & "must be configured by the scanning of a bar code or a menu of bar codes. " & Chr(13) & Chr(10) & "Please contact a Honeywell representative if you require assistance with that.", _
                MsgBoxStyle.Information, "OPOS Information")
        End If
    End Sub

    ''' <summary>
    ''' handles the click event for the existing profile program button
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub cmdExistingProgram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExistingProgram.Click
        ExistingProgram()
    End Sub

    ''' <summary>
    ''' Handles the click event for the existing profile program button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnExistingProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExistingProgram.Click
        ExistingProgram()
    End Sub

#Region "Delete Profile"
    ''' <summary>
    ''' Deletes the current profile
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExistingDelete()
        Dim ExistingDeviceKey As String
        Dim ExistingDeviceSelected As String
        Dim nDeviceType As Int16
        Dim gDevice As _CDevice
        Dim oReg As CommonPOSCode.CRegistry

        ExistingDeviceKey = String.Empty
        ExistingDeviceSelected = String.Empty
        nDeviceType = lstExistingDeviceType.SelectedIndex
        ExistingDeviceSelected = lstExistingDeviceName(nDeviceType).Text

        ' An empty name means no profile is selected, so nothing is looked up or deleted.
        If ExistingDeviceSelected = "" Then
            Exit Sub
        End If

        Select Case nDeviceType
            Case 0
                ExistingDeviceKey = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\"
                ExistingDeviceSelected = "Scanner" & ExistingDeviceSelected

            Case 1
                ExistingDeviceKey = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\"
                ExistingDeviceSelected = "Scale" & ExistingDeviceSelected
        End Select

        gDevice = colDevices.Item(ExistingDeviceSelected)
        oReg = New CommonPOSCode.CRegistry

        ' A device that is in use is never deleted; the user is told to close it first.
        If Not gDevice.InUse Then
            Dim MsgBoxResult As MsgBoxResult = MsgBox("Are you sure you wish to delete this profile (" & lstExistingDeviceName(nDeviceType).Text & ")?", MsgBoxStyle.YesNo, "Delete OPOS Profile?")
            If MsgBoxResult = MsgBoxResult.No Then
                Return
            End If
            oReg.AutoCreate = False
            oReg.key = ExistingDeviceKey
            ' The profile is a subkey named after the bare profile name under the type key. For
            ' example, "MyScanner" is removed from "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\".
            oReg.DeleteKey(lstExistingDeviceName(nDeviceType).Text)
            MsgBox("Device profile successfully deleted.", MsgBoxStyle.Information, "OPOS Profile Deleted")
            colDevices.Remove(ExistingDeviceSelected)
            ' colDevices keys carry the "Scanner" or "Scale" prefix, but the combo boxes hold bare
            ' profile names, so the unprefixed name is read back before the combos are updated.
            ExistingDeviceSelected = lstExistingDeviceName(nDeviceType).Text
            ' The name is removed from all four tabs' lists so that they stay in step with
            ' colDevices.
            RemoveComboItem(lstExistingDeviceName(nDeviceType), ExistingDeviceSelected)
            RemoveComboItem(lstSimpleDeviceName(nDeviceType), ExistingDeviceSelected)
            RemoveComboItem(lstDetailedDeviceName(nDeviceType), ExistingDeviceSelected)
            RemoveComboItem(lstInfoDeviceName(nDeviceType), ExistingDeviceSelected)
        Else
            MsgBox("The selected device (" & lstExistingDeviceName(nDeviceType).Text & ") cannot be deleted" & vbNewLine & "because it is currently being used within the Administrator. " & vbNewLine & "Please close the device before attempting to delete the profile.", MsgBoxStyle.Exclamation, "OPOS Delete Error")
        End If
    End Sub

    ''' <summary>
    ''' Handles the click event for the existing profile delete button
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub cmdExistingDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExistingDelete.Click
        ExistingDelete()
    End Sub

    ''' <summary>
    ''' Handles the click event for the existing profile delete button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnExistingDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExistingDelete.Click
        ExistingDelete()
    End Sub
#End Region

#Region "Save Profile"
    ''' <summary>
    ''' Saves the current profile
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExistingProfileSave()
        Dim gDevice As _CDevice
        Dim gScale As _CGenericScale
        Dim gScanner As _CGenericScanner

        If (lstExistingDeviceType.SelectedIndex = 0) Then
            gDevice = colDevices.Item("Scanner" & lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).Text)
            ' Both variables refer to the profile taken from colDevices. Settings are written
            ' through gScanner and saved through gDevice at the end.
            gScanner = gDevice
            gScanner.Model = lstExistingModelNumber.Text

            'bug 89318
            If lstExistingInterface.SelectedIndex = 0 Then 'if the interface is serial RS232
                ' On serial, these three models are stored as laser scanners (type 0) and every
                ' other model as handheld (type 1). USB interfaces map to 2 and 3.
                If lstExistingModelNumber.Text = "Stratos 20xx/21xx/23xx" Or lstExistingModelNumber.Text = "Stratos/2400" Or lstExistingModelNumber.Text = "Industrial 220" Then
                    gScanner.ScannerType = 0 'laserscanner
                Else
                    gScanner.ScannerType = 1 'hhscanner
                End If
            ElseIf lstExistingInterface.SelectedIndex = 1 Then
                gScanner.ScannerType = 2 'IBM OEM usb
            Else
                gScanner.ScannerType = 3 'POS usb
            End If

            If lstExistingInterface.SelectedIndex = 0 Then
                ' The port text must be "COM" followed by digits. Dropping the first three
                ' characters leaves the number, so "COM3" gives 3 and "COM12" gives 12.
                gScanner.SerialPort = CShort(Microsoft.VisualBasic.Right(lstExistingComPort.Text, Microsoft.VisualBasic.Len(lstExistingComPort.Text) - 3))
            Else 'for usb, some value needs to be set
                gScanner.SerialPort = 0
            End If

            gScanner.SScaleType = lstExistingScale.SelectedIndex
            ' Weight unit and display are written only when a scale is attached. With index 0 the
            ' profile keeps its earlier values.
            If lstExistingScale.SelectedIndex > 0 Then
                gScanner.SWeightUnit = lstExistingScaleWeightUnit(0).SelectedIndex
                gScanner.SDisplay = lstExistingScaleDisplay(0).SelectedIndex
            End If
            If (ChkCtrlCharMenuItem.Checked) Then
                gScanner.CtrlChar = 1
            Else
                gScanner.CtrlChar = 0
            End If
        Else
            ' A scale profile is rebuilt as a new object rather than edited in place, so the class
            ' follows the current scale type: index 0 gives CScale2, any other index gives
            ' CAveryScale.
            If (lstExistingScaleType.SelectedIndex = 0) Then
                gDevice = New CScale2
            Else
                gDevice = New CAveryScale
            End If
            gScale = gDevice
            ' An empty port text stores port 0 instead of parsing "COM" digits.
            If Not (lstExistingComPort.Text = "") Then
                gScale.SerialPort = CShort(Microsoft.VisualBasic.Right(lstExistingComPort.Text, Microsoft.VisualBasic.Len(lstExistingComPort.Text) - 3))
            Else 'for usb, some value needs to be set
                gScale.SerialPort = 0
            End If
            gScale.WeightUnit = lstExistingScaleWeightUnit(1).SelectedIndex
            gScale.Display = lstExistingScaleDisplay(1).SelectedIndex
            gDevice.DeviceName = lstExistingDeviceName(1).Text
            ' The name is checked only after the scale object is built. Exiting here leaves
            ' colDevices and the registry unchanged.
            If (lstExistingDeviceName(1).Text.ToString = "") Then
                MsgBox("Please input device name.", MsgBoxStyle.Information, "Error")
                Exit Sub
            End If
            ' A VB Collection raises an error when Add is given a key it already holds, so an
            ' existing entry is removed first. This also lets a change of scale class replace the
            ' old object.
            If colDevices.Contains("Scale" & lstExistingDeviceName(1).Text) Then
                colDevices.Remove("Scale" & lstExistingDeviceName(1).Text)
            End If
            colDevices.Add(gDevice, "Scale" & lstExistingDeviceName(1).Text)
        End If
        ' True is passed here and when an overwrite is confirmed in SaveDevice. False is passed
        ' only when a new profile is created.
        gDevice.SaveDevice(True)
        MsgBox("Device profile successfully saved.", MsgBoxStyle.Information, "OPOS Profile Saved")
    End Sub

    ''' <summary>
    ''' Handles the click event for the existing profile save button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub cmdExistingSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExistingSave.Click
        ExistingProfileSave()
    End Sub

    ''' <summary>
    ''' Handles the click event for the existing profile save button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnExistingSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExistingSave.Click
        ' Saving is refused when no profile is selected in the name list for the current device
        ' type. The cmdExistingSave button calls ExistingProfileSave without this check.
        If (_lstExistingDeviceName_0.SelectedIndex = -1 And lstExistingDeviceType.SelectedIndex = 0) Or (_lstExistingDeviceName_1.SelectedIndex = -1 And lstExistingDeviceType.SelectedIndex = 1) Then
            MsgBox("Please select the correct profile Name.", MsgBoxStyle.OkOnly, "OPOS Profile Save")
            Exit Sub
        Else
            ExistingProfileSave()
        End If
    End Sub
#End Region

#End Region

#Region "New Settings"

#Region "New Interface"
    ''' <summary>
    ''' Handles the SelectedIndexChanged event for the interface combo box
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstNewInterface_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstNewInterface.SelectedIndexChanged
        If lstNewInterface.SelectedIndex = 0 Then
            'the index is always zero (when port not in list, does not know what to restore from, and is always better than a blank)
            If lstNewComPort.Enabled = False Then
                lstNewComPort.SelectedIndex = 0
                lstNewComPort.Enabled = True
                btnNewProgram.Enabled = True
                cmdNewProgram.Enabled = True
            End If
        Else
            ' USB profiles have no COM port, and only serial profiles can be programmed, so the
            ' port is cleared and both program buttons are disabled.
            lstNewComPort.SelectedIndex = -1
            lstNewComPort.Enabled = False
            btnNewProgram.Enabled = False
            cmdNewProgram.Enabled = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Handles the SelectedIndexChanged event for the device type combobox, sets the visible(true) for the selected index
    ''' and sets the rest of the collection of frames to not be visible.
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstNewDeviceType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstNewDeviceType.SelectedIndexChanged
        Dim iFrame As Short

        ' Every device-type frame is hidden before the selected one is shown, so exactly one frame
        ' is visible.
        For iFrame = fraNewDeviceType.LBound To fraNewDeviceType.UBound
            fraNewDeviceType(iFrame).Visible = False
        Next iFrame

        fraNewDeviceType(lstNewDeviceType.SelectedIndex).Visible = True
        'change the picture displayed.
        If lstNewDeviceType.SelectedIndex = 0 Then
            If lstNewModelNumber.SelectedIndex > 0 Then
                imgNewModelPicture.Image = My.Resources.scale
            Else
                imgNewModelPicture.Image = My.Resources.MS1690_Focus
            End If
            Me.Enabled = True
            btnNewProgram.Enabled = True
        Else
            imgNewModelPicture.Image = My.Resources.scale
        End If
        ' SelectedIndexChanged fires only if the interface index actually changes. When it is
        ' already 0, the port list keeps its current enabled state.
        lstNewInterface.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Handles the SelectedIndexChanged event for list box to show the proper image.
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstNewModelNumber_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstNewModelNumber.SelectedIndexChanged
        ' InStr returns 0 when "Stratos" is absent, so the scale list is enabled only for Stratos
        ' models.
        lstNewScale.Enabled = InStr(GetItemString(lstNewModelNumber, lstNewModelNumber.SelectedIndex), "Stratos") > 0 'enable scale combo box if model is stratos
        ' Resetting to index 0 raises lstNewScale_SelectedIndexChanged only if the index actually
        ' changes. That handler hides and resets the weight and display lists.
        lstNewScale.SelectedIndex = 0 ' clear out the selection 

        Dim foundpicture As Boolean = False
        Dim ImageSearchText As String
        If lstNewModelNumber.SelectedItem.ToString = "Stratos 20xx/21xx/23xx" Then
            ' The integer converts to the string "2020" for the same substring search on resource
            ' names.
            ImageSearchText = 2020
        ElseIf lstNewModelNumber.SelectedItem.ToString = "Industrial 220" Then
            ImageSearchText = 2201
        Else
            ImageSearchText = GetModelNumber(lstNewModelNumber.SelectedItem.ToString)
        End If
        Dim ResourceNames As String() = Assembly.GetExecutingAssembly.GetManifestResourceNames
        ' An empty search text would match every resource name, so the picture is cleared instead.
        If ImageSearchText.Equals(String.Empty) Then
            imgNewModelPicture.Image = Nothing
            Exit Sub
        End If
        For x = 0 To ResourceNames.Length - 1
            If ResourceNames(x).Contains(ImageSearchText) Then
                imgNewModelPicture.Image = GetResourceImage(ResourceNames(x))
                foundpicture = True
                Exit For
            End If
        Next
        If foundpicture = False Then
            imgNewModelPicture.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Handles the TextChanged event for the profile name text control
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub txtNewDeviceName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNewDeviceName.TextChanged
        Dim ValidName As Boolean
        Dim lCounter As Short

        ValidName = True
        lCounter = 0
        ' A name counts as valid only if it has at least one character other than a space. "   "
        ' disables both save buttons, while " a" enables them.
        If txtNewDeviceName.Text = "" Then
            ValidName = False
        Else
            ValidName = False
            For lCounter = 1 To Microsoft.VisualBasic.Len(txtNewDeviceName.Text)
                If Not (Microsoft.VisualBasic.Mid(txtNewDeviceName.Text, lCounter, 1) = " ") Then
                    ValidName = True
                    Exit For
                End If
            Next lCounter
        End If

        cmdNewSave.Enabled = ValidName
        btnSaveNewProfile.Enabled = ValidName
    End Sub

    ''' <summary>
    ''' Handles the SelectedIndexChanged event for the scale type combo box
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstNewScaleType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstNewScaleType.SelectedIndexChanged
        ' Only scale type 0 can be programmed. Any other type disables both program buttons.
        cmdNewProgram.Enabled = lstNewScaleType.SelectedIndex = 0 'the SP and AV scales can't be programmed
        btnNewProgram.Enabled = lstNewScaleType.SelectedIndex = 0
        lstNewScaleWeightUnit(1).Enabled = True
        lstNewScaleDisplay(1).Enabled = True
        ' An Avery scale is forced to interface 0, the serial entry, and the interface cannot be
        ' changed while this scale type is selected.
        If lstNewScaleType.SelectedIndex = 1 Then 'AveryScale
            lstNewInterface.SelectedIndex = 0  'bug 90258
            lstNewInterface.Enabled = False
        Else
            lstNewInterface.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the SelectedIndexChanged event for the scale combo box
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstNewScale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstNewScale.SelectedIndexChanged
        If lstNewScale.SelectedIndex > 0 Then
            Label(52).Visible = True
            Label(55).Visible = True
            lstNewScaleWeightUnit(0).Enabled = True
            lstNewScaleWeightUnit(0).Visible = True
            lstNewScaleDisplay(0).Enabled = True
            lstNewScaleDisplay(0).Visible = True
        Else
            Label(52).Visible = False
            Label(55).Visible = False
            lstNewScaleWeightUnit(0).Enabled = False
            lstNewScaleWeightUnit(0).Visible = False
            ' The hidden lists are set back to index 0 so that no earlier weight or display choice
            ' is kept while no scale is attached.
            lstNewScaleWeightUnit(0).SelectedIndex = 0
            lstNewScaleDisplay(0).Enabled = False
            lstNewScaleDisplay(0).Visible = False
            lstNewScaleDisplay(0).SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Adds a device to the collection of devices in this instance (colDevices). This is the
    ''' only place we ever need to do this as we always delete the old one before creating
    ''' a new one, so a device cannot be edited and saved directly to the collection.
    ''' This is for adds and updates.
    ''' </summary>
    ''' <param name="NewDevice">the _CDevice that contains the settings to be added.</param>
    ''' <remarks></remarks>
    Public Sub AddDevice(ByRef NewDevice As _CDevice)
        Dim ExistingDevice As _CDevice
        Dim sKey As String
        Dim bAdded As Boolean

        sKey = String.Empty

        Select Case NewDevice.DeviceType
            Case modConstants.DeviceTypes.DeviceTypeScanner
                sKey = "Scanner" & NewDevice.DeviceName
            Case modConstants.DeviceTypes.DeviceTypeScale
                sKey = "Scale" & NewDevice.DeviceName
        End Select

        bAdded = True

        ' A lookup of a missing key raises an error. The handler sets bAdded to False and Resume
        ' Next carries on at the following line, so bAdded stays True only when sKey is already in
        ' colDevices.
        On Error GoTo AddError

        ExistingDevice = colDevices.Item(sKey)
        On Error GoTo 0

        If bAdded Then
            colDevices.Remove(sKey)
        End If

        colDevices.Add(NewDevice, sKey)
        If Not bAdded Then
            ' DeviceType is used as the control-array index, so DeviceTypeScanner and
            ' DeviceTypeScale must equal the list indices used elsewhere, 0 for scanners and 1 for
            ' scales.
            lstExistingDeviceName(NewDevice.DeviceType).Items.Add(NewDevice.DeviceName)
            lstSimpleDeviceName(NewDevice.DeviceType).Items.Add(NewDevice.DeviceName)
            lstDetailedDeviceName(NewDevice.DeviceType).Items.Add(NewDevice.DeviceName)
            lstInfoDeviceName(NewDevice.DeviceType).Items.Add(NewDevice.DeviceName)
            Application.DoEvents()

            ' A count of 1 means the list was empty before this add, so the new profile is
            ' selected to fill the empty list.
            If lstExistingDeviceName(NewDevice.DeviceType).Items.Count = 1 Then
                lstExistingDeviceName(NewDevice.DeviceType).SelectedIndex = 0
            End If

            If lstSimpleDeviceName(NewDevice.DeviceType).Items.Count = 1 Then
                lstSimpleDeviceName(NewDevice.DeviceType).SelectedIndex = 0
            End If

            If lstDetailedDeviceName(NewDevice.DeviceType).Items.Count = 1 Then
                lstDetailedDeviceName(NewDevice.DeviceType).SelectedIndex = 0
            End If

            If lstInfoDeviceName(NewDevice.DeviceType).Items.Count = 1 Then
                lstInfoDeviceName(NewDevice.DeviceType).SelectedIndex = 0
            End If

        End If

        Exit Sub

AddError:
        bAdded = False
        Resume Next
    End Sub


    ''' <summary>
    ''' Clear the control settings on the new profile frame
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearNewProfile()

        ResetNewFrame()

    End Sub


    ''' <summary>
    ''' Handles the click event for the new profile clear button
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub cmdNewClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNewClear.Click
        ClearNewProfile()
    End Sub

    ''' <summary>
    ''' Handles the click event for the new profile clear button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnNewClearProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearProfile.Click
        ClearNewProfile()
    End Sub

    ''' <summary>
    ''' Program the new profile
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProgramNewProfile()
        Dim gDevice As _CDevice
        Dim USBType As String
        If lstNewInterface.SelectedIndex = 0 Then
            Dim dlgProgram As ProgramForm = New ProgramForm
            dlgProgram.Location = CenterLocation(Me.Bounds, dlgProgram.Size)
            dlgProgram.Show(Me)
            gDevice = GetNewDeviceSettings
            ' These states must be saved before the buttons are disabled, because ProgramComplete
            ' copies these values back.
            m_ProgramStatus.ExistingConfig = btnExistingProgram.Enabled
            m_ProgramStatus.NewConfig = btnNewProgram.Enabled
            cmdNewProgram.Enabled = False
            cmdExistingProgram.Enabled = False
            btnNewProgram.UseWaitCursor = True
            btnNewProgram.Enabled = False
            btnExistingProgram.UseWaitCursor = True
            btnExistingProgram.Enabled = False
            dlgProgram.ProgramDevice(gDevice)
        Else
            If lstNewInterface.SelectedIndex = 1 Then
                USBType = "IBM OEM USB"
            Else
                USBType = "POS USB"
            End If
            MsgBox("If not already configured for use with Honeywell OPOS, your " & USBType & " scanner " & Chr(13) & Chr(10) & "must be configured by the scanning of a bar code or a menu of bar codes. " & Chr(13) & Chr(10) & "Please contact a Honeywell representative if you require assistance with that.", _
                 MsgBoxStyle.Information, "OPOS Information")
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Handles the click event for the new profile program button
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub cmdNewProgram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNewProgram.Click
        ProgramNewProfile()
    End Sub

    ''' <summary>
    ''' Handles the click event for the new profile program button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnNewProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProgram.Click
        ProgramNewProfile()
    End Sub
    ''' <summary>
    ''' Updates the buttons on the frames after a program has occurred or been canceled.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ProgramComplete()

        ' The program buttons stay disabled after ExistingProgram, ProgramNewProfile or the
        ' program prompt in SaveNewProfile until this method runs. It puts back the states
        ' captured before programming began.
        cmdNewProgram.Enabled = m_ProgramStatus.NewConfig
        cmdExistingProgram.Enabled = m_ProgramStatus.ExistingConfig
        btnNewProgram.Enabled = m_ProgramStatus.NewConfig
        btnExistingProgram.Enabled = m_ProgramStatus.ExistingConfig
    End Sub


    ''' <summary>
    ''' Saves the new profile; in addition we may want to program the device
    ''' with the information.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveNewProfile()
        Dim gDevice As _CDevice
        Dim nInterfaceType As Short
        Dim DeviceKey As String
        If lstNewDeviceType.SelectedIndex = 0 Then
            DeviceKey = "Scanner" & txtNewDeviceName.Text
        Else
            DeviceKey = "Scale" & txtNewDeviceName.Text
        End If

        nInterfaceType = lstNewInterface.SelectedIndex
        gDevice = GetNewDeviceSettings()

        SaveDevice(CShort(lstNewDeviceType.SelectedIndex), DeviceKey, gDevice)

        If lstNewDeviceType.SelectedIndex = 0 Then
            Dim USBType As String
            Dim ConfigMsg As String
            ' These constants match the lstNewInterface indices: 0 serial, 1 IBM OEM USB, 2 POS
            ' USB.
            Const NoUSB As Short = 0
            Const IBMOEMUSB As Short = 1
            Const POSUSB As Short = 2
            If nInterfaceType = NoUSB Then 'Serial
                Dim MsgBoxResult As MsgBoxResult = MsgBox("You must reprogram your scanner before it will work with the Honeywell OPOS driver." & vbNewLine & "Do you wish to reprogram your scanner now?" & vbNewLine & vbNewLine & "You can reprogram your scanner at a later time by clicking the Program button" & vbNewLine & "in the Modify Profile section.", MsgBoxStyle.YesNo, "Program Scanner?")
                If MsgBoxResult = MsgBoxResult.Yes Then
                    Dim dlgProgram As ProgramForm = New ProgramForm
                    dlgProgram.Location = CenterLocation(Me.Bounds, dlgProgram.Size)
                    dlgProgram.Show(Me)
                    ' These states are saved before disabling for the same reason: ProgramComplete
                    ' restores from them.
                    m_ProgramStatus.ExistingConfig = btnExistingProgram.Enabled
                    m_ProgramStatus.NewConfig = btnNewProgram.Enabled
                    cmdNewProgram.Enabled = False
                    cmdExistingProgram.Enabled = False
                    btnNewProgram.Enabled = False
                    btnExistingProgram.Enabled = False
                    dlgProgram.ProgramDevice(gDevice)
                End If
            Else 'POS USB or IBM USB
                If nInterfaceType = IBMOEMUSB Then
                    USBType = "IBM OEM USB"
                Else
                    USBType = "POS USB"
                End If
                ConfigMsg = "If not already configured for use with Honeywell OPOS, your " & USBType & " scanner " & Chr(13) & Chr(10) & "must be configured by the scanning of a bar code or a menu of bar codes. " & Chr(13) & Chr(10) & "Please contact a Honeywell representative if you require assistance with that."
                ' Only POS USB scanners get the extra note about the separate POS USB driver.
                If nInterfaceType = POSUSB Then
                    ConfigMsg = ConfigMsg & vbCrLf & vbCrLf & "Note that your POS USB scanner also requires you to have installed a POS USB driver, " & vbCrLf & "separate from the Honeywell OPOS driver. POS USB drivers are available from the downloads section " & vbCrLf & "of the Honeywell web site. Please contact a Honeywell representative if you require assistance with that."
                End If
                MsgBox(ConfigMsg, MsgBoxStyle.Information, "OPOS Information")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handles the click event for the new profile save button
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub cmdNewSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNewSave.Click
        SaveNewProfile()
    End Sub
    ''' <summary>
    ''' Handles the click event for the new profile save button
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnNewSaveProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNewProfile.Click

        SaveNewProfile()

    End Sub

    ''' <summary>
    ''' Saves the device settings, asking before an existing profile of the same name is overwritten,
    ''' and adds new profiles to the device lists.
    ''' </summary>
    ''' <param name="DeviceType">The index of the device type</param>
    ''' <param name="DeviceName">The key of the device in the collection</param>
    ''' <param name="DeviceSettings">the _CDevice that contains the settings to be saved.</param>
    ''' <remarks></remarks>
    Private Sub SaveDevice(ByVal DeviceType As Short, ByVal DeviceName As String, ByRef DeviceSettings As _CDevice)
        Dim bExists As Boolean
        Dim objDevice As _CDevice
        Dim bShowCreated As Boolean

        m_NewProfile = DeviceSettings
        bExists = True

        ' The lookup below is only a probe. A missing key jumps to SaveError, which clears bExists
        ' and resumes at the next line, so bExists stays True only when DeviceName is already a
        ' key in colDevices.
        On Error GoTo SaveError

        objDevice = colDevices.Item(DeviceName)
        On Error GoTo 0

        If bExists Then
            Dim MsgBoxResult As MsgBoxResult = MsgBox("The specified device name already exists. Do you wish" & vbNewLine & "to overwrite the current settings with the new settings?", MsgBoxStyle.YesNo, "Overwrite Settings?")
            If MsgBoxResult = MsgBoxResult.Yes Then
                ' The registry is written before the collection entry is replaced. The name lists
                ' need no change because the name is already in them.
                DeviceSettings.SaveDevice(True)
                colDevices.Remove(DeviceName)
                colDevices.Add(DeviceSettings, DeviceName)
                MsgBox("Updated device profile successfully.", MsgBoxStyle.Information, "OPOS Profile Saved")
                ResetNewFrame()
            End If
        Else
            ' For a new profile, AddDevice adds the name to all four name lists and to colDevices so
            ' that every tab shows the same profiles, and chooses it on each list that was empty.
            DeviceSettings.SaveDevice(False)
            AddDevice(DeviceSettings)
            bShowCreated = True
            ' Index 0 of lstNewScale means no scale, so only a scanner with an attached scale
            ' opens the scale dialog.
            If DeviceType = 0 And Not (lstNewScale.SelectedIndex = 0) Then 'scanner with a scale attached
                Dim ScaleForm As ConfigScaleForm = New ConfigScaleForm
                ScaleForm.InitalizeForm()
                ' The scale list starts with the "no scale" entry, so one is subtracted to get the
                ' scale index. For example, a selection of 2 is passed as 1.
                ScaleForm.ScaleParams(txtNewDeviceName.Text, CShort(lstNewComPort.SelectedIndex), CShort(lstNewScale.SelectedIndex - 1), CShort(lstNewInterface.SelectedIndex), CShort(lstNewScaleWeightUnit(0).SelectedIndex), CShort(lstNewScaleDisplay(0).SelectedIndex))
                ScaleForm.ShowDialog(Me)
                objDevice = ScaleForm.ScaleInfo
                ' Nothing is saved for the scale when the dialog returns no ScaleInfo.
                If objDevice IsNot Nothing Then
                    ' This recursive call stores the scale profile under its own "Scale" key and
                    ' shows its own created or overwrite message. m_NewProfile then refers to the
                    ' scale.
                    SaveDevice(1, "Scale" & objDevice.DeviceName, objDevice)
                End If
                ScaleForm.Close()
                ' The created message is left to the recursive scale save, so the scanner path
                ' does not show a second one.
                bShowCreated = False
            End If
            If bShowCreated Then
                MsgBox("Device profile created successfully.", MsgBoxStyle.Information, "OPOS Profile Created")
                ResetNewFrame()
            End If
        End If

        Exit Sub

SaveError:
        bExists = False
        Resume Next
    End Sub
#End Region

#Region "Tooltip"
    ''' <summary>
    ''' handles the selected index change for the main tabcontrol
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uxTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxTabControl.SelectedIndexChanged
    End Sub

    Private Sub SetToolTipTitle(ByVal Title As String)
        uxToolTip.ToolTipTitle = Title
    End Sub
    Private Sub SetToolTipTitle()
    End Sub
#End Region

#Region "Company Logo"
    ''' <summary>
    ''' Launches the company web page in iexplore.exe if it exists.
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub uxCompanyLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCompanyLogo.Click
        Const sIEXPLORE_PATH As String = "C:\Program Files\Internet Explorer\iexplore.exe"
        Const sHONEYWELL_WEBPAGE As String = " www.scanner-vendor.example"
        ' Clicks do nothing while bLoadedForm is False.
        If Not bLoadedForm Then
            Exit Sub
        End If
        'v2.0.1.3 07/14/2009. Attempt to allow to this to work on vista.
        If IO.File.Exists(sIEXPLORE_PATH) Then
            ' The web page constant begins with a space, so the concatenation yields the
            ' executable path, a space, and the address as its argument. If the executable is not
            ' at this fixed path, the click does nothing.
            Shell(sIEXPLORE_PATH + sHONEYWELL_WEBPAGE, AppWinStyle.NormalFocus)
        End If

    End Sub

#End Region

#Region "Info"
    ''' <summary>
    ''' Handles the SelectedIndexChanged event for updating a Device Information after a new info is selected.
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub lstInfoDeviceType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInfoDeviceType.SelectedIndexChanged
        Dim Index As Short

        ' Every name list is hidden before the one for the selected type is shown, so only one
        ' list is visible at a time.
        For Index = lstInfoDeviceName.LBound To lstInfoDeviceName.UBound
            lstInfoDeviceName(Index).Visible = False
        Next Index

        lstInfoDeviceName(lstInfoDeviceType.SelectedIndex).Visible = True

        If lstInfoDeviceName(lstInfoDeviceType.SelectedIndex).Items.Count > 0 Then
            lstInfoDeviceName(lstInfoDeviceType.SelectedIndex).SelectedIndex = 0
            ' The handler is called directly because setting SelectedIndex to 0 raises no event
            ' when it is already 0, and the details would not refresh.
            lstInfoDeviceName_SelectedIndexChanged(lstInfoDeviceName(lstInfoDeviceType.SelectedIndex), New System.EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Handles the click event for the update info button in order to update the device information.
    ''' </summary>
    ''' <param name="eventSender">The source of the event</param>
    ''' <param name="eventArgs">The class which contains event data</param>
    ''' <remarks></remarks>
    Private Sub btnUpdateInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnUpdateInfo.Click
        UpdateDeviceInfo()
    End Sub

    ''' <summary>
    ''' Resets the Information tab labels to blank.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetDeviceInfoLabels()
        lblInfoDeviceName.Text = ""
        lblInfoDeviceDescription.Text = ""
        lblInfoSOVersion.Text = ""
        lblInfoSODescription.Text = ""
        lblInfoCOVersion.Text = ""
        lblInfoCODescription.Text = ""
    End Sub

#End Region
#End Region
End Class
