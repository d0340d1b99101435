Option Strict Off
Option Explicit On

Interface _CGenericScanner

    Property SerialPort() As Short
    Property ScannerType() As Short
    Property Model() As String
    Property LoggingLevel() As Short
    Property VendorEnforcement() As Short
    Property MX009Handling() As Short
    ''' <summary>
    ''' SScaleType, SWeightUnit and SDisplay parallel the scale interface's ScaleType, WeightUnit
    ''' and Display, all Short.
    ''' </summary>
    Property SScaleType() As Short 'Simulated Scale Type
    Property SWeightUnit() As Short 'Simulated Weight Unit
    Property SDisplay() As Short 'Simulated Display attached/not attached
    Property CtrlChar() As Short
End Interface
