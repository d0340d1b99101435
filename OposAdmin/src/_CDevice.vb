' Declares the contract for a configurable device: name, type and in-use properties, plus load and
' save operations that return Boolean.
Option Strict Off
Option Explicit On

Interface _CDevice
    Property DeviceName() As String
    ReadOnly Property DeviceType() As modConstants.DeviceTypes
    Function LoadDevice() As Boolean
    Function SaveDevice(ByVal blnUpdate As Boolean) As Boolean
    ReadOnly Property ConfigurationType() As modConstants.ConfigTypes
    Property InUse() As Boolean
End Interface
