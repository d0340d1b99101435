' Holds the settings of one serial scanner instance and moves them between memory and a registry
' key under the OPOS Scanner branch of HKEY_LOCAL_MACHINE, named after the device. DeviceName must
' be set before LoadDevice or SaveDevice, since both build the key from it. LoadDevice reads
' stored model codes and turns them into display names, the form kept in memory and used by
' ConfigurationType to pick a configuration type. SaveDevice turns the display name back into a
' code before writing it. Stored values may carry a trailing note after "|||", which StripComment
' removes before the model, log level and serial port are parsed.
Option Strict Off
Option Explicit On
Imports CommonPOSCode.CommonDeclares

Class CScanner1
	Implements _CDevice
	Implements _CGenericScanner
	
	Private Const SerialPortKey As String = "SerialPort"
	Private Const LogVerbosityKey As String = "LogVerbosity"
	Private Const ModelNumberKey As String = "ModelNumber"
	Private Const VendorEnforcementKey As String = "VendorEnforcement"
	Private Const MX009HandlingKey As String = "MX009Handling"
	Private Const SScaleTypeKey As String = "ScaleType"
	Private Const SWeightUnitKey As String = "WeightUnit"
	Private Const SDisplayKey As String = "Display"
	Private Const AllowCtrlCharsKey As String = "Allow Control Characters"
	
	Private m_strName As String
	''' <summary>
	''' Kept as a display name rather than the stored code; LoadDevice converts on read and
	''' SaveDevice converts back.
	''' </summary>
	Private m_strModel As String
	
	Private m_intSerialPort As Short
	Private m_intLogLevel As Short
	
	Private m_blnInUse As Boolean
	Private m_VendorEnforcement As Short
	Private m_MX009Handling As Short
	
	Private m_intSScaleType As Short
	Private m_intSWeightUnit As Short
	Private m_intSDisplay As Short
	Private m_intCtrlChar As Integer
	
	
	Private ReadOnly Property _CDevice_ConfigurationType() As ConfigTypes Implements _CDevice.ConfigurationType
		Get
			
			' Matches the display name exactly as listed. A model not listed here, such as one
			' LoadDevice left unconverted, gets no assignment, so the property returns the enum's
			' zero value.
			Select Case m_strModel
				Case "Stratos 20xx/21xx/23xx"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Industrial 220"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Quantum/3480"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Eclipse/5145"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Cubit/6520"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "6720"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "6750"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Orbit/7120"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "OrbitCG/7180"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Argus/7220"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "InVista/7320"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Horizon/7620"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9520"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9535"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
				Case "Voyager/9540"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9544"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "700i Series"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "860"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "900 Series"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldSingleLine
				Case "Scan Glove(4220/4320)"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldSingleLine
				Case "Tech 7/8/10"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "MS4980 Vuquest"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
					
			End Select
		End Get
	End Property
	
	Private ReadOnly Property _CDevice_DeviceType() As DeviceTypes Implements _CDevice.DeviceType
		Get
			_CDevice_DeviceType = modConstants.DeviceTypes.DeviceTypeScanner
		End Get
	End Property
	
	Private Property _CDevice_DeviceName() As String Implements _CDevice.DeviceName
		Get
			_CDevice_DeviceName = m_strName
		End Get
		Set(ByVal Value As String)
			m_strName = Value
		End Set
	End Property
	
	Private Property _CDevice_InUse() As Boolean Implements _CDevice.InUse
		Get
			_CDevice_InUse = m_blnInUse
		End Get
		Set(ByVal Value As Boolean)
			m_blnInUse = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_LoggingLevel() As Short Implements _CGenericScanner.LoggingLevel
		Get
			_CGenericScanner_LoggingLevel = m_intLogLevel
		End Get
		Set(ByVal Value As Short)
			m_intLogLevel = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_VendorEnforcement() As Short Implements _CGenericScanner.VendorEnforcement
		Get
			_CGenericScanner_VendorEnforcement = m_VendorEnforcement
		End Get
		Set(ByVal Value As Short)
			m_VendorEnforcement = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_MX009Handling() As Short Implements _CGenericScanner.MX009Handling
		Get
			_CGenericScanner_MX009Handling = m_MX009Handling
		End Get
		Set(ByVal Value As Short)
			m_MX009Handling = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_Model() As String Implements _CGenericScanner.Model
		Get
			_CGenericScanner_Model = m_strModel
		End Get
		Set(ByVal Value As String)
			m_strModel = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_SerialPort() As Short Implements _CGenericScanner.SerialPort
		Get
			_CGenericScanner_SerialPort = m_intSerialPort
		End Get
		Set(ByVal Value As Short)
			m_intSerialPort = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_CtrlChar() As Short Implements _CGenericScanner.CtrlChar
		Get
			_CGenericScanner_CtrlChar = m_intCtrlChar
		End Get
		Set(ByVal Value As Short)
			m_intCtrlChar = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_SScaleType() As Short Implements _CGenericScanner.SScaleType
		Get
			_CGenericScanner_SScaleType = m_intSScaleType
		End Get
		Set(ByVal Value As Short)
			m_intSScaleType = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_SWeightUnit() As Short Implements _CGenericScanner.SWeightUnit
		Get
			_CGenericScanner_SWeightUnit = m_intSWeightUnit
		End Get
		Set(ByVal Value As Short)
			m_intSWeightUnit = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_SDisplay() As Short Implements _CGenericScanner.SDisplay
		Get
			_CGenericScanner_SDisplay = m_intSDisplay
		End Get
		Set(ByVal Value As Short)
			m_intSDisplay = Value
		End Set
	End Property
	
	Private Property _CGenericScanner_ScannerType() As Short Implements _CGenericScanner.ScannerType
		Get
			' Always returns -1 and ignores assignments, unlike the other scanner settings, which
			' are backed by fields.
			_CGenericScanner_ScannerType = -1
		End Get
		Set(ByVal Value As Short)
			
		End Set
	End Property
	
	''' <summary>
	''' Reads through a registry object told not to create the key, so loading a device with no
	''' stored entries does not add one.
	''' </summary>
	Private Function _CDevice_LoadDevice() As Boolean Implements _CDevice.LoadDevice
		
		
		Dim objRegistry As New CommonPOSCode.CRegistry
		Dim strValue As String
		
		objRegistry.AutoCreate = False 'don't attempt to create this key
		objRegistry.root = HKEY_LOCAL_MACHINE
		objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & m_strName
		
		' The three error handlers at the end are laid out so each falls through into the next. A
		' failure reading the model also resets the log level and serial port, a failure in the
		' settings block resets the log level and port, and a failure parsing the port resets only
		' the port. Fields set before the failing step keep what was read.
		On Error GoTo ErrorLoadingModel
		m_strModel = StripComment(objRegistry.GetValue(ModelNumberKey))
		
		' Converts stored short codes to display names; several codes share one name, and a value
		' not listed stays as read.
		Select Case m_strModel
			'old to new conversion
			Case "MS2020"
				m_strModel = "Stratos 20xx/21xx/23xx"
				
			Case "MS3480"
				m_strModel = "Quantum/3480"
				
			Case "MS5145"
				m_strModel = "Eclipse/5145"
				
			Case "MS6520"
				m_strModel = "Cubit/6520"
				
			Case "MS6720"
				m_strModel = "6720"
				
			Case "MS6750"
				m_strModel = "6750"
				
			Case "MS7120"
				m_strModel = "Orbit/7120"
				
			Case "MS7180"
				m_strModel = "OrbitCG/7180"
				
			Case "MS7220"
				m_strModel = "Argus/7220"
				
			Case "MS7320"
				m_strModel = "InVista/7320"
				
			Case "MS7620"
				m_strModel = "Horizon/7620"
				
			Case "MS9520"
				m_strModel = "Voyager/9520"
				
			Case "MS9524"
				m_strModel = "Voyager/9524"
				
			Case "MS9535"
				m_strModel = "Voyager/9535"
				
			Case "MS9540"
				m_strModel = "Voyager/9540"
				
			Case "MS9544"
				m_strModel = "Voyager/9544"
				
			Case "MS700"
				m_strModel = "700i Series"
				
			Case "MS715"
				m_strModel = "700i Series"
				
			Case "MS720"
				m_strModel = "700i Series"
				
			Case "MS860"
				m_strModel = "860"
				
			Case "MS951"
				m_strModel = "900 Series"
				
			Case "MS961"
				m_strModel = "900 Series"
				
			Case "IS4120"
				m_strModel = "Scan Glove(4220/4320)"
			Case "IS4220"
				m_strModel = "Scan Glove(4220/4320)"
			Case "IS4320"
				m_strModel = "Scan Glove(4220/4320)"
				
			Case "Tech-7"
				m_strModel = "Tech 7/8/10"
				
			Case "Tech-8"
				m_strModel = "Tech 7/8/10"
				
			Case "Tech-10"
				m_strModel = "Tech 7/8/10"
				
			Case "IS220"
				m_strModel = "Industrial 220"
				
			Case "MS4980"
				m_strModel = "MS4980 Vuquest"
		End Select
		
		
		On Error GoTo ErrorLoadingSettings
		strValue = StripComment(objRegistry.GetValue(LogVerbosityKey))
		' An empty log verbosity leaves the current level unchanged, and a non-numeric one raises
		' an error and jumps to the settings handler.
		If strValue <> "" Then m_intLogLevel = CShort(strValue)
		' A missing value reads as 0.
		m_VendorEnforcement = CShort("0" & objRegistry.GetValue(VendorEnforcementKey))
		m_MX009Handling = CShort("0" & objRegistry.GetValue(MX009HandlingKey))
		m_intSScaleType = CShort("0" & objRegistry.GetValue(SScaleTypeKey))
		m_intSWeightUnit = CShort("0" & objRegistry.GetValue(SWeightUnitKey))
		m_intSDisplay = CShort("0" & objRegistry.GetValue(SDisplayKey))
		m_intCtrlChar = CShort("0" & objRegistry.GetValue(AllowCtrlCharsKey))
		
		On Error GoTo ErrorLoadingSerialPort
		strValue = StripComment(objRegistry.GetValue(SerialPortKey))
		' Drops the first three characters, the port prefix SaveDevice writes; for example, "COM3"
		' gives "3" and port 3. A value shorter than three characters makes Right fail, and the
		' handler sets port 1.
		m_intSerialPort = CShort(Right(strValue, Len(strValue) - 3))
		
		objRegistry = Nothing
		' Skips the handlers after a load with no error.
		Exit Function
		
		
' Only this handler sets the default model, and execution continues into the two handlers below
' it.
ErrorLoadingModel: 
		
		m_strModel = "Voyager/9540"
		
ErrorLoadingSettings: 
		
		m_intLogLevel = 0
		
' Reached from every handler above, so any error after the first handler is set ends with port 1
' and the registry object released.
ErrorLoadingSerialPort: 
		
		m_intSerialPort = 1
		
		objRegistry = Nothing
		
	End Function
	
	''' <summary>
	''' Writes every setting this class holds, including the log level and fixed entries for the
	''' default value and the service library, then writes the model code last.
	''' </summary>
	Private Function _CDevice_SaveDevice(ByVal blnUpdate As Boolean) As Boolean Implements _CDevice.SaveDevice
		
		
		Dim objRegistry As New CommonPOSCode.CRegistry
		Dim strModelNumber As String
		
		objRegistry.root = HKEY_LOCAL_MACHINE
		objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & m_strName
		
		' In update mode, an existing key with any values or subkeys is deleted and reopened so
		' that no stale entries remain; otherwise values are written over the existing key.
		If (blnUpdate) And ((objRegistry.ValueCount > 0) Or (objRegistry.SubKeyCount > 0)) Then
			'kill it if update data mode:
			objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\"
			objRegistry.DeleteKey(m_strName)
			objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & m_strName
		End If
		
		objRegistry.SetValue("", "Nordaria.OPOS.Scanner.Serial")
		objRegistry.SetValue("Description", "Honeywell Scanning and Mobility Device Instance, created " & Today)
		
		objRegistry.SetValue(LogVerbosityKey, CStr(m_intLogLevel))
		
		' The port is written as "COM" plus the number, so 3 becomes "COM3", matching the three
		' characters that LoadDevice cuts off.
		objRegistry.SetValue(SerialPortKey, "COM" & CStr(m_intSerialPort))
		objRegistry.SetValue(VendorEnforcementKey, CStr(m_VendorEnforcement))
		objRegistry.SetValue(MX009HandlingKey, CStr(m_MX009Handling))
		objRegistry.SetValue(SScaleTypeKey, CStr(m_intSScaleType))
		objRegistry.SetValue(SWeightUnitKey, CStr(m_intSWeightUnit))
		objRegistry.SetValue(SDisplayKey, CStr(m_intSDisplay))
		objRegistry.SetValue(AllowCtrlCharsKey, CStr(m_intCtrlChar))
		
		objRegistry.SetValue("Service", "MTLGScan.dll")
		
		
		' A display name with no match below leaves this empty, and the empty string is what gets
		' written as the model number.
		strModelNumber = String.Empty
		
		'old to new conversion
		Select Case m_strModel
			Case "Stratos 20xx/21xx/23xx"
				strModelNumber = "MS2020"
				
			Case "Quantum/3480"
				strModelNumber = "MS3480"
				
			Case "Eclipse/5145"
				strModelNumber = "MS5145"
				
			Case "Cubit/6520"
				strModelNumber = "MS6520"
				
			Case "6720"
				strModelNumber = "MS6720"
				
			Case "6750"
				strModelNumber = "MS6750"
				
			Case "Orbit/7120"
				strModelNumber = "MS7120"
				
			Case "OrbitCG/7180"
				strModelNumber = "MS7180"
				
			Case "Argus/7220"
				strModelNumber = "MS7220"
				
			Case "InVista/7320"
				strModelNumber = "MS7320"
				
			Case "Horizon/7620"
				strModelNumber = "MS7620"
				
			Case "Voyager/9520"
				strModelNumber = "MS9520"
				
			Case "Voyager/9524"
				strModelNumber = "MS9524"
				
			Case "Voyager/9535"
				strModelNumber = "MS9535"
				
			Case "Voyager/9540"
				strModelNumber = "MS9540"
				
			Case "Voyager/9544"
				strModelNumber = "MS9544"
				
			' Each grouped display name saves one representative code, so a round trip can change
			' the stored code: any code that shares its display name with others is saved back as
			' the one listed here.
			Case "700i Series"
				strModelNumber = "MS700"
				
			Case "860"
				strModelNumber = "MS860"
				
			Case "900 Series"
				strModelNumber = "MS951"
				
			Case "Scan Glove(4220/4320)"
				strModelNumber = "IS4220"
				
			Case "Tech 7/8/10"
				strModelNumber = "Tech-7"
				
			Case "Industrial 220"
				strModelNumber = "IS220"
				
			Case "MS4980 Vuquest"
				strModelNumber = "MS4980"
		End Select
		
		
		objRegistry.SetValue(ModelNumberKey, strModelNumber)
		objRegistry = Nothing
		
	End Function
	
	''' <summary>
	''' Returns the text before the first "|||" with surrounding spaces trimmed, so "COM3 ||| note"
	''' gives "COM3"; text with no marker is returned as is, untrimmed.
	''' </summary>
	Private Function StripComment(ByVal strValue As String) As String
		
		Dim spos As Short
		
		' InStr gives the 1-based position of the marker, or 0 when it is absent.
		spos = InStr(strValue, "|||")
		
		If spos > 0 Then
			strValue = Left(strValue, spos - 1)
			strValue = Trim(strValue)
		End If
		
		StripComment = strValue
		
	End Function
	
End Class
