' Declares Short-valued settings for a generic scale; only ScaleType is read-only through this
' interface.
Option Strict Off
Option Explicit On

Interface _CGenericScale

    Property SerialPort() As Short
    Property LoggingLevel() As Short
    Property VendorEnforcement() As Short
    ReadOnly Property ScaleType() As Short
    Property Display() As Short
    Property WeightUnit() As Short
End Interface
