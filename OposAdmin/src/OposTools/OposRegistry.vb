' Reads, checks and writes named string values in the Windows registry through
' CommonPOSCode.CRegistry, and declares the key paths, value names and values used with it. Each
' method builds a fresh CRegistry and sets its root and key before acting. GetRegistryValue and
' SetRegistryValue both call ExistRegistry first, so a value is read only once its name is found,
' and is created rather than set when missing. Writes always go to HKEY_LOCAL_MACHINE, while reads
' and checks may use the current user instead.
Namespace OposTools

Public Class OposRegistry

    Public Const RegKeyWizardStartup As String = "StartupWizard"
    Public Const RegKeyCurrentFrame As String = "ListBar"
    Public Const RegKeyLeft As String = "Left"
    Public Const RegKeyTop As String = "Top"
    Public Const RegKeySelectedTab As String = "SelectedTab"
    Public Const RegKeyLogLevel As String = "LogVerbosity"
    Public Const RegKeyVendorEnforcement As String = "VendorEnforcement"
    Public Const RegKeyMX009Handling As String = "MX009Handling"
    Public Const RegKeyZeroWeightReject As String = "ZeroWeightReject"
    Public Const RegKeyDisableOnClose As String = "DisableOnClose"
    Public Const RegKeyRMMEnabled As String = "RMMEnabled"
    Public Const RegKeyMBeanInstallDir As String = "MBeanInstallDir"


    ''' <summary>
    ''' Flags are stored as the strings "0" and "1", because SetRegistryValue writes only String
    ''' values.
    ''' </summary>
    Public Const RegValueEnableOnClose As String = "0"
    Public Const RegValueDisableOnClose As String = "1"
    Public Const RegValueRMMDisabled As String = "0"
    Public Const RegValueRMMEnabled As String = "1"
    Public Const RegValueRMMAuto As String = ""
    ''' <summary>
    ''' The RMM default is the auto setting, not enabled or disabled.
    ''' </summary>
    Public Const RegValueRMMDefault As String = RegValueRMMAuto

    Public Const RegPathOposAdmin As String = "Software\Honeywell Scanning and Mobility\MetrOPOS 2"
    ''' <summary>
    ''' The ServiceOPOS paths end in a backslash, so a subkey name can be appended straight after
    ''' them; the other paths do not.
    ''' </summary>
    Public Const RegPathRootOpos As String = "SOFTWARE\OLEForRetail\ServiceOPOS\"
    Public Const RegPathRootServiceInfo As String = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"
    Public Const RegPathRootScale As String = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\"
    Public Const RegPathRootScanner As String = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\"
    Public Const RegPathRootMbeanInstallDir As String = "SOFTWARE\Honeywell\RDM\Mbean"

    ''' <summary>
    ''' Returns True once the value is set or created, and returns False after showing a critical
    ''' message box if the check or either write throws.
    ''' </summary>
    Public Shared Function SetRegistryValue(ByVal RegKey As String, ByVal RegName As String, ByVal RegValue As String) As Boolean
        Dim mReg As New CommonPOSCode.CRegistry()
        mReg.root = CommonPOSCode.HKEY_LOCAL_MACHINE
        mReg.key = RegKey
        Try
            ' ExistRegistry's default of HKEY_LOCAL_MACHINE matches the root set above, so the
            ' check and the write look at the same key.
            If ExistRegistry(RegKey, RegName) Then
                mReg.SetValue(RegName, RegValue)
            Else
                mReg.Create(RegKey, RegName, RegValue)
            End If
        Catch ex As Exception
            MsgBox("OPOS Registry could not be created or set: " & RegName, MsgBoxStyle.Critical, "OPOS Registry Error")
            SetRegistryValue = False
            Exit Function
        End Try
        SetRegistryValue = True
    End Function

    ''' <summary>
    ''' Scans RegKey's value names by index and returns True on the first trimmed name equal to
    ''' RegName; the match is case-sensitive and RegName itself is not trimmed.
    ''' </summary>
    Public Shared Function ExistRegistry(ByVal RegKey As String, ByVal RegName As String, Optional ByVal RegLocalMachine As Boolean = True) As Boolean
        Dim mReg As New CommonPOSCode.CRegistry()

        If RegLocalMachine Then
            mReg.root = CommonPOSCode.HKEY_LOCAL_MACHINE
        Else
            mReg.root = CommonPOSCode.HKEY_CURRENT_USER
        End If

        mReg.key = RegKey

        For i As Integer = 0 To mReg.ValueCount
            If RegName.Equals(Trim(mReg.GetName(i))) Then
                ExistRegistry = True
                Exit Function
            End If
        Next i
        ExistRegistry = False
    End Function

    ''' <summary>
    ''' Returns String.Empty when the name is not found, so a caller cannot tell a missing value
    ''' from a stored empty one.
    ''' </summary>
    Public Shared Function GetRegistryValue(ByVal RegKey As String, ByVal RegName As String, Optional ByVal RegLocalMachine As Boolean = True) As String
        If ExistRegistry(RegKey, RegName, RegLocalMachine) Then
            Dim mReg As New CommonPOSCode.CRegistry()
            ' VB.Net's Registry functions use root objects and paths
            ' VB6 API used a constant value for each key as a parameter to the function
            If RegLocalMachine Then
                mReg.root = CommonPOSCode.HKEY_LOCAL_MACHINE
            Else
                mReg.root = CommonPOSCode.HKEY_CURRENT_USER
            End If
            mReg.key = RegKey
            Return mReg.GetValue(RegName)
        End If
        Return String.Empty
    End Function

End Class

End Namespace
