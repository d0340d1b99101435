' Drives the main form's Detailed test tab and its existing-device editor. On the Detailed tab,
' one OPOS scanner or scale control (DetailScan or DetailScale) is taken through open, claim,
' enable, disable, release and close, and after each step its result is shown in
' lblDetailedResultCode. The device-type list decides which control every button acts on, and
' index 0 means the scanner. A successful open marks the matching profile from colDevices as in
' use and stores it in m_DetailedDevice; closing, or choosing another name, clears that mark. The
' existing-device handlers load a stored scanner or scale profile into the editing lists and
' decide whether the program buttons are enabled.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	' Detailed Tab
	
	' The profile the Detailed tab last opened, so that choosing another name releases it.
	Private m_DetailedDevice As _CDevice
	
	''' <summary>
	''' Opens whichever control the device-type list selects, using the name chosen in the matching
	''' name list. The profile in colDevices is keyed by the type word plus that name, for example
	''' "Scanner" followed by the name. It is marked in use, and remembered for
	''' lstDetailedDeviceName_SelectedIndexChanged, only when OpenResult reports success.
	''' </summary>
	Private Sub DetailedOpen()
		Dim DevObj As _CDevice
		
		' The flag is set for either device type, and DetailedClose clears it as its final step.
		m_blnDetailScanActive = True ' Start a scan (blank)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		
		' Now do the actual open
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DevObj = colDevices.Item("Scanner" & lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			
			' OPOS Open reports its outcome through OpenResult, not ResultCode, so the caption
			' below uses MakeOpenResultCaption.
			DetailScan.Open(lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			lblDetailedResultCode.Text = MakeOpenResultCaption(DetailScan.OpenResult)
			lblDetailedState.Text = MakeStateCaption(DetailScan.CtlState)
			' Clears data from any earlier session and unchecks the option boxes to match a
			' freshly opened control.
			lblDetailedScanDataCount.Text = ""
			lblDetailedScanDataType.Text = ""
			lblDetailedScanData.Text = ""
			lblDetailedScanDataLabel.Text = ""
			lblDetailedScanDataASCII.Text = ""
			chkDetailedDecodeData.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkDetailedDataEvent.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkDetailedDataEventAlways.CheckState = System.Windows.Forms.CheckState.Unchecked
			' The poll timer starts even if the open failed. It only reads DataCount, and
			' DetailedClose or a name change stops it again.
			tmrDetailedPollScanner.Enabled = True
			If DetailScan.OpenResult = OPOS_SUCCESS Then
				DevObj.InUse = True
				bDeviceInUse = True
				m_DetailedDevice = DevObj
			End If
		Else
			DevObj = colDevices.Item("Scale" & lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			m_blnDetailScaleActive = True
			DetailScale.Open(lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			lblDetailedResultCode.Text = MakeOpenResultCaption(DetailScale.OpenResult)
			lblDetailedState.Text = MakeStateCaption(DetailScale.CtlState)
			lblDetailedWeightData.Text = ""
			' MaximumWeight is in thousandths, so a value of 15000 is shown as "15.000".
			Me.lblDetailedMaxWeight.Text = Format(DetailScale.MaximumWeight / 1000, "0.000")
			Me.chkDetailedAsyncScale.CheckState = System.Windows.Forms.CheckState.Unchecked
			If DetailScale.OpenResult = OPOS_SUCCESS Then
				DevObj.InUse = True
				bDeviceInUse = True
				m_DetailedDevice = DevObj
			End If
		End If
		' The auto-disable box is reset for both device types, because its handler writes to
		' whichever control is selected.
		chkDetailedAutoDisable.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
	
	Private Sub cmdDetailedOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedOpen.Click
		DetailedOpen()
	End Sub
	
	Private Sub btnDetailedOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedOpen.Click
		DetailedOpen()
	End Sub
	
	''' <summary>
	''' Claims the selected control with a 1000 millisecond timeout. The outcome comes only from
	''' ResultCode, which is read straight after the call.
	''' </summary>
	Private Sub DetailedClaim()
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.ClaimDevice(1000)
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.ClaimDevice(1000)
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
	
	Private Sub cmdDetailedClaim_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedClaim.Click
		DetailedClaim()
	End Sub
	
	Private Sub btnDetailedClaim_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedClaim.Click
		DetailedClaim()
	End Sub
	
	''' <summary>
	''' Enables the selected control. For a scale, it also checks the scale's registry entry so it
	''' can decide whether to show the zero-weight notice.
	''' </summary>
	Private Sub DetailedEnable()
		Dim blnIsMetrOPOS As Boolean
		
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.DeviceEnabled = True
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.DeviceEnabled = True
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
			
			Dim strScaleName As String
			Dim oReg As CommonPOSCode.CRegistry
			' Check if the selected scale uses the serial scale service object.
			strScaleName = lstDetailedDeviceName.Item(1).Text
			
			oReg = New CommonPOSCode.CRegistry
			oReg.AutoCreate = False
			oReg.root = CommonPOSCode.HKEY_LOCAL_MACHINE
			oReg.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\" & strScaleName
			' GetValue("") reads the key's default value. The notice can only appear when that
			' value equals the service object name compared here.
			If oReg.GetValue("") = "Nordaria.Opos.Scale" Then
				blnIsMetrOPOS = True
			Else
				blnIsMetrOPOS = False
			End If
			
			oReg = Nothing
			
			' And does not short-circuit, so ReadZeroWeightRejectSetting runs even when blnIsMetrOPOS
			' is False.
			If blnIsMetrOPOS = True And ReadZeroWeightRejectSetting() = 1 Then
				lblDetailZeroWeightNotice.Visible = True
			Else
				lblDetailZeroWeightNotice.Visible = False
			End If
			
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
	
	Private Sub cmdDetailedEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedEnable.Click
		DetailedEnable()
	End Sub
	
	Private Sub btnDetailedEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedEnable.Click
		DetailedEnable()
	End Sub
	
	Private Sub DetailedDisable()
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.DeviceEnabled = False
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.DeviceEnabled = False
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
			' The zero-weight notice is only set while the scale is enabled, so it is hidden again
			' on disable.
			lblDetailZeroWeightNotice.Visible = False
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
	
	Private Sub cmdDetailedDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedDisable.Click
		DetailedDisable()
	End Sub
	
	Private Sub btnDetailedDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedDisable.Click
		DetailedDisable()
	End Sub
	
	Private Sub DetailedRelease()
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.ReleaseDevice()
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.ReleaseDevice()
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
	
	Private Sub cmdDetailedRelease_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedRelease.Click
		DetailedRelease()
	End Sub
	
	Private Sub btnDetailedRelease_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedRelease.Click
		DetailedRelease()
	End Sub
	
	''' <summary>
	''' Closes the selected control and clears the in-use mark on the profile found under the
	''' currently selected name. The form-wide bDeviceInUse flag is cleared too. Both are cleared
	''' whatever result Close reports.
	''' </summary>
	Private Sub DetailedClose()
		Dim DevObj As _CDevice
		
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DevObj = colDevices.Item("Scanner" & lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			DetailScan.Close()
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
			lblDetailedState.Text = MakeStateCaption(DetailScan.CtlState)
			lblDetailedScanDataCount.Text = ""
			lblDetailedScanData.Text = ""
			lblDetailedScanDataLabel.Text = ""
			lblDetailedScanDataASCII.Text = ""
			lblDetailedScanDataType.Text = ""
			' Stops the DataCount polling that DetailedOpen started.
			tmrDetailedPollScanner.Enabled = False
		Else
			DevObj = colDevices.Item("Scale" & lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			' Cleared before Close, to pair with the flag DetailedOpen set for the scale.
			m_blnDetailScaleActive = False
			DetailScale.Close()
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
			lblDetailedState.Text = MakeStateCaption(DetailScale.CtlState)
			lblDetailedMaxWeight.Text = ""
			lblDetailedWeightData.Text = ""
		End If
		DevObj.InUse = False
		bDeviceInUse = False
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
		m_blnDetailScanActive = False ' End the scan
	End Sub
	
	Private Sub cmdDetailedClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedClose.Click
		DetailedClose()
	End Sub
	
	Private Sub btnDetailedClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedClose.Click
		DetailedClose()
	End Sub
	
	Private Sub DetailedClearInput()
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.ClearInput()
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.ClearInput()
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
	
	Private Sub cmdDetailedClearInput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedClearInput.Click
		DetailedClearInput()
	End Sub
	
	Private Sub btnDetailedClearInput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedClearInput.Click
		DetailedClearInput()
	End Sub
	
	''' <summary>
	''' Reads one weight from the scale with a 1000 millisecond timeout. The button stays disabled
	''' until tmrDetailScale ticks, which stops repeated reads from piling up.
	''' </summary>
	Private Sub DetailedScaleWeight()
		Dim Weight As Integer
		Dim ReadResult As Short
		
		cmdDetailedScaleWeight.Enabled = False
		tmrDetailScale.Enabled = True
		
		' ReadWeight returns the result code and writes the weight, in thousandths, into
		' Weight.
		ReadResult = DetailScale.ReadWeight(Weight, 1000)
		' In synchronous mode, the weight is already in Weight when ReadWeight returns. In
		' asynchronous mode, the value arrives later in DetailScale_DataEvent.
		If DetailScale.AsyncMode = False Then
			lblDetailedResultCode.Text = MakeResultCodeCaption(ReadResult)
			' Any result other than 112 is formatted as a weight; 112 shows the timed-out text
			' instead.
			If Not ReadResult = 112 Then
				' Pounds are shown with two decimals; every other unit is labelled kg. A
				' weight of 12345 shows as "12.35 lb" or "12.345 kg".
				If DetailScale.WeightUnit = OposScale.SCAL_WU_POUND Then
					lblDetailedWeightData.Text = Format(Weight / 1000, "0.00") & " lb"
				Else
					lblDetailedWeightData.Text = Format(Weight / 1000, "0.000") & " kg"
				End If
			Else
				lblDetailedWeightData.Text = "Timed Out (1000 milliseconds)"
			End If
		Else
			lblDetailedResultCode.Text = MakeResultCodeCaption(ReadResult)
			' Data events must be enabled for the asynchronous weight to be delivered to
			' DetailScale_DataEvent.
			DetailScale.DataEventEnabled = True
		End If
	End Sub
	
	Private Sub cmdDetailedScaleWeight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedScaleWeight.Click
		DetailedScaleWeight()
	End Sub
	
	Private Sub btnDetailedScaleWeight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedScaleWeight.Click
		DetailedScaleWeight()
	End Sub
	
	''' <summary>
	''' Zeroes the scale and shows the ResultCode. Nothing here checks the device type, so it acts
	''' on DetailScale even while the scanner is selected.
	''' </summary>
	Private Sub DetailedZeroScale()
		DetailScale.ZeroScale()
		lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
	End Sub
	Private Sub cmdDetailedZeroScale_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedZeroScale.Click
		DetailedZeroScale()
	End Sub
	
	Private Sub btnDetailedZeroScale_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedZeroScale.Click
		DetailedZeroScale()
	End Sub
	
	''' <summary>
	''' One-shot timer: it turns itself off and re-enables the weigh button that DetailedScaleWeight
	''' disabled.
	''' </summary>
	Private Sub tmrDetailScale_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrDetailScale.Tick
		tmrDetailScale.Enabled = False
		cmdDetailedScaleWeight.Enabled = True
	End Sub
	
	Private Sub tmrDetailedPollScanner_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrDetailedPollScanner.Tick
		' Shows how many data events the scanner control has queued; this count rises while events
		' are frozen or data events are disabled.
		lblDetailedScanDataCount.Text = CStr(DetailScan.DataCount)
	End Sub
	
	''' <summary>
	''' The type list's index doubles as the index into both the name-list and frame control arrays,
	''' so the type list's order has to match those arrays. Selecting the first name fires
	''' lstDetailedDeviceName_SelectedIndexChanged, which closes any open device.
	''' </summary>
	Private Sub lstDetailedDeviceType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstDetailedDeviceType.SelectedIndexChanged
		Dim d As Short
		For d = lstDetailedDeviceName.LBound To lstDetailedDeviceName.UBound
			lstDetailedDeviceName(d).Visible = False
			fraDetailedDeviceSpecific(d).Visible = False
		Next 
		lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Visible = True
		fraDetailedDeviceSpecific(lstDetailedDeviceType.SelectedIndex).Visible = True
		If lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Items.Count > 0 Then lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).SelectedIndex = 0
		
		If VB6.GetItemString(lstDetailedDeviceType, lstDetailedDeviceType.SelectedIndex) = "Scanner" Then
			Me.cmdDetailedRetrieveStatistics.Visible = True
			Me.Label(59).Visible = True
		Else
			Me.cmdDetailedRetrieveStatistics.Visible = True
			Me.Label(59).Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Closes any device still open on the Detailed tab when another name is picked, then shows the
	''' closed state.
	''' </summary>
	Private Sub lstDetailedDeviceName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstDetailedDeviceName.SelectedIndexChanged
		Dim index As Short = lstDetailedDeviceName.GetIndex(eventSender)
		Dim DevObj As _CDevice
		
		' Mono raises this with -1 while the selected name is being removed; nothing is looked up then.
		If lstDetailedDeviceName(index).SelectedIndex < 0 Then Exit Sub
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			' The scanner branch stops when its list is empty, because there is no name to build a
			' colDevices key from.
			If lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Items.Count <> 0 Then
				DevObj = colDevices.Item("Scanner" & lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
				If Not (DetailScan.CtlState = OPOS_S_CLOSED) Then
					DetailScan.Close()
					lblDetailedScanDataCount.Text = ""
					tmrDetailedPollScanner.Enabled = False
				End If
			Else
				Exit Sub
			End If
		Else
			DevObj = colDevices.Item("Scale" & lstDetailedDeviceName(lstDetailedDeviceType.SelectedIndex).Text)
			If Not (DetailScale.CtlState = OPOS_S_CLOSED) Then DetailScale.Close()
		End If
		' The device closed above is the one opened, not the newly chosen name.
		If m_DetailedDevice IsNot Nothing AndAlso m_DetailedDevice.DeviceType = DevObj.DeviceType Then DevObj = m_DetailedDevice
		DevObj.InUse = False
		lblDetailedResultCode.Text = ""
		lblDetailedState.Text = MakeStateCaption(OPOS_S_CLOSED)
	End Sub
	
	Private Sub chkDetailedDataEvent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDetailedDataEvent.CheckStateChanged
		' The second "=" is a comparison, so DataEventEnabled gets True only when the box is
		' checked.
		DetailScan.DataEventEnabled = chkDetailedDataEvent.CheckState = System.Windows.Forms.CheckState.Checked
		lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
	End Sub
	
	Private Sub chkDetailedAutoDisable_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDetailedAutoDisable.CheckStateChanged
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.AutoDisable = chkDetailedAutoDisable.CheckState = System.Windows.Forms.CheckState.Checked
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.AutoDisable = chkDetailedAutoDisable.CheckState = System.Windows.Forms.CheckState.Checked
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
		End If
	End Sub
	
	
	Private Sub chkDetailedFreezeEvents_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDetailedFreezeEvents.CheckStateChanged
		If lstDetailedDeviceType.SelectedIndex = 0 Then
			DetailScan.FreezeEvents = chkDetailedFreezeEvents.CheckState = System.Windows.Forms.CheckState.Checked
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
		Else
			DetailScale.FreezeEvents = chkDetailedFreezeEvents.CheckState = System.Windows.Forms.CheckState.Checked
			lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
		End If
	End Sub
	
	''' <summary>
	''' While "always" is checked, the plain data-event box is forced on and locked.
	''' DetailScan_DataEvent then re-enables data events after every event.
	''' </summary>
	Private Sub chkDetailedDataEventAlways_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDetailedDataEventAlways.CheckStateChanged
		chkDetailedDataEvent.Enabled = Not (chkDetailedDataEventAlways.CheckState = System.Windows.Forms.CheckState.Checked)
		If chkDetailedDataEventAlways.CheckState = System.Windows.Forms.CheckState.Checked Then chkDetailedDataEvent.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	Private Sub chkDetailedAsyncScale_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDetailedAsyncScale.CheckStateChanged
		DetailScale.AsyncMode = chkDetailedAsyncScale.CheckState = System.Windows.Forms.CheckState.Checked
		lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScale.ResultCode)
	End Sub
	
	Private Sub chkDetailedDecodeData_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDetailedDecodeData.CheckStateChanged
		DetailScan.DecodeData = chkDetailedDecodeData.CheckState = System.Windows.Forms.CheckState.Checked
		lblDetailedResultCode.Text = MakeResultCodeCaption(DetailScan.ResultCode)
	End Sub
	
	''' <summary>
	''' AutoCheck doubles as a re-entry flag. When the handler has to set Checked itself to undo a
	''' failed change, it first sets AutoCheck to False. The CheckedChanged event that follows then
	''' only restores AutoCheck to True and leaves StatusNotify alone.
	''' </summary>
	Private Sub chkDetailedStatusNotify_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDetailedStatusNotify.CheckedChanged
		Dim rcode As Integer
		If chkDetailedStatusNotify.AutoCheck = True Then
			' If the scale cannot report status updates, the box is flipped back and code 101 is
			' shown instead of a real result code.
			If DetailScale.CapStatusUpdate = True Then
				If Me.chkDetailedStatusNotify.CheckState = System.Windows.Forms.CheckState.Checked Then
					DetailScale.StatusNotify = OPOS_SN_ENABLED
					rcode = DetailScale.ResultCode
					If rcode = OPOS_SUCCESS Then
						' Setting Checked to the value it already has raises no new
						' CheckedChanged, so a success leaves AutoCheck True.
						chkDetailedStatusNotify.Checked = True
					Else
						chkDetailedStatusNotify.AutoCheck = False
						chkDetailedStatusNotify.Checked = False
					End If
				Else
					DetailScale.StatusNotify = OPOS_SN_DISABLED
					rcode = DetailScale.ResultCode
					If rcode = OPOS_SUCCESS Then
						chkDetailedStatusNotify.Checked = False
					Else
						chkDetailedStatusNotify.AutoCheck = False
						chkDetailedStatusNotify.Checked = True
					End If
				End If
				lblDetailedResultCode.Text = MakeResultCodeCaption(rcode)
			Else
				lblDetailedResultCode.Text = MakeResultCodeCaption(101)
				If chkDetailedStatusNotify.CheckState = System.Windows.Forms.CheckState.Checked Then
					chkDetailedStatusNotify.AutoCheck = False
					chkDetailedStatusNotify.Checked = False
				Else
					chkDetailedStatusNotify.AutoCheck = False
					chkDetailedStatusNotify.Checked = True
				End If
				
			End If
		Else
			chkDetailedStatusNotify.AutoCheck = True
		End If
	End Sub
	
	''' <summary>
	''' Shows the scanned data as text, as its data type and label, and as space-separated character
	''' codes. For example, data "AB" shows as "65 66", with no trailing space.
	''' </summary>
	Private Sub DetailScan_DataEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposScanner_1_9_Lib._IOPOSScannerEvents_DataEventEvent) Handles DetailScan.DataEvent
		Dim DataAscii As String
		Dim i As Short
		
		DataAscii = ""
		lblDetailedScanDataCount.Text = CStr(DetailScan.DataCount)
		lblDetailedScanDataType.Text = ScanDataTypeNumToString(DetailScan.ScanDataType)
		lblDetailedScanData.Text = DetailScan.ScanData
		For i = 1 To Len(lblDetailedScanData.Text)
			DataAscii = DataAscii & CStr(Asc(Mid(lblDetailedScanData.Text, i, 1)))
			If i < Len(lblDetailedScanData.Text) Then DataAscii = DataAscii & " "
		Next 
		lblDetailedScanDataASCII.Text = DataAscii
		lblDetailedScanDataLabel.Text = DetailScan.ScanDataLabel
		' The control turns data events off once it delivers one. So the handler re-arms them when
		' "always" is checked, and otherwise unchecks the box to match the control.
		If chkDetailedDataEventAlways.CheckState = System.Windows.Forms.CheckState.Checked Then
			DetailScan.DataEventEnabled = True
		Else
			chkDetailedDataEvent.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
	End Sub
	
	Private Sub DetailScale_DataEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposScale_1_9_Lib._IOPOSScaleEvents_DataEventEvent) Handles DetailScale.DataEvent
		If DetailScale.WeightUnit = OposScale.SCAL_WU_POUND Then
			' In asynchronous mode, the weight arrives in the event's status argument in
			' thousandths, and is formatted the same way as a synchronous read.
			lblDetailedWeightData.Text = Format(eventArgs.status / 1000, "0.00") & " lb"
		Else
			lblDetailedWeightData.Text = Format(eventArgs.status / 1000, "0.000") & " kg"
		End If
	End Sub
	
	Private Sub DetailScale_StatusUpdateEvent(ByVal sender As System.Object, ByVal eventArgs As AxOposScale_1_9_Lib._IOPOSScaleEvents_StatusUpdateEventEvent) Handles DetailScale.StatusUpdateEvent
		If DetailScale.WeightUnit = OposScale.SCAL_WU_POUND Then
			' Status updates carry the weight in thousandths in the data argument.
			lblDetailedWeightData.Text = Format(eventArgs.data / 1000, "0.00") & " lb"
		Else
			lblDetailedWeightData.Text = Format(eventArgs.data / 1000, "0.000") & " kg"
		End If
	End Sub
	
	Private Sub DetailScale_ErrorEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposScale_1_9_Lib._IOPOSScaleEvents_ErrorEventEvent) Handles DetailScale.ErrorEvent
		' Every scale error event is shown with the timed-out text, whatever result code it
		' carries.
		lblDetailedResultCode.Text = MakeResultCodeCaption(eventArgs.resultCode)
		lblDetailedWeightData.Text = "Timed Out (1000 milliseconds)"
	End Sub
	
	' Modify Existing Device Dialog Event Definitions
	Private Sub lstExistingInterface_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstExistingInterface.SelectedIndexChanged
		' Interface 0 is the only one that uses a COM port. On switching to it from another
		' interface, the first port is preselected and the port list and program buttons are
		' enabled. Every other interface clears the port selection and disables them.
		If lstExistingInterface.SelectedIndex = 0 Then
			If Not lstExistingComPort.Enabled Then
				lstExistingComPort.SelectedIndex = 0
				lstExistingComPort.Enabled = True
				cmdExistingProgram.Enabled = True
				btnExistingProgram.Enabled = True
			End If
		Else
			lstExistingComPort.SelectedIndex = -1
			lstExistingComPort.Enabled = False
			cmdExistingProgram.Enabled = False
			btnExistingProgram.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Shows the name list and info frame for the chosen type. It then selects the first name,
	''' which fires lstExistingDeviceName_SelectedIndexChanged and loads that profile's interface.
	''' </summary>
	Private Sub lstExistingDeviceType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstExistingDeviceType.SelectedIndexChanged
		Dim d As Short
		For d = lstExistingDeviceName.LBound To lstExistingDeviceName.UBound
			lstExistingDeviceName(d).Visible = False
		Next 
		lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).Visible = True
		
		For d = fraExistingDeviceInfo.LBound To fraExistingDeviceInfo.UBound
			fraExistingDeviceInfo(d).Visible = False
		Next 
		fraExistingDeviceInfo(lstExistingDeviceType.SelectedIndex).Visible = True
		' Clearing the selection fires the name handler, which returns at once because the index
		' is negative.
		lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).SelectedIndex = -1
		lstExistingInterface.SelectedIndex = -1
		
		If lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).Items.Count > 0 Then lstExistingDeviceName(lstExistingDeviceType.SelectedIndex).SelectedIndex = 0
		
		' Program buttons are enabled only for a scanner or a scale of type 0 on interface 0.
		If lstExistingInterface.SelectedIndex = 0 Then
			If lstExistingDeviceType.SelectedIndex = 0 Then
				cmdExistingProgram.Enabled = True
				btnExistingProgram.Enabled = True
			Else
				cmdExistingProgram.Enabled = lstExistingScaleType.SelectedIndex = 0
				btnExistingProgram.Enabled = lstExistingScaleType.SelectedIndex = 0
			End If
		Else
			cmdExistingProgram.Enabled = False
			btnExistingProgram.Enabled = False
		End If
		
		If _lstExistingDeviceName_0.SelectedIndex = -1 Then imgNewModelPicture.Image = My.Resources.scale
		
		If lstExistingDeviceType.SelectedItem.ToString = "Scale" Then imgExistingModelPicture.Image = My.Resources.scale
	End Sub
	
	
	''' <summary>
	''' Loads the chosen profile into the editing controls. The name-list index selects the
	''' collection key: index 0 looks up "Scanner" plus the name, and any other index looks up
	''' "Scale" plus the name.
	''' </summary>
	Private Sub lstExistingDeviceName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstExistingDeviceName.SelectedIndexChanged
		Dim index As Short = lstExistingDeviceName.GetIndex(eventSender)
		Dim CurDevice As _CDevice
		Dim CurScale As _CGenericScale
		Dim CurScanner As _CGenericScanner
		Dim d As Short
		
		If lstExistingDeviceName(index).SelectedIndex < 0 Then Exit Sub
		
		If index = 0 Then
			CurDevice = colDevices.Item("Scanner" & lstExistingDeviceName(index).Text)
		Else
			CurDevice = colDevices.Item("Scale" & lstExistingDeviceName(index).Text)
		End If
		
		For d = fraExistingDeviceInfo.LBound To fraExistingDeviceInfo.UBound
			fraExistingDeviceInfo(d).Visible = False
		Next 
		' The profile's DeviceType is used directly as the index into the frame array.
		fraExistingDeviceInfo(CurDevice.DeviceType).Visible = True
		
		Select Case CurDevice.DeviceType
			Case DeviceTypes.DeviceTypeScale
				CurScale = CurDevice
				' The stored scale type counts from 1 but the list counts from 0, so type 1
				' selects the first entry. The same off-by-one applies to the serial port: a
				' stored port of 3 selects the third entry.
				lstExistingScaleType.SelectedIndex = CurScale.ScaleType - 1
				lstLogLevel.SelectedIndex = CurScale.LoggingLevel
				If CurScale.SerialPort > 0 Then
					lstExistingInterface.SelectedIndex = 0
					lstExistingComPort.SelectedIndex = CurScale.SerialPort - 1
				Else
					lstExistingInterface.SelectedIndex = 1
				End If
				
				Me.imgExistingModelPicture.Image = My.Resources.scale
				lstExistingScaleWeightUnit(1).SelectedIndex = CurScale.WeightUnit
				lstExistingScaleDisplay(1).SelectedIndex = CurScale.Display
				' Only scale type 0 on interface 0 can be programmed.
				cmdExistingProgram.Enabled = lstExistingScaleType.SelectedIndex = 0 And lstExistingInterface.SelectedIndex = 0
				btnExistingProgram.Enabled = lstExistingScaleType.SelectedIndex = 0 And lstExistingInterface.SelectedIndex = 0
			Case DeviceTypes.DeviceTypeScanner
				CurScanner = CurDevice
				lstLogLevel.SelectedIndex = CurScanner.LoggingLevel
				' And evaluates both sides. A serial port above 0 with a scanner type under 2 maps
				' to interface 0; type 2 or -1 maps to interface 1; anything else maps to
				' interface 2. For example, port 0 with type 0 ends on interface 2.
				If CurScanner.SerialPort > 0 And CurScanner.ScannerType < 2 Then
					lstExistingInterface.SelectedIndex = 0
					lstExistingComPort.SelectedIndex = CurScanner.SerialPort - 1
				ElseIf CurScanner.ScannerType = 2 Then 
					lstExistingInterface.SelectedIndex = 1
				ElseIf CurScanner.ScannerType = -1 Then 
					lstExistingInterface.SelectedIndex = 1
				Else
					lstExistingInterface.SelectedIndex = 2
				End If
				
				lstExistingModelNumber.SelectedIndex = lstExistingModelNumber.FindString(CurScanner.Model)
				' The model list's handler is run directly, so whatever it sets up is in place
				' before the model's text is checked on the next line.
				Call lstExistingModelNumber_SelectedIndexChanged(eventSender, eventArgs)
				' The scale list is enabled only when the selected model's text contains the
				' string being checked.
				lstExistingScale.Enabled = InStr(VB6.GetItemString(lstExistingModelNumber, lstExistingModelNumber.SelectedIndex), "Stratos") > 0
				lstExistingScale.SelectedIndex = CurScanner.SScaleType
				' An index below 1 means the scanner has no attached scale, so the unit and
				' display lists at index 0 are hidden. The lists at index 1 belong to the
				' standalone scale frame.
				If lstExistingScale.SelectedIndex < 1 Then
					Me.Label(57).Visible = False
					Me.Label(58).Visible = False
					Me.lstExistingScaleWeightUnit(0).Visible = False
					Me.lstExistingScaleWeightUnit(0).Enabled = False
					Me.lstExistingScaleDisplay(0).Visible = False
					Me.lstExistingScaleDisplay(0).Enabled = False
				Else
					Me.Label(57).Visible = True
					Me.Label(58).Visible = True
					Me.lstExistingScaleWeightUnit(0).Visible = True
					Me.lstExistingScaleWeightUnit(0).Enabled = True
					lstExistingScaleWeightUnit(0).SelectedIndex = CurScanner.SWeightUnit
					Me.lstExistingScaleDisplay(0).Visible = True
					Me.lstExistingScaleDisplay(0).Enabled = True
					lstExistingScaleDisplay(0).SelectedIndex = CurScanner.SDisplay
				End If
				
				' Only a stored value of 1 checks the control-character menu item; every other
				' value leaves it unchecked.
				If CurScanner.CtrlChar = 1 Then
					ChkCtrlCharMenuItem.Checked = True
				Else
					ChkCtrlCharMenuItem.Checked = False
				End If
				
				' A scanner can be programmed only on interface 0, whatever its model.
				cmdExistingProgram.Enabled = lstExistingInterface.SelectedIndex = 0
				btnExistingProgram.Enabled = lstExistingInterface.SelectedIndex = 0
		End Select
		
	End Sub
	
End Class
