Option Strict Off
Option Explicit On
Module modConstants
	
	''' <summary>
	''' DeviceType is also the index of the device list, frame and name control arrays, so these
	''' values must stay 0 for scanners and 1 for scales.
	''' </summary>
	Public Enum DeviceTypes
		DeviceTypeScanner = 0
		DeviceTypeScale = 1
	End Enum
	
	''' <summary>
	''' How ProgramForm programs a device. ConfigNew512, ConfigOldOmni, ConfigOldSingleLine and
	''' Config2400_Scale_Display_Is_Pop are also the flag bits &amp;H1, &amp;H2, &amp;H4 and &amp;H8
	''' that CScanner2 adds to ConfigStratos (16) or Config2400 (32). A Stratos with all four flags
	''' gives 31, so every Stratos value stays below 32 and every 2400 value at 32 or above.
	''' Example: a Stratos with a dual-cable scale gives 22 (16 + 4 + 2); with weight unit 1 as
	''' well it gives 23. ConfigOld512 and ConfigOld512MustExit are never combined, so they take
	''' free values below 16.
	''' </summary>
	Public Enum ConfigTypes
		ConfigUnknown = 0
		ConfigNew512 = 1
		ConfigOldOmni = 2
		ConfigOld512 = 3
		ConfigOldSingleLine = 4
		ConfigOld512MustExit = 5
		Config2400_Scale_Display_Is_Pop = 8
		ConfigStratos = 16
		Config2400 = 32
		' A single-cable scale is programmed as a Stratos with a single-cable scale attached.
		ConfigSingleCableScale = ConfigStratos Or ConfigOldSingleLine
	End Enum
	
	''' <summary>
	''' Program button states saved before programming starts and restored by ProgramComplete.
	''' </summary>
	Public Structure tagProgramStatus
		Dim NewConfig As Boolean
		Dim ExistingConfig As Boolean
	End Structure
	
	''' <summary>
	''' Scanner Version values stored by CScanner2: 0 and 1 are serial, 2 and 3 are USB.
	''' </summary>
	Public Enum OPOS_Scanner_Type_IDs
		OPOS_STT_STRATOSJAVELIN = 0 'laser scanner
		OPOS_STT_SUPERCOMET = 1 'handheld scanner
		OPOS_STT_PS2 = 2 'IBM OEM USB
		OPOS_STT_USB = 3 'POS USB
	End Enum
	
	''' <summary>
	''' Index of the weight unit and display control arrays: 0 the scanner's attached scale, 1 a
	''' stand-alone scale.
	''' </summary>
	Public Enum OPOS_Scale_Type
		SCALE_SCANNER = 0
		SCALE_SCALE = 1
	End Enum
	
	''' <summary>
	''' Error numbers raised by CommonPOSCode.CRegistry, as VB sees them in Err.Number.
	''' </summary>
	Public Enum OPOS_Registry_errors
		OPOS_E_NOTOPENREGISTRY = vbObjectError + 1001
		OPOS_E_NOTCLOSEREGISTRY = vbObjectError + 1002
		OPOS_E_NOTCREATEREGISTRY = vbObjectError + 1003
		OPOS_E_NOTFOUND = vbObjectError + 1004
		OPOS_E_NOTINITIALIZED = vbObjectError + 1005
		OPOS_E_NOTREADREGISTRY = vbObjectError + 1006
		OPOS_E_NOTSUPPORTED = vbObjectError + 1007
	End Enum
End Module
