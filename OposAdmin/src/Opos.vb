Option Strict Off
Option Explicit On
''' <summary>
''' Common OPOS values shared by every device class.
''' </summary>
Module Opos
	
	' Device state (State / CtlState)
	Public Const OPOS_S_CLOSED As Integer = 1
	
	' Result code
	Public Const OPOS_SUCCESS As Integer = 0
	
	' StatusNotify values
	Public Const OPOS_SN_DISABLED As Integer = 1
	Public Const OPOS_SN_ENABLED As Integer = 2
	
End Module
