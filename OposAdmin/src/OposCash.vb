Option Strict Off
Option Explicit On
Module OposCash
    ' === Class Definition CLS_NAME [Cash Drawer Class] ===
    '


    ' === Class Cash Drawer = Version Number and Build [WIN_1_i] [DBD_1_1]
    '
    ' === [DEVICE CLASS SPECIFIC] Property Values ===


    ' Definition of CashDrawer CapStatus Values
    Public Const CashSueDrawerclosed As Integer = 0
    ''' <summary>
    ''' CapStatus is compared against these values: 1 means open and 0 means closed.
    ''' </summary>
    Public Const CashSueDraweropen As Integer = 1

End Module
