Option strict Off
Option explicit On
''' <summary>
''' Turns numeric codes for scanner data types, result codes, open results and device states into
''' display captions. Each function picks a name with Select Case and then appends the raw number in
''' parentheses, so the number still shows when no name matches. The functions share no state and
''' can be called in any order. ScanDataTypeNumToString is the only one with a fallback name; the
''' others leave the name empty.
''' </summary>
Module modOpos
	
	''' <summary>
	''' The numeric code is always appended in parentheses. Example: 110 gives "Code 128 (110)", and
	''' an unmapped 125 gives "Unknown (125)".
	''' </summary>
	Public Function ScanDataTypeNumToString(ByVal DataType As Integer) As String
		Dim strBuild As String
		' Every branch below, including Case Else, assigns strBuild, so this starting value never
		' reaches the caption.
		strBuild = string.Empty
		' Each case is an exact match, so the listing order changes nothing: 501 and the 130 to
		' 133 group come after 202 but match the same way. Example: 131 gives "GS1 Data-Bar
		' (131)".
		Select Case DataType
			Case 101
				strBuild = "UPC-A"
			Case 102
				strBuild = "UPC-E"
			Case 103
				strBuild = "EAN/JAN 8"
			Case 104
				strBuild = "EAN/JAN 13"
			Case 105
				strBuild = "Discrete 2 of 5"
			Case 106
				strBuild = "Interleaved 2 of 5"
			Case 107
				strBuild = "Codabar"
			Case 108
				strBuild = "Code 39"
			Case 109
				strBuild = "Code 93"
			Case 110
				strBuild = "Code 128"
			Case 111
				strBuild = "UPC-A with Supplement"
			Case 112
				strBuild = "UPC-E with Supplement"
			Case 113
				strBuild = "UPC-D1"
			Case 114
				strBuild = "UPC-D2"
			Case 115
				strBuild = "UPC-D3"
			Case 116
				strBuild = "UPC-D4"
			Case 117
				strBuild = "UPC-D5"
			Case 118
				strBuild = "EAN 8 With Supplement"
			Case 119
				strBuild = "EAN 13 With Supplement"
			Case 120
				strBuild = "EAN 128"
			Case 121
				' A doubled quote inside the literal yields one quote character, so 121 gives OCR
				' "A" (121).
				strBuild = "OCR ""A"""
			Case 122
				strBuild = "OCR ""B"""
			Case 201
				strBuild = "PDF 417"
			Case 202
				strBuild = "Maxicode"
			Case 501
				strBuild = "Other"
			Case 130
				strBuild = "GS1 Limited"
			Case 131
				strBuild = "GS1 Data-Bar"
			Case 132
				strBuild = "GS1 Expanded"
			Case 133
				strBuild = "GS1 Data-Bar/Limited"
			Case Else
				strBuild = "Unknown"
		End Select
		
		' The & operator turns DataType into its decimal text, so a negative code such as -1 gives
		' "Unknown (-1)".
		ScanDataTypeNumToString = strBuild & " (" & DataType & ")"
		
	End Function
	
	''' <summary>
	''' An unmapped code yields an empty name, so 115 gives " (115)". ResultCode is ByRef but is
	''' only read.
	''' </summary>
	Public Function MakeResultCodeCaption(ByRef ResultCode As Short) As String
		Dim strBuild As String
		' With no Case Else below, unmapped codes keep this empty value.
		strBuild = String.Empty
		' Example: 112 gives "Timeout (112)".
		Select Case ResultCode
			Case 0
				strBuild = "Success"
			Case 101
				strBuild = "Closed"
			Case 102
				strBuild = "Claimed"
			Case 103
				strBuild = "Not Claimed"
			Case 104
				strBuild = "No Service"
			Case 105
				strBuild = "Disabled"
			Case 106
				strBuild = "Illegal"
			Case 107
				strBuild = "No Hardware"
			Case 108
				strBuild = "Offline"
			Case 109
				strBuild = "No Exist"
			Case 110
				strBuild = "Exists"
			Case 111
				strBuild = "Failure"
			Case 112
				strBuild = "Timeout"
			Case 113
				strBuild = "Busy"
			Case 114
				strBuild = "Extended"
		End Select
		MakeResultCodeCaption = strBuild & " (" & ResultCode & ")"
	End Function
	
	''' <summary>
	''' Open results share 0, 104, 107 and 109 with result codes and add the 300 and 400 ranges.
	''' Unmapped codes yield " (n)".
	''' </summary>
	Public Function MakeOpenResultCaption(ByRef OpenResult As Short) As String
		Dim strBuild As String
		strBuild = String.Empty
		' 107 is listed before 104, but each case is an exact match, so the order has no effect.
		' Example: 305 gives "Badif (305)".
		Select Case OpenResult
			Case 0
				strBuild = "Success"
			Case 107
				strBuild = "No Hardware"
			Case 104
				strBuild = "No Service"
			Case 109
				strBuild = "No Exist"
			Case 300
				strBuild = "Open Error"
			Case 301
				strBuild = "Already Open"
			Case 302
				strBuild = "Registry Bad Name"
			Case 303
				strBuild = "Bad ProgID"
			Case 304
				strBuild = "Create Error"
			Case 305
				strBuild = "Badif"
			Case 306
				strBuild = "Failed Open"
			Case 307
				strBuild = "Bad Version"
			Case 400
				strBuild = "SO Error"
			Case 401
				strBuild = "No Port"
			Case 402
				strBuild = "Not Supported"
			Case 403
				strBuild = "Not Config"
			Case 450
				strBuild = "Specific"
		End Select
		MakeOpenResultCaption = strBuild & " (" & OpenResult & ")"
	End Function
	
	''' <summary>
	''' Only states 1 to 4 are named. Example: 0 gives " (0)".
	''' </summary>
	Public Function MakeStateCaption(ByRef State As Short) As String
		Dim strBuild As String
		strBuild = String.Empty
		' Example: 2 gives "Idle (2)", and 5 falls through to " (5)".
		Select Case State
			Case 1
				strBuild = "Closed"
			Case 2
				strBuild = "Idle"
			Case 3
				strBuild = "Busy"
			Case 4
				strBuild = "Error"
		End Select
		MakeStateCaption = strBuild & " (" & State & ")"
	End Function
End Module
