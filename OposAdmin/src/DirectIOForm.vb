' Sends a DirectIO call to the scanner or the scale detail object on MainForm, chosen by
' SelectedDevice. It passes the event number, the data value and the string, then shows the result
' code caption in MainForm's label and closes. Both send buttons run the same routine. The two
' numeric boxes select all their text on entry, accept only digits and backspace when typed, and
' become 0 when left empty.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class DirectIOForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The caller sets this before Send. A value other than scanner or scale sends nothing, but the
	''' form still closes.
	''' </summary>
	Public SelectedDevice As modConstants.DeviceTypes
	
    Private Sub SendDirectIO()
		Dim EventNumber, Data As Integer
		Dim pString As String
		
		' The key filter only blocks typed characters, so pasted non-digits or a number outside
		' the Integer range are reported and nothing is sent.
		If Not (Integer.TryParse(txtEventNumber.Text, EventNumber) And Integer.TryParse(txtData.Text, Data)) Then
			MsgBox("Event Number and pData must be whole numbers up to " & Integer.MaxValue & ".", MsgBoxStyle.Exclamation, "Direct IO")
			Exit Sub
		End If
		pString = txtString.Text
		
        If SelectedDevice = modConstants.DeviceTypes.DeviceTypeScanner Then
			MainForm.DetailScan.DirectIO(EventNumber, Data, pString)
			' CShort narrows ResultCode to the Short that MakeResultCodeCaption takes.
			MainForm.lblDetailedResultCode.Text = modOpos.MakeResultCodeCaption(CShort(MainForm.DetailScan.ResultCode))
        ElseIf SelectedDevice = modConstants.DeviceTypes.DeviceTypeScale Then
			MainForm.DetailScale.DirectIO(EventNumber, Data, pString)
			MainForm.lblDetailedResultCode.Text = modOpos.MakeResultCodeCaption(CShort(MainForm.DetailScale.ResultCode))
		End If
		
		Me.Close()
	End Sub
	
	Private Sub cmdSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSend.Click
		SendDirectIO()
	End Sub

    Private Sub btnSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSend.Click
        SendDirectIO()
    End Sub
	
	Private Sub txtData_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtData.Enter
		' Selecting the whole value on entry lets the next keystroke replace it.
		txtData.SelectionStart = 0
		txtData.SelectionLength = VB.Len(txtData.Text)
	End Sub
	
	Private Sub txtData_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtData.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Restrict input to numbers and backspace
		If ((KeyAscii > 57) Or (KeyAscii < 48)) And (KeyAscii <> 8) Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		' Changing KeyChar alone would still insert a character; Handled stops it.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtData_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtData.Validating
		' Refilling an emptied box with 0 keeps Send from refusing it as no whole number.
		If txtData.Text = "" Then
			txtData.Text = "0"
		End If
	End Sub
	
	Private Sub txtEventNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEventNumber.Enter
		txtEventNumber.SelectionStart = 0
		txtEventNumber.SelectionLength = VB.Len(txtEventNumber.Text)
	End Sub
	
	Private Sub txtEventNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEventNumber.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Restrict input to numbers and backspace
		If ((KeyAscii > 57) Or (KeyAscii < 48)) And (KeyAscii <> 8) Then
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEventNumber_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtEventNumber.Validating
		' Same refill rule as the data box.
		If txtEventNumber.Text = "" Then
			txtEventNumber.Text = "0"
		End If
	End Sub
End Class
