Option Strict Off
Option Explicit On
''' <summary>
''' Scale served by a service object this program does not know. It keeps only its name and
''' in-use flag and reports ConfigUnknown.
''' </summary>
Class CGenericScale
	Implements _CDevice
	Implements _CGenericScale
	
	Private m_strName As String
	Private m_blnInUse As Boolean
	
	
	Private ReadOnly Property _CDevice_ConfigurationType() As ConfigTypes Implements _CDevice.ConfigurationType
		Get
			_CDevice_ConfigurationType = modConstants.ConfigTypes.ConfigUnknown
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
	
	
	''' <summary>
	''' Getters with no body return 0 and setters discard the value, so nothing assigned through
	''' these scale properties is kept.
	''' </summary>
	Public Property LoggingLevel() As Short Implements _CGenericScale.LoggingLevel
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property VendorEnforcement() As Short Implements _CGenericScale.VendorEnforcement
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public ReadOnly Property ScaleType() As Short Implements _CGenericScale.ScaleType
		Get
		End Get
	End Property
	
	Public Property SerialPort() As Short Implements _CGenericScale.SerialPort
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property Display() As Short Implements _CGenericScale.Display
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	Public Property WeightUnit() As Short Implements _CGenericScale.WeightUnit
		Get
		End Get
		Set(ByVal Value As Short)
		End Set
	End Property
	
	''' <summary>
	''' Reads nothing from the registry; with no assignment it returns False.
	''' </summary>
	Private Function _CDevice_LoadDevice() As Boolean Implements _CDevice.LoadDevice
		
	End Function
	
	''' <summary>
	''' Writes nothing to the registry and returns False, whatever blnUpdate is.
	''' </summary>
	Private Function _CDevice_SaveDevice(ByVal blnUpdate As Boolean) As Boolean Implements _CDevice.SaveDevice
		
	End Function
End Class
