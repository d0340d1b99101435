' Edits five scanner service settings, each stored as a value under one HKEY_LOCAL_MACHINE
' service-info key and shown as a group of option buttons. On Load, each value is read, or a
' default is chosen when it is absent. The matching option is checked and, for three of the
' settings, the value is always written back, while the other two are written only when missing,
' so all five exist in the registry once the form has opened. After that, each CheckedChanged
' handler writes the value for the option that became checked. VendorEnforcement, MX009Handling
' and ZeroWeightReject go through a CRegistry object created per call and are stored as Short,
' while RMMEnabled and DisableOnClose go through OposRegistry as strings and are guarded by the
' shared m_UpdatingForm flag.
Option Strict Off
Option Explicit On


Imports OposAdmin.OposTools
Friend Class GlobalConfigForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Starts True so that the RMM and on-close handlers ignore the Checked changes made while the
	''' form loads; Load clears it at the end. Those handlers also set it around their own work, so
	''' option changes they make themselves do not re-enter and write again. The VendorEnforcement,
	''' MX009Handling and ZeroWeightReject handlers do not consult it.
	''' </summary>
	Dim m_UpdatingForm As Boolean = True

	''' <summary>
	''' Maps the RMMEnabled string to one of three options: "1" is enabled, "0" is disabled and
	''' empty is auto. A missing value is created as empty, so a fresh install shows auto. Any other
	''' stored text leaves all three options untouched. Load calls this while m_UpdatingForm is
	''' True, so checking an option here does not write back.
	''' </summary>
	Public Sub LoadRegistryRMMEnabled()

		Dim rmmEnabled As String = String.Empty
        ' Existence is tested first so that a missing value is created with its default instead of
        ' being read.
        If (OposRegistry.ExistRegistry("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "RMMEnabled", True)) Then
            rmmEnabled = OposRegistry.GetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "RMMEnabled", True)
        Else
            OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "RMMEnabled", "")
            rmmEnabled = ""
        End If

		If rmmEnabled.Equals("1") Then
			optEnabledRMM.Checked = True
		ElseIf rmmEnabled.Equals("0") Then
			optDisableRMM.Checked = True
		ElseIf rmmEnabled.Equals("") Then
            optAutoRMM.Checked = True
		End If

	End Sub


	''' <summary>
	''' Reads DisableOnClose the same way, but a missing value is created as "1", so the default is
	''' to disable on close. Only "1" selects the disable option; any other text, including "0" or
	''' empty, selects the enable option. Because m_UpdatingForm is set during Load, the enable
	''' option's confirmation dialog is not shown here.
	''' </summary>
	Private Sub LoadRegistryDisableOnClose()
		Dim disableOnClose As String = String.Empty

        If (OposRegistry.ExistRegistry("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "DisableOnClose", True)) Then
            disableOnClose = OposRegistry.GetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "DisableOnClose", True)
        Else
            OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "DisableOnClose", "1")
            disableOnClose = "1"
        End If

        If disableOnClose.Equals("1") Then
            optDisableOnClose.Checked = True
            optEnableOnClose.Checked = False
        Else
            optDisableOnClose.Checked = False
            optEnableOnClose.Checked = True
        End If

	End Sub

 
	''' <summary>
	''' Writes "1" only when this option becomes checked; the uncheck event from the same pair is
	''' ignored. It is suppressed while m_UpdatingForm is True, which also covers the revert done in
	''' optEnableOnClose_CheckedChanged when the user answers No.
	''' </summary>
	Private Sub optDisableOnClose_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDisableOnClose.CheckedChanged
		If m_UpdatingForm = False Then
			m_UpdatingForm = True
			If optDisableOnClose.Checked = True Then
                OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "DisableOnClose", "1")
            End If
			m_UpdatingForm = False
		End If
	End Sub


	''' <summary>
	''' Asks for confirmation before storing "0". On No, the pair is switched back to disable while
	''' m_UpdatingForm is still True, so the disable handler skips its write and the stored value
	''' stays what it was before.
	''' </summary>
	Private Sub optEnableOnClose_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEnableOnClose.CheckedChanged

        ' Chr(13) breaks the text into separate lines in the message box.
        Dim message As String = "If enabled, MetrOPOS™ driver will NOT disable Stratos model scanners when the following " & Chr(13) & "events occur, the MetrOPOS™ Adminstrator application is closed, close, disable, end test," & Chr(13) & "or release buttons are clicked. This will cause the scanner to transmit barcode data and scan beeps." & Chr(13) & "Do you want to keep the Stratos device enabled after close?"

		Dim style As MsgBoxStyle
		Dim response As MsgBoxResult
		Dim title As String
		style = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question
		title = "Leave Scanner Enabled on Close?"
		If m_UpdatingForm = False Then
			m_UpdatingForm = True
			If optEnableOnClose.Checked = True Then

				response = MsgBox(message, style, title)
				If response = MsgBoxResult.Yes Then 'User chose OK
                    OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "DisableOnClose", "0")
                Else
					optEnableOnClose.Checked = False
					optDisableOnClose.Checked = True
				End If
			End If
			m_UpdatingForm = False
		End If
	End Sub

 
	''' <summary>
	''' Each RMM handler writes its own string only for the option that became checked. A switch
	''' between options raises CheckedChanged on both the old and the new button, yet produces one
	''' write.
	''' </summary>
	Private Sub optEnabledRMM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEnabledRMM.CheckedChanged
		If m_UpdatingForm = False Then
			m_UpdatingForm = True
			If optEnabledRMM.Checked = True Then
                OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "RMMEnabled", "1")
            End If
			m_UpdatingForm = False
		End If
	End Sub

	''' <summary>
	''' Stores "0", which LoadRegistryRMMEnabled maps back to the disable option.
	''' </summary>
	Private Sub optDisableRMM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDisableRMM.CheckedChanged
		If m_UpdatingForm = False Then
			m_UpdatingForm = True
			If optDisableRMM.Checked = True Then
                OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "RMMEnabled", "0")
            End If
			m_UpdatingForm = False
		End If
	End Sub

	''' <summary>
	''' Stores an empty string rather than removing the value; LoadRegistryRMMEnabled reads that
	''' back as auto.
	''' </summary>
	Private Sub optAutoRMM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAutoRMM.CheckedChanged
		If m_UpdatingForm = False Then
			m_UpdatingForm = True
			If optAutoRMM.Checked = True Then
                OposRegistry.SetRegistryValue("SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility", "RMMEnabled", "")
            End If
			m_UpdatingForm = False
		End If
	End Sub

    ''' <summary>
    ''' Runs once when the form opens. Each Short setting is found by scanning value names from
    ''' index 0 through ValueCount and comparing trimmed names, with a default when absent:
    ''' VendorEnforcement 1, MX009Handling 0, ZeroWeightReject 0. Checking an option here already
    ''' fires the unguarded handlers, which write 0 or 1, and the explicit SetValue afterwards
    ''' writes the value actually read. Example: a stored VendorEnforcement of "2" converts to 2 and
    ''' selects the second option, the handler writes 1, and SetValue then restores 2.
    ''' </summary>
    Private Sub frmGlobalConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim RegistryClass As CommonPOSCode.CRegistry
        Dim Name As String
        Dim Location As Short
        Dim SettingValue As Short

        m_UpdatingForm = True

        'Instantiate Registry Class
        RegistryClass = New CommonPOSCode.CRegistry
        RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

        'Set Key
        RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

        Dim bEnforcementInitalized As Boolean = False

        ' Check for registry setting
        For Location = 0 To RegistryClass.ValueCount
            Name = RegistryClass.GetName(Location)
            If Trim(Name) = "VendorEnforcement" Then
                bEnforcementInitalized = True
                Exit For
            End If
        Next Location

        'If no registry setting is found, default value is 1
        If Not bEnforcementInitalized Then
            SettingValue = 1
        Else
            ' Prefixing "0" lets an empty value convert to 0 instead of failing, and "1" becomes
            ' "01", which converts to 1. Non-numeric text makes CShort throw InvalidCastException,
            ' which is not caught here.
            SettingValue = CShort("0" & RegistryClass.GetValue("VendorEnforcement"))
        End If

        'Set form options according to the registry setting
        If SettingValue = 0 Then
            optAllowAll.Checked = True
            optNordariaOnly.Checked = False
        Else
            optAllowAll.Checked = False
            optNordariaOnly.Checked = True
        End If

        ' make sure value is written if user never touches the form
        RegistryClass.SetValue("VendorEnforcement", SettingValue)

        'Farming thru all the registries and search for 'MX009Handling'
        Dim bMX009HandlingInitalized As Boolean = False

        ' Check for registry setting
        For Location = 0 To RegistryClass.ValueCount
            Name = RegistryClass.GetName(Location)
            If Trim(Name) = "MX009Handling" Then
                bMX009HandlingInitalized = True
                Exit For
            End If
        Next Location


        If Not bMX009HandlingInitalized Then
            ' SettingValue is reused here to hold the MX009Handling value, and below the
            ' ZeroWeightReject value.
            SettingValue = 0
        Else
            SettingValue = CShort("0" & RegistryClass.GetValue("MX009Handling"))
        End If

        'Set form options according to the registry setting
        If SettingValue = 0 Then
            optDisableMX009Handling.Checked = True
            optEnableMX009Handling.Checked = False
        Else
            optDisableMX009Handling.Checked = False
            optEnableMX009Handling.Checked = True
        End If

        ' make sure value is written if user never touches the form
        RegistryClass.SetValue("MX009Handling", SettingValue)

        'Farming thru all the registries and search for 'ZeroWeightReject'
        Dim bZeroWeightRejectInitalized As Boolean = False

        ' Check for registry setting
        For Location = 0 To RegistryClass.ValueCount
            Name = RegistryClass.GetName(Location)
            If Trim(Name) = "ZeroWeightReject" Then
                bZeroWeightRejectInitalized = True
                Exit For
            End If
        Next Location


        If Not bZeroWeightRejectInitalized Then
            SettingValue = 0
        Else
            SettingValue = CShort("0" & RegistryClass.GetValue("ZeroWeightReject"))
        End If

        ' The mapping is inverted relative to the option names: 0 checks the Yes option and any
        ' nonzero value checks No. This matches the handlers below, which store 0 for Yes and 1
        ' for No.
        If SettingValue = 0 Then
            optZeroWeightYes.Checked = True
            optZeroWeightNo.Checked = False
        Else
            optZeroWeightYes.Checked = False
            optZeroWeightNo.Checked = True
        End If

        'make sure value is written if user never touches form
        RegistryClass.SetValue("ZeroWeightReject", SettingValue)


        LoadRegistryRMMEnabled()
        LoadRegistryDisableOnClose()

        ' Cleared only after all five settings have been shown, so from here on user clicks on the
        ' RMM and on-close options write to the registry.
        m_UpdatingForm = False

        'Free Registry Object
        RegistryClass = Nothing

        ' Shows the same warning as the confirmation dialog, without the closing question, when
        ' the pointer rests on the enable-on-close option.
        uxToolTip.SetToolTip(optEnableOnClose, "If enabled, MetrOPOS™ driver will not disable Stratos model scanners when the following " & Chr(13) & "events occur, the MetrOPOS™ Adminstrator application is closed, close, disable,end test," & Chr(13) & "or release buttons are clicked. This will cause the scanner to transmit barcode data and scan beeps.")
    End Sub

    Private Sub optAllowAll_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAllowAll.CheckedChanged
        ' eventSender is typed Object, so .Checked is late bound, which relies on Option Strict
        ' Off. Both buttons of the pair raise CheckedChanged, and only the one that became checked
        ' writes, giving one write per change.
        If eventSender.Checked Then
            Dim RegistryClass As CommonPOSCode.CRegistry
            Dim VendorEnforcement As Short

            'Instantiate Registry Class
            RegistryClass = New CommonPOSCode.CRegistry
            RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

            'Set Key
            RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            'Determine which button was clicked and set VendorEnforcement appropriatly
            If optAllowAll.Checked = True Then
                VendorEnforcement = 0
            Else
                VendorEnforcement = 1
            End If

            'Write new registry setting
            RegistryClass.SetValue("VendorEnforcement", VendorEnforcement)

            'Free Registry Object
            RegistryClass = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the VendorEnforcement handlers: a new CRegistry per call,
    ''' pointed at the same key, storing 0 when the disable option becomes checked.
    ''' </summary>
    Private Sub optDisableMX009Handling_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDisableMX009Handling.CheckedChanged
        If eventSender.Checked Then
            Dim RegistryClass As CommonPOSCode.CRegistry
            Dim MX009Handling As Short

            'Instantiate Registry Class
            RegistryClass = New CommonPOSCode.CRegistry
            RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

            'Set Key
            RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            'Determine which button was clicked and set MX009Handling appropriatly
            If optDisableMX009Handling.Checked = True Then
                MX009Handling = 0
            Else
                MX009Handling = 1
            End If

            'Write new registry setting
            RegistryClass.SetValue("MX009Handling", MX009Handling)

            'Free Registry Object
            RegistryClass = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Stores 1 for the enable option; Load treats any nonzero value as enabled.
    ''' </summary>
    Private Sub optEnableMX009Handling_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEnableMX009Handling.CheckedChanged
        If eventSender.Checked Then
            Dim RegistryClass As CommonPOSCode.CRegistry
            Dim MX009Handling As Short

            'Instantiate Registry Class
            RegistryClass = New CommonPOSCode.CRegistry
            RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

            'Set Key
            RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            'Determine which button was clicked and set MX009Handling appropriatly
            If optEnableMX009Handling.Checked = True Then
                MX009Handling = 1
            Else
                MX009Handling = 0

            End If

            'Write new registry setting
            RegistryClass.SetValue("MX009Handling", MX009Handling)

            'Free Registry Object
            RegistryClass = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Counterpart of optAllowAll_CheckedChanged; it stores 1, which is also the default Load
    ''' writes when VendorEnforcement is absent.
    ''' </summary>
    Private Sub optNordariaOnly_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optNordariaOnly.CheckedChanged
        If eventSender.Checked Then
            Dim RegistryClass As CommonPOSCode.CRegistry
            Dim VendorEnforcement As Short

            'Instantiate Registry Class
            RegistryClass = New CommonPOSCode.CRegistry
            RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

            'Set Key
            RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            'Determine which button was clicked and set VendorEnforcement appropriatly
            If optNordariaOnly.Checked = True Then
                VendorEnforcement = 1
            Else
                VendorEnforcement = 0
            End If

            'Write new registry setting
            RegistryClass.SetValue("VendorEnforcement", VendorEnforcement)

            'Free Registry Object
            RegistryClass = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Stores 1 when the No option becomes checked; see Load for the inverted meaning of 0 and 1.
    ''' </summary>
    Private Sub optZeroWeightNo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optZeroWeightNo.CheckedChanged
        If eventSender.Checked Then
            Dim RegistryClass As CommonPOSCode.CRegistry
            Dim ZeroWeight As Short

            'Instantiate Registry Class
            RegistryClass = New CommonPOSCode.CRegistry
            RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

            'Set Key
            RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            'Determine which button was clicked and set ZeroWeightReject appropriatly
            If optZeroWeightNo.Checked = True Then
                ZeroWeight = 1
            Else
                ZeroWeight = 0
            End If

            'Write new registry setting
            RegistryClass.SetValue("ZeroWeightReject", ZeroWeight)

            'Free Registry Object
            RegistryClass = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Stores 0 for Yes, the same value Load uses when ZeroWeightReject is absent.
    ''' </summary>
    Private Sub optZeroWeightYes_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optZeroWeightYes.CheckedChanged
        If eventSender.Checked Then
            Dim RegistryClass As CommonPOSCode.CRegistry
            Dim ZeroWeight As Short

            'Instantiate Registry Class
            RegistryClass = New CommonPOSCode.CRegistry
            RegistryClass.root = CommonPOSCode.REGISTRY_LOCATION.HKEY_LOCAL_MACHINE

            'Set Key
            RegistryClass.key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            'Determine which button was clicked and set ZeroWeightReject appropriatly
            If optZeroWeightYes.Checked = True Then
                ZeroWeight = 0
            Else
                ZeroWeight = 1
            End If

            'Write new registry setting
            RegistryClass.SetValue("ZeroWeightReject", ZeroWeight)

            'Free Registry Object
            RegistryClass = Nothing

        End If
    End Sub

End Class
