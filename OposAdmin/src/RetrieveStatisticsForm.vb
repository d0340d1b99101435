' Sends the statistics buffer typed by the user to the scanner or scale detail object chosen by
' SelectedDevice and shows the returned result code on both this form and the main form. It then
' reflows the buffer's XML for display by walking it one character at a time, inserting a line
' break and indentation after recognised tags. Both retrieve buttons run the same routine.
Option Strict Off
Option Explicit On
Friend Class RetrieveStatisticsForm
	Inherits System.Windows.Forms.Form
    Public SelectedDevice As DeviceTypes
	
	Private Sub RetrieveStatistics()
		Dim pos As Integer
		Dim result As Boolean
		Dim TextLen As Integer
		Dim Found As Boolean
		Dim tagText As String
		
		Dim curr As String
		Dim statbuff As String
		Dim XML As String
		Dim lentabs As Short
		
		statbuff = txtStatBuffString.Text
		
		If SelectedDevice = DeviceTypes.DeviceTypeScanner Then
			MainForm.DetailScan.RetrieveStatistics(statbuff)
            MainForm.lblDetailedResultCode.Text = MakeResultCodeCaption(MainForm.DetailScan.ResultCode)
			lblRetrieveStatsResultCode.Text = MainForm.lblDetailedResultCode.Text
			
		ElseIf SelectedDevice = DeviceTypes.DeviceTypeScale Then 
			MainForm.DetailScale.RetrieveStatistics(statbuff)
            MainForm.lblDetailedResultCode.Text = MakeResultCodeCaption(MainForm.DetailScale.ResultCode)
			lblRetrieveStatsResultCode.Text = MainForm.lblDetailedResultCode.Text
		End If
		
		' The formatter works on statbuff as it stands after the device call; for any other device
		' type it formats the typed text unchanged.
		XML = statbuff
		TextLen = Len(XML)
		pos = 1
		
		lentabs = 0
		curr = ""
		tagText = ""
		Do 
			result = False
			Found = False
			
			curr = Mid(XML, pos, 1)
			tagText = tagText & curr
			
			' Characters before a "<" are discarded, so tagText only ever holds a tag being read.
			If InStr(tagText, "<", CompareMethod.Binary) = 0 Then
				Found = False
				tagText = ""
			End If
			
			If Len(tagText) > 1 Then
				
				If Strings.Right(tagText, 1) = ">" Then
					Found = True
				End If
			End If
			
			If Found Then
				' Order matters: the "xml" test catches the declaration and the UPOSStat root, and
				' the specific tags must be tested before the generic "/" branch.
				If InStr(tagText, "xml", CompareMethod.Binary) > 0 Then
					result = True
					If InStr(tagText, "UPOSStat", CompareMethod.Binary) > 0 Then
						lentabs = lentabs + 3
					End If
				ElseIf InStr(tagText, "<Event>", CompareMethod.Binary) > 0 Then 
					result = True
					lentabs = lentabs + 3
				ElseIf InStr(tagText, "</Event>", CompareMethod.Binary) > 0 Then 
					result = True
					
				ElseIf InStr(tagText, "<Parameter>", CompareMethod.Binary) > 0 Then 
					result = True
					lentabs = lentabs + 3
					
				ElseIf InStr(tagText, "</Parameter>", CompareMethod.Binary) > 0 Then 
					result = True
					' A closing tag outdents only when another closing tag follows at once, e.g.
					' "</Parameter></Event>".
					If Mid(XML, pos + 1, 2) = "</" Then
						lentabs = lentabs - 3
					End If
					
				ElseIf InStr(tagText, "<ManufacturerSpecific>", CompareMethod.Binary) > 0 Then 
					result = True
					If Mid(XML, pos + 1, 2) <> "</" Then
						lentabs = lentabs + 3
					End If
					
				ElseIf InStr(tagText, "</ManufacturerSpecific>", CompareMethod.Binary) > 0 Then 
					result = True
					lentabs = lentabs - 3
				ElseIf InStr(tagText, "<Equipment>", CompareMethod.Binary) > 0 Then 
					result = True
					lentabs = lentabs + 3
					
				ElseIf InStr(tagText, "</Equipment>", CompareMethod.Binary) > 0 Then 
					result = True
					lentabs = lentabs - 3
					
				ElseIf InStr(tagText, "</Value>", CompareMethod.Binary) > 0 Then 
					result = True
					If Mid(XML, pos + 1, 2) = "</" Then
						lentabs = lentabs - 3
					End If
					
				ElseIf InStr(tagText, "</InstallationDate", CompareMethod.Binary) > 0 Then 
					result = True
					lentabs = lentabs - 3
				ElseIf (InStr(tagText, "/", CompareMethod.Binary) > 0) And (InStr(tagText, ">", CompareMethod.Binary) > 0) Then 
					result = True
					If Mid(XML, pos + 1, 2) = "</" Then
						lentabs = lentabs - 3
					End If
				Else
					result = False
				End If
			End If
			
			If result Then
				' Clamped because Space raises an error on a negative count.
				If lentabs < 0 Then
					lentabs = 0
				End If
				
				' Example: after "<Event>" ends at pos 7 with lentabs 3, a CR and three spaces are
				' inserted at pos 8. The scan then steps onto that CR, which resets tagText.
				XML = Strings.Left(XML, pos) & vbCr & Space(lentabs) & Mid(XML, pos + 1)
				
				TextLen = Len(XML)
			End If
			
			pos = pos + 1
			
			If Found Then
				Found = False
				tagText = ""
			End If
		Loop Until pos >= TextLen + 1
		
		Label(1).Text = XML
		
        ' Bare CRs are widened to CRLF so the multiline TextBox shows the line breaks.
        txtStats.Text = XML.Replace(vbCr, vbCrLf)

	End Sub
	
	Private Sub cmdRetrieveStatistics_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRetrieveStatistics.Click
		RetrieveStatistics()
	End Sub

    Private Sub btnRetrieveStatistics_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRetrieveStatistics.Click
        RetrieveStatistics()
    End Sub
End Class
