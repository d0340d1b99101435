' Holds one scanner device's settings, loads them from and saves them to the registry key named by
' the device name under the OPOS scanner service path, and exposes them through two interfaces.
' DeviceName must be set before LoadDevice or SaveDevice, because it forms the key path.
' ConfigurationType builds a bit-flag value from the model string. For the scale-capable models it
' also uses the scale type, weight unit and display settings. The model is held in its long
' combined form after loading, written in its short alias form on save, and reported in the long
' form by the Model getter.
Option Strict Off
Option Explicit On
Friend Class CScanner2
	Implements _CDevice
	Implements _CGenericScanner
	
	''' <summary>
	''' These are the registry value names that LoadDevice reads and SaveDevice writes, so renaming
	''' one stops existing device entries from loading that setting.
	''' </summary>
	Private Const SerialPortKey As String = "Serial Port"
	Private Const LogVerbosityKey As String = "Log Level"
	Private Const ModelNumberKey As String = "Model"
	Private Const ScannerTypeKey As String = "Scanner Version"
	Private Const VendorEnforcementKey As String = "VendorEnforcement"
	Private Const MX009HandlingKey As String = "MX009Handling"
	Private Const SScaleTypeKey As String = "ScaleType"
	Private Const SWeightUnitKey As String = "WeightUnit"
	Private Const SDisplayKey As String = "Display"
	Private Const AllowCtrlCharsKey As String = "Allow Control Characters"
	Private m_strName As String
	Private m_strModel As String
	''' <summary>
	''' LoadDevice sets this to -1 for scanner types 2 and 3, and SaveDevice writes it only when it
	''' is positive.
	''' </summary>
	Private m_intSerialPort As Short
	Private m_intScannerType As Short
	Private m_intLogLevel As Short
	Private m_ConfigType As modConstants.ConfigTypes
	Private m_blnInUse As Boolean
	Private m_VendorEnforcement As Short
	Private m_MX009Handling As Short
	Private m_intSScaleType As Short
	Private m_intSWeightUnit As Short
	Private m_intSDisplay As Short
	Private m_intCtrlChar As Integer
	
	Private ReadOnly Property _CDevice_ConfigurationType() As modConstants.ConfigTypes Implements _CDevice.ConfigurationType
		Get
			' Each listed model string maps to a ConfigTypes value. A model that is not listed
			' leaves the return value unassigned, so the enum's zero value comes back.
			Select Case m_strModel
				Case "Focus/1690"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
				Case "Stratos 20xx/21xx/23xx", "Stratos/2400", "Industrial 220", "Stratos/2020"
					' Both the long combined name and its short alias are tested, because
					' SaveDevice leaves the short alias in m_strModel after it writes.
					If m_strModel = "Stratos 20xx/21xx/23xx" Or m_strModel = "Industrial 220" Or m_strModel = "Stratos/2020" Then
						_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigStratos
					Else
						_CDevice_ConfigurationType = modConstants.ConfigTypes.Config2400
					End If
					' Scale options are ORed onto the base flag. For example, scale type 2 with
					' weight unit 1 and display 0 gives ConfigStratos Or ConfigOldSingleLine Or
					' ConfigOldOmni Or ConfigNew512.
					If m_intSScaleType > 0 Then
						_CDevice_ConfigurationType = _CDevice_ConfigurationType Or modConstants.ConfigTypes.ConfigOldSingleLine
						' Any positive scale type adds the single-line bit, and only type 2 adds
						' the omni bit as well.
						If m_intSScaleType = 2 Then
							_CDevice_ConfigurationType = _CDevice_ConfigurationType Or modConstants.ConfigTypes.ConfigOldOmni
						End If
					End If
					' Only the exact value 1 sets the weight-unit and display bits; 0 or any other
					' number leaves them clear.
					If m_intSWeightUnit = 1 Then
						_CDevice_ConfigurationType = _CDevice_ConfigurationType Or modConstants.ConfigTypes.ConfigNew512
					End If
					If m_intSDisplay = 1 Then
						_CDevice_ConfigurationType = _CDevice_ConfigurationType Or modConstants.ConfigTypes.Config2400_Scale_Display_Is_Pop
					End If
				Case "Quantum/3480"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "QuantumT/3580"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Fusion/3780"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "VuQuest/4910"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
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
				Case "Genesis/7580"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
				Case "Horizon/7620"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Solaris/7820"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9520"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9524"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9535"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
				Case "Voyager/9540"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Voyager/9544"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "VoyagerGS/9590"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "700i Series"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "860"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "900 Series"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldSingleLine
				Case "Scan Glove(4220/4320)"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldSingleLine
				Case "Scan Glove FL(4220FL)"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Engine FL (4120FL)"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512
				Case "Tech 7/8/10"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOldOmni
				Case "MS4980 Vuquest"
					_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigOld512MustExit
			End Select
		End Get
	End Property
	
	Private ReadOnly Property _CDevice_DeviceType() As modConstants.DeviceTypes Implements _CDevice.DeviceType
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
			' The short alias is mapped back to the long combined name, so callers see one
			' spelling whether the field was last set by LoadDevice or by SaveDevice.
			If m_strModel = "Stratos/2020" Then
				_CGenericScanner_Model = "Stratos 20xx/21xx/23xx"
			Else
				_CGenericScanner_Model = m_strModel
			End If
		End Get
		Set(ByVal Value As String)
			' The setter stores the string as given with no alias mapping; ConfigurationType
			' accepts either spelling.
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
			_CGenericScanner_ScannerType = m_intScannerType
		End Get
		Set(ByVal Value As Short)
			m_intScannerType = Value
		End Set
	End Property
	
	''' <summary>
	''' AutoCreate is switched off here, while SaveDevice leaves it at its default. This method
	''' reads every value into the fields and assigns no return value.
	''' </summary>
	Private Function _CDevice_LoadDevice() As Boolean Implements _CDevice.LoadDevice
		Dim objRegistry As CommonPOSCode.CRegistry
		objRegistry = New CommonPOSCode.CRegistry
		objRegistry.AutoCreate = False
		objRegistry.root = CommonPOSCode.HKEY_LOCAL_MACHINE
		objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & m_strName
		' The short alias read from the registry is normalized to the long combined name, the form
		' the Model setter and ConfigurationType list.
		m_strModel = objRegistry.GetValue(ModelNumberKey)
		If m_strModel = "Stratos/2020" Then
			m_strModel = "Stratos 20xx/21xx/23xx"
		End If
		' Prefixing "0" lets a missing or empty value convert to 0, and "3" becomes "03", which
		' converts to 3. A non-numeric stored value would still make CShort raise an error.
		m_intScannerType = CShort("0" & objRegistry.GetValue(ScannerTypeKey))
		' For scanner types 2 and 3 the serial port value is not read at all and the field is set
		' to -1.
		If m_intScannerType = 2 Or m_intScannerType = 3 Then
			m_intSerialPort = -1
		Else
			' An absent port value loads as 0, the same value SaveDevice declined to write, so the
			' round trip stays consistent.
			m_intSerialPort = CShort("0" & objRegistry.GetValue(SerialPortKey))
		End If
		m_intSScaleType = CShort("0" & objRegistry.GetValue(SScaleTypeKey))
		m_intSWeightUnit = CShort("0" & objRegistry.GetValue(SWeightUnitKey))
		m_intSDisplay = CShort("0" & objRegistry.GetValue(SDisplayKey))
		' This field is an Integer filled through CShort, and the CtrlChar property narrows it
		' back to Short.
		m_intCtrlChar = CShort("0" & objRegistry.GetValue(AllowCtrlCharsKey))
		m_intLogLevel = CShort("0" & objRegistry.GetValue(LogVerbosityKey))
		m_VendorEnforcement = CShort("0" & objRegistry.GetValue(VendorEnforcementKey))
		m_MX009Handling = CShort("0" & objRegistry.GetValue(MX009HandlingKey))
		objRegistry = Nothing
	End Function
	
	''' <summary>
	''' When blnUpdate is True and the key already holds values or subkeys, the whole key is deleted
	''' and reopened before writing. That drops values the new settings no longer write, such as a
	''' serial port left from a serial configuration.
	''' </summary>
	Private Function _CDevice_SaveDevice(ByVal blnUpdate As Boolean) As Boolean Implements _CDevice.SaveDevice
		Dim objRegistry As CommonPOSCode.CRegistry
		objRegistry = New CommonPOSCode.CRegistry
		objRegistry.root = CommonPOSCode.HKEY_LOCAL_MACHINE
		objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & m_strName
		' The And and Or here do not short-circuit, so ValueCount and SubKeyCount are both read
		' even when blnUpdate is False.
		If blnUpdate And (objRegistry.ValueCount > 0 Or objRegistry.SubKeyCount > 0) Then
			objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\"
			objRegistry.DeleteKey(m_strName)
			objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\" & m_strName
		End If
		' The empty value name writes the key's default value, followed by the fixed description,
		' service and version entries.
		objRegistry.SetValue("", "Nordaria.Opos.Scanner")
		' The description includes today's date, converted with CStr, so its text changes with
		' each save.
		objRegistry.SetValue("Description", "Honeywell Scanning and Mobility Device Instance, created " & CStr(Today))
		' The long name is converted to the short alias before writing, and the field keeps that
		' alias afterward.
		If m_strModel = "Stratos 20xx/21xx/23xx" Then
			m_strModel = "Stratos/2020"
		End If
		objRegistry.SetValue(ModelNumberKey, m_strModel)
		objRegistry.SetValue("Service", "MetroSO.dll")
		objRegistry.SetValue("Version", "1.0.1.35")
		' A port of 0 or -1 writes nothing, so on reload the "0" prefix yields 0 unless the
		' scanner type forces -1.
		If m_intSerialPort > 0 Then objRegistry.SetValue(SerialPortKey, CStr(m_intSerialPort))
		objRegistry.SetValue(ScannerTypeKey, CStr(m_intScannerType))
		objRegistry.SetValue(SScaleTypeKey, CStr(m_intSScaleType))
		objRegistry.SetValue(SWeightUnitKey, CStr(m_intSWeightUnit))
		objRegistry.SetValue(SDisplayKey, CStr(m_intSDisplay))
		objRegistry.SetValue(AllowCtrlCharsKey, CStr(m_intCtrlChar))
		objRegistry.SetValue(LogVerbosityKey, CStr(m_intLogLevel))
		objRegistry.SetValue(VendorEnforcementKey, CStr(m_VendorEnforcement))
		objRegistry.SetValue(MX009HandlingKey, CStr(m_MX009Handling))
		
		objRegistry = Nothing
	End Function
	
	''' <summary>
	''' This sets m_ConfigType to ConfigNew512, and the constructor calls it so the value is in
	''' place as soon as the object exists.
	''' </summary>
	Private Sub Class_Initialize()
		m_ConfigType = modConstants.ConfigTypes.ConfigNew512
	End Sub
	Public Sub New()
		MyBase.New()
		Class_Initialize()
	End Sub
End Class
