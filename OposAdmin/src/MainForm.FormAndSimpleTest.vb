' Holds the main form's startup and shutdown handling, its menu commands, the log-level setting,
' and the simple scanner and scale tests. On load the form fills its lists, restores the window
' position, selected tab and log level from the registry, and decides whether to start the wizard
' timer. On closing it stops any running test and writes the position and tab back. Each simple
' test opens, claims and enables an OPOS device, marks its colDevices entry as in use, and flips
' the paired start and stop buttons through the TestStarted property setters. Scanner data arrives
' through DataEvent, while scale weights come from a loop of asynchronous ReadWeight calls,
' DataEvents and a one-shot timer.
Imports System.Collections.Generic
Imports System.Windows.Forms

Imports System.Diagnostics
Imports System.Threading
Imports System.Collections.ObjectModel
Imports CommonPOSCode.OposCommon
Imports OposAdmin.OposTools

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Properties"
#End Region
#Region "General Routines"
    ''' <summary>
    ''' Closes any active tests
    ''' </summary>
    ''' <remarks>Called when the program is shutting down</remarks>
    Private Sub CloseActiveTests()
        ' All four devices share one Try, so an exception from one device skips the devices after
        ' it. The exception is swallowed so that shutdown goes on.
        Try
            If SimpleScaleTestStarted Then
                ' ClearInput runs before Close so that queued data is dropped rather than left on
                ' the device. Setting the flag to False also resets the start and stop buttons
                ' through the property setter.
                SimpleScale.ClearInput()
                SimpleScale.Close()
                SimpleScaleTestStarted = False
            End If
            If SimpleScannerTestStarted Then
                SimpleScan.ClearInput()
                SimpleScan.Close()
                SimpleScannerTestStarted = False
            End If
            If DetailScannerTestStarted Then
                DetailScan.ClearInput()
                DetailScan.Close()
                DetailScannerTestStarted = False
            End If
            If DetailScaleTestStarted Then
                DetailScale.ClearInput()
                DetailScale.Close()
                DetailScaleTestStarted = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves window position and active tab to the
    ''' current user's settings key in the registry
    ''' </summary>
    Private Sub SaveOposAdminSettings()
        Try
            ' The registry object is used only for this save and is released at the end.
            Dim oReg As New CommonPOSCode.CRegistry
            With oReg
                ' Window settings go under HKEY_CURRENT_USER, while log verbosity (MainForm_Load,
                ' UpdateLogLevel) goes under HKEY_LOCAL_MACHINE.
                .root = CommonPOSCode.HKEY_CURRENT_USER

                .key = "Software\Honeywell Scanning and Mobility\MetrOPOS 2"
                ' Position is stored in twips and converted back to pixels on load, so both sides
                ' must use the same conversion.
                ' A minimized or maximized window keeps its normal position in RestoreBounds.
                Dim Position As Rectangle = If(Me.WindowState = FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
                ' These two values and the tab index are read back in MainForm_Load. A Left and
                ' Top that are both 0 are treated there as "never saved".
                .SetValue("Left", OposTools.OposManager.PixelsToTwips(Position.Left))
                .SetValue("Top", OposTools.OposManager.PixelsToTwips(Position.Top))
                .SetValue("SelectedTab", uxTabControl.SelectedIndex)
            End With
            oReg = Nothing
        Catch ex As Exception
            MsgBox("Error saving " & _
                   " admin settings: " & vbCrLf & ex.ToString(), _
                   MsgBoxStyle.Critical, "Opos Admin Error")
        End Try
    End Sub

#End Region

#Region "Form Events"
    ''' <summary>
    ''' Startup order matters: the lists are loaded and given a selection first, then the saved
    ''' position, tab and log level are applied, and bLoadedForm is set last. Setting it last stops
    ''' the log-level handler from writing back the value that Load itself selected.
    ''' </summary>
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim index As Short
        Dim tempHorz As Integer
        Dim tempVert As Integer

        Dim objCReg As CommonPOSCode.CRegistry
        Dim startupWizard As Short
        Dim stRegValue As String
        ' The form stays hidden behind the splash until the end of Load, where it becomes visible
        ' and the splash closes.
        Me.Hide()
        '[TFS 4191]
        Dim frmSplash As New SplashForm
        frmSplash.AsmbInfo = My.Application.Info
        frmSplash.Show()
        frmSplash.Refresh()
        ' This blocks the UI thread for two seconds so that the splash stays on screen before the
        ' slower list loading starts.
        System.Threading.Thread.Sleep(2000)

        ' Initialize Form
        SimpleScannerTestStarted = False
        ' Each assignment goes through a property setter. The two simple-test setters also enable
        ' the start buttons and disable the stop buttons, so the form opens in the "not running"
        ' state.
        SimpleScaleTestStarted = False
        DetailScannerTestStarted = False
        DetailScaleTestStarted = False

        ' Builds the caption from the four parts of the assembly version, for example Title
        ' v2.1.0.5.
        Me.Text = My.Application.Info.Title & " v" & _
            My.Application.Info.Version.Major() & "." & _
            My.Application.Info.Version.Minor() & "." & _
            My.Application.Info.Version.Build() & "." & _
            My.Application.Info.Version.Revision()

        HelpFile = My.Application.Info.DirectoryPath & "\MetrOpos.chm"

        colDevices = New Collection

        LoadComPorts()
        LoadModels()

        LoadLogLevels()

        LoadListBar()
        LoadInterfaces()
        ' Lets pending paint messages run, so the splash and form can redraw between the loading
        ' steps.
        System.Windows.Forms.Application.DoEvents()
        LoadScanners()
        LoadScales()
        LoadDeviceLists()

        'Set the first entry as selected for each list with values
        lstNewScale.SelectedIndex = 0
        lstNewScaleType.SelectedIndex = 0
        lstExistingModelNumber.SelectedIndex = 0
        lstExistingScale.SelectedIndex = 0
        lstExistingScaleType.SelectedIndex = 0
        lstNewModelNumber.SelectedIndex = 0
        lstNewScaleWeightUnit(1).SelectedIndex = 0
        lstNewScaleWeightUnit(0).SelectedIndex = 0
        lstExistingScaleWeightUnit(1).SelectedIndex = 0
        lstExistingScaleWeightUnit(0).SelectedIndex = 0
        lstNewScaleDisplay(1).SelectedIndex = 0
        lstNewScaleDisplay(0).SelectedIndex = 0
        lstExistingScaleDisplay(1).SelectedIndex = 0
        lstExistingScaleDisplay(0).SelectedIndex = 0
        ' The simple-test device lists can be empty when no device is configured, so they are only
        ' selected when they have items. Index 0 holds scanners and index 1 holds scales.
        For index = lstSimpleDeviceName.LBound To lstSimpleDeviceName.UBound
            If (lstSimpleDeviceName(index).Items.Count > 0) Then lstSimpleDeviceName(index).SelectedIndex = 0
        Next
        lstNewDeviceType.SelectedIndex = 0
        lstExistingDeviceType.SelectedIndex = 0
        lstDetailedDeviceType.SelectedIndex = 0
        lstInfoDeviceType.SelectedIndex = 0
        System.Windows.Forms.Application.DoEvents()
        ' Check command line
        Dim CmdLine As String = Command()

        ' Like with * matches any argument that starts with "-" and ends with "l", such as "-l".
        ' Only then are the log-level label and list shown. They are loaded and kept in step
        ' either way.
        If CmdLine Like "-*l" Then
            lblLogLevel.Visible = True
            lstLogLevel.Visible = True
        End If

        '
        'set form position
        '

        objCReg = New CommonPOSCode.CRegistry
        With objCReg
            .root = CommonPOSCode.HKEY_CURRENT_USER
            .key = "Software\Honeywell Scanning and Mobility\MetrOPOS 2"
            '
            'retrieve the stored left & top value from registry
            '
            stRegValue = String.Empty
            ' Left and Top are read as strings. An empty string means no saved value and falls
            ' back to 0.
            stRegValue = OposRegistry.GetRegistryValue("Software\Honeywell Scanning and Mobility\MetrOPOS 2", "Left", False)
            If stRegValue.Equals(String.Empty) Then
                tempHorz = 0
            Else
                tempHorz = CInt(stRegValue)
            End If

            stRegValue = OposRegistry.GetRegistryValue("Software\Honeywell Scanning and Mobility\MetrOPOS 2", "Top", False)
            If stRegValue Is Nothing Or stRegValue.Equals(String.Empty) Then
                tempVert = 0
            Else
                tempVert = CInt(stRegValue)
            End If


            ' A window saved at exactly 0,0 cannot be told apart from a first run, so it is
            ' centered again.
            If tempHorz = 0 And tempVert = 0 Then 'is it the first time?
                'center the form on the screen
                Me.Location = OposManager.CenterLocation(Screen.PrimaryScreen.Bounds, Me.Size)
            Else
                '
                'set the form's position with the retrieved the stored left & top value from registry
                '
                Me.SetBounds(OposManager.TwipsToPixels(tempHorz), OposManager.TwipsToPixels(tempVert), Me.Width, Me.Height)
            End If


            'Check for if we should start the wizard
            startupWizard = CShort(CInt("0" & .GetValue("StartupWizard")))
            ' Prefixing "0" turns a missing value into 0. For example, "" becomes "0", giving 0
            ' and starting the wizard timer, while "1" becomes "01", giving 1 and leaving it off.
            tmrWizard.Enabled = (startupWizard = 0)

            'Set default tab on startup
            stRegValue = OposRegistry.GetRegistryValue("Software\Honeywell Scanning and Mobility\MetrOPOS 2", "SelectedTab", False)
            If stRegValue.Equals(String.Empty) Then
                uxTabControl.SelectedIndex = 0
            Else
                ' Restores the tab index written on close. The stored value must still be a valid
                ' tab index.
                uxTabControl.SelectedIndex = CInt(stRegValue)
            End If
            ' The same registry object is re-pointed at the machine-wide key that UpdateLogLevel
            ' writes.
            .root = CommonPOSCode.HKEY_LOCAL_MACHINE
            .key = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            stRegValue = .GetValue("LogVerbosity")
            If stRegValue.Equals(String.Empty) Then
                lstLogLevel.SelectedIndex = 0
            Else
                ' The list has one extra leading entry for "no stored level", so the index is the
                ' stored value plus 1. For example, a stored 2 selects index 3, and an empty value
                ' selects index 0.
                lstLogLevel.SelectedIndex = CInt(stRegValue) + 1
            End If
        End With
        objCReg = Nothing

        'Check to see if ReM Mastermind Web MBean is running as this could potentially allow a user to open 
        '    Legacy OPOS devices that are also being used by ReM. This results in an error.
        ReMDetect()

        ' From here on, changing lstLogLevel writes to the registry.
        bLoadedForm = True
        Me.Visible = True
        frmSplash.Close()
    End Sub

    Private Sub MainForm_closing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Tests are stopped before the settings are saved, so a running device is closed even
            ' if saving fails. SaveOposAdminSettings reports its own errors.
            CloseActiveTests()
            colDevices = Nothing
            SaveOposAdminSettings()
        Catch ex As Exception
            MsgBox("Error occured while closing Opos Admin: " & vbCrLf & ex.ToString(), MsgBoxStyle.Critical, "Opos Admin Error")
        End Try
    End Sub
    Private Sub MainForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try

        Catch ex As Exception
            MsgBox("Error occured while closing Opos Admin: " & vbCrLf & ex.ToString(), MsgBoxStyle.Critical, "Opos Admin Error")
        End Try
    End Sub
#End Region

#Region "Utility"
    Private Sub ReMDetect()
        ' Looks for any running process with this exact name. A non-empty result only triggers the
        ' warning box.
        Dim ReMDllProcess As Process() = System.Diagnostics.Process.GetProcessesByName("ReMWebMBean")
        If (ReMDllProcess.Length() <> 0) Then
            MsgBox("Remote Mastermind Web MBean is currently running on this system." + vbCrLf + "Please stop the applicaton prior to using MetroOPOS administrator ", MsgBoxStyle.Exclamation, "Opos Admin Warning")
        End If
    End Sub

    Private Sub ShowFrame(ByRef Index As Short)
    End Sub
#End Region

#Region "Menu Events"
    ' File Menu
    Private Sub mnuFileNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileNew.Click
        ' The menu commands select tabs by fixed index: 0, 1, 2 for the simple test, 3 for the
        ' detailed test and 4 for info. Reordering the tabs requires changing these numbers.
        uxTabControl.SelectedIndex = 0
    End Sub
    Private Sub mnuFileOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileOpen.Click
        uxTabControl.SelectedIndex = 1
    End Sub
    Private Sub mnuFileQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileQuit.Click
        Me.Close()
    End Sub
    Private Sub mnuFileWizard_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileWizard.Click
        Dim Wizard As New WizardForm
        Wizard.ShowDialog(Me)
    End Sub
    Private Sub mnuGlobalConfig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGlobalConfig.Click
        Dim GlobalConfig As New GlobalConfigForm
        GlobalConfig.ShowDialog(Me)
    End Sub
    ' Help Menu
    Private Sub mnuHelpAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAbout.Click
        Dim dlgAbout As New AboutForm
        dlgAbout.ShowDialog(Me)
    End Sub
    Private Sub mnuHelpContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpContents.Click

        Help.ShowHelp(Me, HelpProvider.HelpNamespace)
    End Sub
    Private Sub mnuHelpIndex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpIndex.Click

        Help.ShowHelpIndex(Me, HelpProvider.HelpNamespace)

    End Sub
    Private Sub mnuHelpSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpSearch.Click

        ' HelpNavigator.Find with an empty keyword opens the help file's search page.
        Help.ShowHelp(Me, HelpProvider.HelpNamespace, HelpNavigator.Find, "")

    End Sub
    Private Sub mnuUserGuide_Click(sender As System.Object, e As System.EventArgs) Handles mnuUserGuide.Click
        Try
            ' Opens the guide with the program registered for PDF files, from the folder the
            ' program started in. Any failure, such as a missing file or no viewer, shows the
            ' message box instead.
            Process.Start(Application.StartupPath + "\OPOS.Administrator.User.Guide.pdf")
        Catch ex As Exception
            MsgBox("Could not Open User Manaul OPOS.Administrator.User.Guide.doc", 0, "File Open Error")
        End Try

    End Sub

    Public Sub mnuTestDetailed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestDetailed.Click
        uxTabControl.SelectedIndex = 3
    End Sub
    Public Sub mnuTestInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestInfo.Click
        uxTabControl.SelectedIndex = 4
    End Sub
    Public Sub mnuTestSimple_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestSimple.Click
        uxTabControl.SelectedIndex = 2
    End Sub

#End Region

#Region "New Device Routines"

    Private Sub lstLogLevel_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLogLevel.SelectedIndexChanged

        ' Nothing is written while Load fills the list, so the stored level survives to be shown.
        If Not bLoadedForm Then Exit Sub
        ' Inverse of the load mapping: list index 0 writes -1, and index 3 writes 2.
        UpdateLogLevel(lstLogLevel.SelectedIndex - 1)

    End Sub
    Private Sub UpdateLogLevel(ByVal NewLevel As Integer)

        With New CommonPOSCode.CRegistry
            .root() = CommonPOSCode.HKEY_LOCAL_MACHINE
            .key() = "SOFTWARE\OLEForRetail\ServiceInfo\Honeywell Scanning and Mobility"

            ' Writes to HKEY_LOCAL_MACHINE, which needs write access to that hive. A failure here
            ' is not caught locally.
            .SetValue("LogVerbosity", NewLevel)

        End With

    End Sub

#End Region

#Region "Simple Scale Test Routines"
    Private Property SimpleScaleTestStarted() As Boolean
        Get
            ' The getter only reports the field. The setter is where the four scale buttons are
            ' enabled and disabled together, so stop is available only while a test runs and start
            ' only while none does.
            SimpleScaleTestStarted = m_blnSimpleScaleActive
        End Get
        Set(ByVal Value As Boolean)
            'toggle the enabled properties
            cmdSimpleScaleEnd.Enabled = Value
            btnStopSimpleScale.Enabled = Value
            cmdSimpleScaleBegin.Enabled = Not Value
            btnStartSimpleScale.Enabled = Not Value
            m_blnSimpleScaleActive = Value
        End Set
    End Property

    Private Property SimpleScannerTestStarted() As Boolean
        Get
            SimpleScannerTestStarted = m_blnSimpleScanActive
        End Get
        Set(ByVal Value As Boolean)
            'toggle the enabled properties
            cmdSimpleScannerEnd.Enabled = Value
            btnStopSimpleScanner.Enabled = Value
            cmdSimpleScannerBegin.Enabled = Not Value
            btnStartSimpleScanner.Enabled = Not Value
            m_blnSimpleScanActive = Value
        End Set
    End Property

    Private Sub tmrSimpleScale_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrSimpleScale.Tick
        ' The timer is one-shot. It is switched off here and only re-armed by the next DataEvent,
        ' so exactly one ReadWeight is pending at a time.
        tmrSimpleScale.Enabled = False
        SimpleScale.DataEventEnabled = True
        ' In asynchronous mode this returns at once and the weight comes back through DataEvent.
        ' The -1 timeout is the OPOS value for waiting indefinitely.
        SimpleScale.ReadWeight(m_lngSimpleScaleStatus, -1)
    End Sub

    Private Sub SimpleScannerBegin()
        ' Any Err.Raise below jumps to the handler, which shows the open result, clears the flag
        ' and closes the scanner.
        On Error GoTo SimpleScanBegin_Err
        Me.Cursor = Cursors.WaitCursor

        ' Open and ClaimDevice return an OPOS result code where 0 means success, so any non-zero
        ' value counts as True and raises. ClaimDevice waits up to 1000 ms.
        If (SimpleScan.Open(lstSimpleDeviceName(0).Text)) Then Err.Raise(vbObjectError + 1, "SimpleScan.Open", "An error occured while attempting to open the specified device.")
        If (SimpleScan.ClaimDevice(1000)) Then Err.Raise(vbObjectError + 1, "SimpleScan.Claim", "An error occured while attempting to claim the specified device.")
        SimpleScan.DeviceEnabled = True
        ' Setting DeviceEnabled returns no value, so success is checked afterwards through
        ' ResultCode.
        If (SimpleScan.ResultCode) Then Err.Raise(vbObjectError + 1, "SimpleScan.DeviceEnabled", "An error occured while attempting to enable the specified device.")


        ' With DecodeData on, ScanDataLabel and ScanDataType hold the decoded label and symbology,
        ' which the DataEvent handler shows.
        SimpleScan.DecodeData = True

        SimpleScan.DataEventEnabled = True
        ' colDevices is keyed by the device class followed by the device name. The key must exist,
        ' or this lookup fails and the handler closes the scanner.
        With CType(colDevices.Item("Scanner" & lstSimpleDeviceName(0).Text), _CDevice)
            .InUse = True
            bDeviceInUse = True
        End With

        SimpleScannerTestStarted = True
        Me.Cursor = Cursors.Arrow
        Exit Sub
SimpleScanBegin_Err:
        Me.Cursor = Cursors.Arrow
        MsgBox(Err.Description & vbNewLine & "Result Code: " & MakeOpenResultCaption(SimpleScan.OpenResult), MsgBoxStyle.Critical, "OPOS Error")
        SimpleScannerTestStarted = False
        SimpleScan.Close()
    End Sub

    Private Sub cmdSimpleScannerBegin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSimpleScannerBegin.Click
        SimpleScannerBegin()
    End Sub
    Private Sub btnSimpleScannerBegin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartSimpleScanner.Click
        SimpleScannerBegin()
    End Sub

    Private Sub SimpleScannerEnd()
        ' Closing also releases the claim and disables the device. The colDevices entry is found
        ' by the name currently shown in the list, so that name has to be the one the test started
        ' with.
        SimpleScan.Close()
        With CType(colDevices("Scanner" & lstSimpleDeviceName(0).Text), _CDevice)
            .InUse = False
            bDeviceInUse = False
        End With

        SimpleScannerTestStarted = False
        lblSimpleScanData.Text = ""
        lblSimpleDataType.Text = ""
    End Sub

    Private Sub cmdSimpleScannerEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSimpleScannerEnd.Click
        SimpleScannerEnd()
    End Sub
    Private Sub btnSimpleScannerEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStopSimpleScanner.Click
        SimpleScannerEnd()
    End Sub

    ''' <summary>
    ''' In this test the status argument carries the weight in thousandths of the unit. For example,
    ''' 1250 shows as 1.25 lb or 1.250 kg.
    ''' </summary>
    Private Sub SimpleScale_DataEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposScale_1_9_Lib._IOPOSScaleEvents_DataEventEvent) Handles SimpleScale.DataEvent
        Dim NewWeight As String
        If SimpleScale.WeightUnit = OposScale.SCAL_WU_POUND Then
            NewWeight = Format(eventArgs.status / 1000, "0.00") & " lb"
        Else
            NewWeight = Format(eventArgs.status / 1000, "0.000") & " kg"
        End If
        ' The label is only rewritten when the text changes, which avoids a redraw on every
        ' identical reading.
        If NewWeight <> lblSimpleScaleWeight.Text Then lblSimpleScaleWeight.Text = NewWeight
        ' Re-arms the one-shot timer, whose Tick issues the next ReadWeight. It also saves the
        ' last weight, which that call passes in.
        tmrSimpleScale.Enabled = True
        m_lngSimpleScaleStatus = eventArgs.status
    End Sub

    Private Sub SimpleScan_DataEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposScanner_1_9_Lib._IOPOSScannerEvents_DataEventEvent) Handles SimpleScan.DataEvent
        lblSimpleScanData.Text() = SimpleScan.ScanDataLabel
        lblSimpleDataType.Text() = ScanDataTypeNumToString(SimpleScan.ScanDataType)
        ' OPOS turns DataEventEnabled off after it delivers each data event. Enabling it again
        ' lets the next scan arrive.
        SimpleScan.DataEventEnabled = True
    End Sub

    Private Sub SimpleScaleBegin()
        Dim blnRejectZeroWeight As Boolean
        Dim blnIsAvery As Boolean
        Dim blnIsMetrOPOS As Boolean
        Dim stDevice As String

        blnRejectZeroWeight = False
        blnIsAvery = False
        blnIsMetrOPOS = False

        stDevice = lstSimpleDeviceName(1).Text

        Dim oReg As New CommonPOSCode.CRegistry
        ' AutoCreate is turned off before the service object's ProgID is read from the scale's
        ' default registry value.
        oReg.AutoCreate = False
        ' Check if Avery
        oReg.root = CommonPOSCode.HKEY_LOCAL_MACHINE
        oReg.key = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\" & stDevice
        ' For this ProgID, the simple test shows a notice and returns before opening the device,
        ' so no flag or button changes.
        If oReg.GetValue("") = "OPOS.A702.SCALE.SO" Then
            blnIsAvery = True
            Dim Msg As String = "The Avery Scale Driver used with an Avery Scale in Dual-Cable Configuration of Scale and Scanner " & vbCrLf & "does NOT support asynchronous mode, the mode used by Simple Test. You may test your Avery Scale through " & vbCrLf & "the Detailed Test feature of this program, or you may reconfigure and reprofile your Scale and Scanner " & vbCrLf & "for Single-Cable Configuration."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "OPOS Notification")
        ElseIf oReg.GetValue("") = "Nordaria.Opos.Scale" Then
            ' Only this ProgID can show the zero-weight notice below.
            blnIsMetrOPOS = True
        End If
        oReg = Nothing


        If blnIsAvery Then
            Exit Sub ' exit if Avery simple scale is used  
        End If
        On Error GoTo SimpleScaleBegin_Err
        Me.Cursor = Cursors.WaitCursor

        If (SimpleScale.Open(lstSimpleDeviceName(1).Text)) Then Err.Raise(vbObjectError + 1, "SimpleScale.Open", "An error occured while attempting to open the specified device.")
        If (SimpleScale.ClaimDevice(1000)) Then Err.Raise(vbObjectError + 1, "SimpleScale.Claim", "An error occured while attempting to claim the specifed device.")

        SimpleScale.DeviceEnabled = True
        ' The source text passed here reads SimpleScan although the call is on the scale. Only the
        ' message shows it.
        If (SimpleScale.ResultCode) Then Err.Raise(vbObjectError + 1, "SimpleScan.DeviceEnabled", "An error occured while attempting to enable the specified device.")

        ' The notice appears only when both this ProgID matched and the reject setting reads
        ' exactly 1.
        blnRejectZeroWeight = (ReadZeroWeightRejectSetting() = 1) ' check if the reject zero weight setting is on
        If blnIsMetrOPOS And blnRejectZeroWeight Then 'Ignore Zero Weight setting for Avery and Symbol
            lblSimpleZeroWeightNotice.Visible = True
        Else
            lblSimpleZeroWeightNotice.Visible = False
        End If


        ' AsyncMode must be set before ReadWeight so that the call returns at once. It starts the
        ' ReadWeight, DataEvent, timer loop, with 0 as the initial weight argument.
        SimpleScale.AsyncMode = True
        SimpleScale.DataEventEnabled = True
        SimpleScale.ReadWeight(0, -1)

        With CType(colDevices("Scale" & lstSimpleDeviceName(1).Text), _CDevice)
            .InUse = True
            bDeviceInUse = True
        End With

        SimpleScaleTestStarted = True


        Me.Cursor = Cursors.Arrow
        Exit Sub
SimpleScaleBegin_Err:
        Me.Cursor = Cursors.Arrow
        MsgBox(Err.Description & vbNewLine & "Result Code: " & MakeOpenResultCaption(SimpleScale.OpenResult), MsgBoxStyle.Critical, "OPOS Error")
        SimpleScale.Close()
        SimpleScaleTestStarted = False
    End Sub

    Private Sub cmdSimpleScaleBegin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSimpleScaleBegin.Click
        SimpleScaleBegin()
    End Sub
    Private Sub btnSimpleScaleBegin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartSimpleScale.Click
        SimpleScaleBegin()
    End Sub
    Private Sub SimpleScaleEnd()
        ' The timer is stopped before Close so that a pending Tick cannot call ReadWeight on a
        ' closed scale.
        tmrSimpleScale.Enabled = False
        SimpleScale.Close()
        With CType(colDevices("Scale" & lstSimpleDeviceName(1).Text), _CDevice)
            .InUse = False
            bDeviceInUse = False
        End With

        SimpleScaleTestStarted = False
        lblSimpleScaleWeight.Text = ""
        lblSimpleZeroWeightNotice.Visible = False

    End Sub
    Private Sub cmdSimpleScaleEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSimpleScaleEnd.Click
        SimpleScaleEnd()
    End Sub
    Private Sub btnSimpleScaleEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStopSimpleScale.Click
        SimpleScaleEnd()
    End Sub
#End Region

#Region "Detailed Scanner Test Routines"
    ''' <summary>
    ''' Unlike the simple-test properties, the detailed ones only store the flag and change no
    ''' buttons. CloseActiveTests reads both of them.
    ''' </summary>
    Private Property DetailScannerTestStarted() As Boolean
        Get
            DetailScannerTestStarted = m_blnDetailScanActive
        End Get
        Set(ByVal Value As Boolean)
            m_blnDetailScanActive = Value
        End Set
    End Property
#End Region

#Region "Detailed Scale Test Routines"
    Private Property DetailScaleTestStarted() As Boolean
        Get
            DetailScaleTestStarted = m_blnDetailScaleActive
        End Get
        Set(ByVal Value As Boolean)
            m_blnDetailScaleActive = Value

        End Set
    End Property
#End Region

#Region "Detailed Retrieve Statistics"

    Private Sub DetailedRetrieveStatistics()
        Dim dlgStats As New RetrieveStatisticsForm
        ' The dialog receives the position of the device type in the detailed-test list, not a
        ' device name, so the order of that list and the dialog's handling must match.
        dlgStats.SelectedDevice = lstDetailedDeviceType.SelectedIndex
        dlgStats.ShowDialog(Me)


    End Sub
    Private Sub cmdDetailedRetrieveStatistics_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedRetrieveStatistics.Click
        DetailedRetrieveStatistics()
    End Sub
    Private Sub btnDetailedRetrieveStatistics_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedRetrieveStatistics.Click
        DetailedRetrieveStatistics()
    End Sub
#End Region

#Region "Detailed Direct IO"

    Private Sub DetailedDirectIO()
        Dim dlgDirectIO As New DirectIOForm
        ' Passes the same device-type index as the statistics dialog. The dialog is modal, so the
        ' form waits until it closes.
        dlgDirectIO.SelectedDevice = lstDetailedDeviceType.SelectedIndex
        dlgDirectIO.ShowDialog(Me)
    End Sub

    Private Sub cmdDetailedDirectIO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetailedDirectIO.Click
        DetailedDirectIO()


    End Sub
    Private Sub btnDetailedDirectIO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDetailedDirectIO.Click
        DetailedDirectIO()
    End Sub

#End Region
End Class
