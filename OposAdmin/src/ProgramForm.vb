Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Friend Class ProgramForm
    Inherits System.Windows.Forms.Form

#Region " Constants "
    '****************************************************************************************
    '*       Constants
    '****************************************************************************************
    Const MF_REMOVE As Short = &H1000S
    Const MF_BYPOSITION As Short = &H400S
#End Region

#Region " Variables "
    '****************************************************************************************
    '*      Variables
    '****************************************************************************************
    Private mstrSoftwareNumber As String
#End Region

#Region " Functions "
    Public Function ProgramDevice(ByRef GenericDevice As _CDevice) As Boolean
        On Error GoTo ErrorHandler

        ' Set up device
        Dim intSoftwareNumber As Integer
        ' Every exit path other than a successful send reports failure.
        ProgramDevice = False
        SetupConfiguration(GenericDevice)

        ' If the current settings cannot be read, nothing is sent.
        If MetroX.GetSettings Then
            'let's add our settings from MetroX
            Dim strSettings As String = MetroX.ScannerConfig

            UpdateSettings(GenericDevice, strSettings)

            Dim strExitPrefix As String
            If GenericDevice.ConfigurationType = ConfigTypes.ConfigOld512 Or GenericDevice.ConfigurationType = ConfigTypes.ConfigOldOmni Then
                strExitPrefix = "!@#3," ' If we are configuring the older steppers, we must exit first
            Else
                strExitPrefix = ""
            End If

            ' ConfigOld512MustExit falls to the Else branch. There the UI is reset, DoEvents lets
            ' it repaint, and then Sleep blocks the UI thread for 5 seconds before the settings
            ' are set without "APM".
            If Not (GenericDevice.ConfigurationType = ConfigTypes.ConfigOld512MustExit) And GenericDevice.ConfigurationType < ConfigTypes.Config2400 Then
                MetroX.ScannerConfig = strExitPrefix & "APM" & strSettings
            ElseIf GenericDevice.ConfigurationType >= ConfigTypes.Config2400 Then
                ' With Option Strict Off this converts the string taken from the settings tail.
                ' Text that is not numeric throws, which jumps to ErrorHandler and reports
                ' failure.
                intSoftwareNumber = mstrSoftwareNumber
                ' Software numbers 40000 to 40191 get the settings without the "APM" prefix. All
                ' others in this range of types get the prefix.
                If intSoftwareNumber >= 40000 And intSoftwareNumber <= 40191 Then
                    MetroX.ScannerConfig = strExitPrefix & strSettings
                Else
                    MetroX.ScannerConfig = strExitPrefix & "APM" & strSettings
                End If
            Else
                MetroX.ResetUI()
                System.Windows.Forms.Application.DoEvents()
                Sleep(5000)
                MetroX.ScannerConfig = strExitPrefix & strSettings
            End If

            MetroX.ResetUI()

            If MetroX.SendSettings Then ProgramDevice = True
        End If
        Me.Cursor = Cursors.Arrow
' Both the normal path and any runtime error reach this block. ProgramDevice stays False unless
' SendSettings succeeded, so errors show the failure panel.
ErrorHandler:
        MetroX.Visible = False
        fraSuccess.Visible = ProgramDevice
        fraFailure.Visible = Not ProgramDevice
        MainForm.ProgramComplete()
        Me.cmdClose.Visible = True
        Me.cmdClose.Enabled = True
    End Function

    Private Sub SetupConfiguration(ByRef GenericDevice As _CDevice)
        Dim GenericScale As _CGenericScale
        Dim GenericScanner As _CGenericScanner

        ' Case Is >= ConfigStratos is tested first, so any type of 16 or more takes it even if
        ' it also appears in a later Case.
        Select Case GenericDevice.ConfigurationType
            Case Is >= ConfigTypes.ConfigStratos
                MetroX.SetupString = "SSET"
                MetroX.MapSize = 1542
            Case ConfigTypes.ConfigNew512, ConfigTypes.ConfigOld512, ConfigTypes.ConfigOld512MustExit
                MetroX.SetupString = "SSET"
                MetroX.MapSize = 1542
            Case ConfigTypes.ConfigOldOmni, ConfigTypes.ConfigOldSingleLine
                MetroX.SetupString = ""
                MetroX.MapSize = 102
                ' The message box blocks before the COM port is set, so the user can recycle power
                ' first.
                MsgBox("You must recycle power to enter " & vbCrLf & "programming mode for this scanner.", MsgBoxStyle.Exclamation, "OPOS Information")
        End Select

        Select Case GenericDevice.DeviceType
            Case DeviceTypes.DeviceTypeScanner
                GenericScanner = GenericDevice
                MetroX.ComPort = GenericScanner.SerialPort
            Case DeviceTypes.DeviceTypeScale
                GenericScale = GenericDevice
                MetroX.ComPort = GenericScale.SerialPort
        End Select

        ' Only ConfigOld512MustExit starts from an empty ScannerConfig.
        If GenericDevice.ConfigurationType <> ConfigTypes.ConfigOld512MustExit Then
            MetroX.ScannerConfig = "PM"
        Else
            MetroX.ScannerConfig = ""
        End If
        MetroX.ResetUI()
    End Sub

    Private Sub UpdateSettings(ByRef GenericDevice As _CDevice, ByRef Settings As String)
        Dim byteTemp() As Byte
        Dim intCounter As Short
        Dim strTemp As String
        ' Now we want to pull out the settings and save them to the configuration
        strTemp = Trim(VB.Right(Settings, 6))
        strTemp = Replace(strTemp, vbCr, "")
        mstrSoftwareNumber = strTemp
        ' The last 6 characters of the device reply hold the software number. They are kept in
        ' mstrSoftwareNumber and removed, and the rest is read as hex byte pairs with spaces
        ' ignored.
        Settings = VB.Left(Settings, Len(Settings) - 6)
        Settings = Replace(Settings, " ", "")
        ' A 1542-byte map arrives as 3084 hex characters, so the upper bound is 3084 / 2 - 1 =
        ' 1541.
        ReDim byteTemp(CInt(Len(Settings) / 2 - 1))
        For intCounter = LBound(byteTemp) To UBound(byteTemp)
            ' A pair that is not valid hex throws here. That exception is caught by
            ' ProgramDevice's On Error and shown as a failure.
            byteTemp(intCounter) = CByte("&H" & Mid(Settings, intCounter * 2 + 1, 2))
        Next

        Select Case GenericDevice.ConfigurationType
            Case Is >= ConfigTypes.ConfigStratos
                '  Need to force these settings if the program isn't exactly the same
                byteTemp(75) = &H82 ' Disable Media Check Sensor
                byteTemp(155) = &H50 ' Set for RS232 host type
                byteTemp(158) = &H25 ' Set a decode in every area except ITF
                byteTemp(160) = &H98 ' Set to handle 0s and Os
                byteTemp(166) = &H0 ' Set a check digit no on everything
                byteTemp(178) = &HC0 ' Set for no UPCE reconstruction
                byteTemp(184) = &HD ' Set the end of message to CRLF
                byteTemp(198) = &H80 ' Set for numbers only
                byteTemp(248) = byteTemp(248) Or &H8 ' Set Graphic Check Digit
                byteTemp(417) = 1 ' This is to reset the buttons and indicators
                byteTemp(506) = 2
                ' These two types get fixed values here instead of the flag bits.
                If GenericDevice.ConfigurationType = ConfigTypes.ConfigStratos Or GenericDevice.ConfigurationType = ConfigTypes.Config2400 Then
                    byteTemp(409) = &H0 ' It normally has a Graphic Check digit
                    byteTemp(410) = &H0 ' There is always a {DEL} character inserted before ACL packets
                    byteTemp(414) = &H95 '  Normally, beep only with each good read
                Else
                    ' Bits of ConfigurationType act as flags. For example, 22 (16 + 4 + 2) sets
                    ' the 16 bit of byte 409, clears its 4 bit, sets bit 0 of byte 410, and makes
                    ' byte 414 &H15.
                    If (GenericDevice.ConfigurationType And ConfigTypes.ConfigOldSingleLine) > 0 Then
                        byteTemp(409) = byteTemp(409) Or 16 ' Set flag for A scan line
                    Else
                        ' 239 is &HEF, which clears only the 16 bit.
                        byteTemp(409) = byteTemp(409) And 239
                    End If
                    If (GenericDevice.ConfigurationType And ConfigTypes.Config2400_Scale_Display_Is_Pop) > 0 Then
                        byteTemp(409) = byteTemp(409) Or 4 ' Always grabs coupon on every label.
                    Else
                        ' 251 is &HFB, which clears only the 4 bit.
                        byteTemp(409) = byteTemp(409) And 251
                    End If
                    ' This runs after both flag steps, so bits 0 and 1 of byte 409 always end up
                    ' clear.
                    byteTemp(409) = byteTemp(409) And &HFC ' turn off last two bits, just in case
                    If (GenericDevice.ConfigurationType And ConfigTypes.ConfigOldSingleLine) > 0 Then
                        byteTemp(410) = byteTemp(410) Or 1 ' Derived from the third bit - always place the delete char before labels.
                    Else
                        byteTemp(410) = byteTemp(410) And 254
                    End If
                    If (GenericDevice.ConfigurationType And ConfigTypes.ConfigOldOmni) > 0 Then
                        byteTemp(414) = &H15 ' Beeps on pick list only.
                    Else
                        byteTemp(414) = &H95 ' Beep on everything.
                    End If
                End If
            Case ConfigTypes.ConfigNew512
                byteTemp(75) = &H82 ' Disable Media Check Sensor
                byteTemp(155) = &H50 ' Set for RS232 host type
                byteTemp(158) = &H25 ' Set a decode in every area except ITF
                byteTemp(160) = &H98 ' Set to handle 0s and Os
                byteTemp(166) = &H0 ' Set a check digit no on everything
                byteTemp(178) = &HC0 ' Set for no UPCE reconstruction
                byteTemp(184) = &HD ' Set the end of message to CRLF
                byteTemp(198) = &H80 ' Set for numbers only
                byteTemp(248) = byteTemp(248) Or &H8 ' Set Graphic Check Digit
                byteTemp(409) = 0 ' This is to keep Graphic Check Digit from getting turned back on by the PRT utility
                byteTemp(410) = 0 ' This is to keep the {DEL} at the beginning of time from being tied on
                byteTemp(414) = &H95 ' This is to get rid of Pick list mode reading

                ' Config Types that should be the same
            Case ConfigTypes.ConfigOld512, ConfigTypes.ConfigOld512MustExit
                byteTemp(75) = &HCA
                byteTemp(78) = &H2
                byteTemp(79) = &H85
                byteTemp(155) = &H50 ' Set for RS232 host type
                byteTemp(158) = &H25 ' Set a decode in every area except ITF
                byteTemp(159) = &H8
                byteTemp(160) = &H98 ' Set to handle 0s and Os
                byteTemp(166) = &H30 ' Set code 39 to ACL
                byteTemp(184) = &H4
                byteTemp(506) = 2
            Case ConfigTypes.ConfigOldOmni
                byteTemp(9) = &HAB
                byteTemp(10) = &HE4
                byteTemp(14) = &HCA
                byteTemp(15) = &H4
                byteTemp(17) = &H2E
                byteTemp(18) = &H30
                byteTemp(19) = &H80
            Case ConfigTypes.ConfigOldSingleLine
                byteTemp(9) = &H30
                byteTemp(10) = &HD0
                byteTemp(13) = &H1
                byteTemp(14) = &HCA
                byteTemp(16) = &HC
                byteTemp(17) = &H2E
                byteTemp(18) = &H30
                byteTemp(19) = &H82
                byteTemp(24) = &H22
        End Select

        '  Apply properties that are the same across all devices with the 1542-byte map; the
        '  102-byte map of the old omni and single-line scanners ends before them
        If UBound(byteTemp) >= 277 Then
            If MainForm.ChkCtrlCharMenuItem.Checked = True Then
                byteTemp(277) = &H80 ' Set to send control characters
            Else
                byteTemp(277) = &H0 ' Set to not send control characters
            End If

            byteTemp(180) = &H20 ' Disable Graphic Check
        End If

        ' Take the array of bytes and then push it back into the string
        Settings = ""
        For intCounter = LBound(byteTemp) To UBound(byteTemp)
            ' Each byte is padded to two hex digits, so &HD becomes "0D". The rebuilt string has
            ' no spaces and no software-number tail.
            Settings = Settings & VB.Right("00" & Hex(byteTemp(intCounter)), 2)
        Next intCounter

    End Sub
#End Region


    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmProgram_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim lngHWnd As Integer
        Dim lngRetVal As Integer

        lngRetVal = 0
        ' bRevert 0 returns the menu copy that can be changed. The last item is removed first, so
        ' position count - 2 still points at the intended item.
        lngHWnd = GetSystemMenu(Me.Handle.ToInt32, 0)
        If lngHWnd Then
            Dim lngMenuItemCount As Integer = GetMenuItemCount(lngHWnd)
            lngRetVal = RemoveMenu(lngHWnd, lngMenuItemCount - 1, (MF_REMOVE Or MF_BYPOSITION))

            lngRetVal = RemoveMenu(lngHWnd, lngMenuItemCount - 2, (MF_REMOVE Or MF_BYPOSITION))

            lngRetVal = DrawMenuBar(Me.Handle.ToInt32)
        End If

        ' Close stays hidden and disabled until ProgramDevice finishes. Together with the trimmed
        ' system menu, this keeps the dialog open while programming runs.
        cmdClose.Visible = False
        cmdClose.Enabled = False
        MetroX.Visible = True
        fraSuccess.Visible = False
        fraFailure.Visible = False

    End Sub
    <DllImport("user32", EntryPoint:="DrawMenuBar", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function DrawMenuBar(ByVal hwnd As Integer) As Integer
    End Function
    <DllImport("user32", EntryPoint:="GetMenuItemCount", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function GetMenuItemCount(ByVal hMenu As Integer) As Integer
    End Function
    <DllImport("user32", EntryPoint:="GetSystemMenu", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function GetSystemMenu(ByVal hwnd As Integer, ByVal bRevert As Integer) As Integer
    End Function
    <DllImport("user32", EntryPoint:="RemoveMenu", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Function RemoveMenu(ByVal hMenu As Integer, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    End Function
    <DllImport("kernel32", EntryPoint:="Sleep", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Private Shared Sub Sleep(ByVal dwMilliseconds As Integer)
    End Sub

End Class
