' Holds the settings of one scale instance and moves them between memory and a registry key under
' the OPOS Scale branch of HKEY_LOCAL_MACHINE, named after the device. Callers set DeviceName
' first, because both LoadDevice and SaveDevice build the key path from it. The scale properties
' then read and write the fields that those two methods fill or persist. Only the serial port,
' display and weight unit are read back, while the save also writes fixed service entries and a
' scale version chosen from the serial port.
Option Strict Off
Option Explicit On
Imports CommonPOSCode.CommonDeclares

Class CScale2
	Implements _CDevice
	Implements _CGenericScale
	
	Private Const SerialPortKey As String = "Serial Port"
	Private Const DisplayKey As String = "Display"
	Private Const ScaleTypeKey As String = "Scale Version"
	Private Const VendorEnforcementKey As String = "VendorEnforcement"
	Private Const WeightUnitKey As String = "WeightUnit"
	
	Private m_strName As String
	
	Private m_intSerialPort As Short
	Private m_intLogLevel As Short
	Private m_intDisplay As Short
	Private m_blnInUse As Boolean
	Private m_VendorEnforcement As Short
	Private m_intWeightUnit As Short
	
	Private ReadOnly Property _CDevice_ConfigurationType() As ConfigTypes Implements _CDevice.ConfigurationType
		Get
			_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigSingleCableScale
		End Get
	End Property
	
	Private ReadOnly Property _CDevice_DeviceType() As DeviceTypes Implements _CDevice.DeviceType
		Get
			_CDevice_DeviceType = modConstants.DeviceTypes.DeviceTypeScale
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
	
	Private Property _CGenericScale_LoggingLevel() As Short Implements _CGenericScale.LoggingLevel
		Get
			_CGenericScale_LoggingLevel = m_intLogLevel
		End Get
		Set(ByVal Value As Short)
			m_intLogLevel = Value
		End Set
	End Property
	
	Private Property _CGenericScale_VendorEnforcement() As Short Implements _CGenericScale.VendorEnforcement
		Get
			_CGenericScale_VendorEnforcement = m_VendorEnforcement
		End Get
		Set(ByVal Value As Short)
			m_VendorEnforcement = Value
		End Set
	End Property
	
	''' <summary>
	''' Always 1, whatever scale version SaveDevice wrote.
	''' </summary>
	Private ReadOnly Property _CGenericScale_ScaleType() As Short Implements _CGenericScale.ScaleType
		Get
			_CGenericScale_ScaleType = 1
		End Get
	End Property
	
	Private Property _CGenericScale_SerialPort() As Short Implements _CGenericScale.SerialPort
		Get
			_CGenericScale_SerialPort = m_intSerialPort
		End Get
		Set(ByVal Value As Short)
			m_intSerialPort = Value
		End Set
	End Property
	
	Private Property _CGenericScale_Display() As Short Implements _CGenericScale.Display
		Get
			_CGenericScale_Display = m_intDisplay
		End Get
		Set(ByVal Value As Short)
			m_intDisplay = Value
		End Set
	End Property
	
	Private Property _CGenericScale_WeightUnit() As Short Implements _CGenericScale.WeightUnit
		Get
			_CGenericScale_WeightUnit = m_intWeightUnit
		End Get
		Set(ByVal Value As Short)
			m_intWeightUnit = Value
		End Set
	End Property
	
	Private Function _CDevice_LoadDevice() As Boolean Implements _CDevice.LoadDevice
		
		
		Dim objRegistry As New CommonPOSCode.CRegistry
		
		
		objRegistry.AutoCreate = False 'don't attempt to create this key
		objRegistry.root = HKEY_LOCAL_MACHINE
		objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\" & m_strName
		
		' Prefixing "0" turns a missing or empty value into 0 and leaves digits unchanged; for
		' example, "3" becomes "03" and then 3. A non-numeric value makes CShort raise an error,
		' which this method does not catch.
		m_intSerialPort = CShort("0" & objRegistry.GetValue(SerialPortKey))
		
		m_intDisplay = CShort("0" & objRegistry.GetValue(DisplayKey))
		
		m_intWeightUnit = CShort("0" & objRegistry.GetValue(WeightUnitKey))
		objRegistry = Nothing
		
	End Function
	
	Private Function _CDevice_SaveDevice(ByVal blnUpdate As Boolean) As Boolean Implements _CDevice.SaveDevice
		
		
		Dim objRegistry As New CommonPOSCode.CRegistry
		
		objRegistry.root = HKEY_LOCAL_MACHINE
		objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\" & m_strName
		
		' In update mode, an existing key with any values or subkeys is deleted and reopened, so
		' entries from an earlier configuration, such as a serial port no longer used, do not
		' survive. Without update, new values are written over whatever is already there.
		If (blnUpdate) And ((objRegistry.ValueCount > 0) Or (objRegistry.SubKeyCount > 0)) Then
			'kill it if update data mode:
			objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\"
			objRegistry.DeleteKey(m_strName)
			objRegistry.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\" & m_strName
		End If
		
		objRegistry.SetValue("", "Nordaria.Opos.Scale")
		objRegistry.SetValue("Description", "Honeywell Scanning and Mobility Device Instance, created " & Today)
		
		objRegistry.SetValue(DisplayKey, CStr(m_intDisplay))
		
		objRegistry.SetValue(WeightUnitKey, CStr(m_intWeightUnit))
		
		objRegistry.SetValue("Service", "MetroSO.dll")
		objRegistry.SetValue("Version", "1.0.1.35")
		
		' A positive port writes the port and scale version 0; for example, port 2 gives "Serial
		' Port" 2 and "Scale Version" 0. A port of 0 or less writes only scale version 2 and
		' leaves any existing serial port value in place unless the key was just deleted.
		If m_intSerialPort > 0 Then
			objRegistry.SetValue(SerialPortKey, CStr(m_intSerialPort))
			objRegistry.SetValue(ScaleTypeKey, CStr(0))
		Else
			objRegistry.SetValue(ScaleTypeKey, CStr(2))
		End If
		
		objRegistry = Nothing
		
	End Function
End Class
