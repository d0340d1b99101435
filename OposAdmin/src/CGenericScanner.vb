' Stands in for a scanner whose service this program does not configure. It reports an unknown
' configuration type and the scanner device type, and it keeps only the device name and in-use
' flag that callers set through the device interface. Every scanner-specific property reads as
' zero or as the name, and any value assigned to one is dropped. Loading and saving touch nothing
' and return False, so a caller can list such a device but cannot change its settings.
Option Strict Off
Option Explicit On
Class CGenericScanner
	Implements _CDevice
	Implements _CGenericScanner
	
	''' <summary>
	''' Shared by DeviceName and Model; it is the only string this object holds.
	''' </summary>
	Private m_strName As String
	Private m_blnInUse As Boolean
	
	
	Private ReadOnly Property _CDevice_ConfigurationType() As ConfigTypes Implements _CDevice.ConfigurationType
		Get
			
			_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigUnknown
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
	
	
	''' <summary>
	''' Like the other numeric scanner settings below, the getter has no body and returns 0, and the
	''' setter discards its value.
	''' </summary>
	Public Property LoggingLevel() As Short Implements _CGenericScanner.LoggingLevel
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property VendorEnforcement() As Short Implements _CGenericScanner.VendorEnforcement
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property MX009Handling() As Short Implements _CGenericScanner.MX009Handling
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	''' <summary>
	''' Reads back the device name, not a model, and assigning a model changes nothing, so Model
	''' always equals whatever DeviceName was last set to.
	''' </summary>
	Public Property Model() As String Implements _CGenericScanner.Model
		Get
			Model = m_strName
		End Get
		Set(ByVal Value As String)
		End Set
	End Property
	
	Public Property SerialPort() As Short Implements _CGenericScanner.SerialPort
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property CtrlChar() As Short Implements _CGenericScanner.CtrlChar
		Get
			
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property SScaleType() As Short Implements _CGenericScanner.SScaleType
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property SWeightUnit() As Short Implements _CGenericScanner.SWeightUnit
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property SDisplay() As Short Implements _CGenericScanner.SDisplay
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property ScannerType() As Short Implements _CGenericScanner.ScannerType
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	''' <summary>
	''' Both device methods return False without reading or writing anything.
	''' </summary>
	Private Function _CDevice_LoadDevice() As Boolean Implements _CDevice.LoadDevice
		
	End Function
	
	Private Function _CDevice_SaveDevice(ByVal blnUpdate As Boolean) As Boolean Implements _CDevice.SaveDevice
		
	End Function
End Class
