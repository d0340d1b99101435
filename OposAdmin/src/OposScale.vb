Option Strict Off
Option Explicit On
Module OposScale
	
	' WeightUnit value
	Public Const SCAL_WU_POUND As Integer = 4
	
	''' <summary>
	''' Returns the ZeroWeightReject value that the global configuration dialog stores under the
	''' service settings key: 1 rejects zero weights, 0 does not. A missing or empty value reads
	''' as 0, the dialog's default.
	''' </summary>
	Public Function ReadZeroWeightRejectSetting() As Short
		ReadZeroWeightRejectSetting = CShort("0" & OposTools.OposRegistry.GetRegistryValue(OposTools.OposRegistry.RegPathRootServiceInfo, OposTools.OposRegistry.RegKeyZeroWeightReject))
	End Function
	
End Module
