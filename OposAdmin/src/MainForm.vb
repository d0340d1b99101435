' Declares the main form's controls, including OPOS scale and scanner ActiveX wrappers, and the
' fields that hold device, profile, port and test state; Option Strict Off permits late binding
' and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public uxToolTip As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods of this class handle these ActiveX controls' events through Handles
	''' clauses.
	''' </summary>
	Friend WithEvents SimpleScale As AxOposScale_1_9_Lib.AxOPOSScale
	Friend WithEvents SimpleScan As AxOposScanner_1_9_Lib.AxOPOSScanner
	Friend WithEvents DetailScan As AxOposScanner_1_9_Lib.AxOPOSScanner
	Friend WithEvents chkDetailedStatusNotify As System.Windows.Forms.CheckBox
	Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ChkCtrlCharMenuItem As System.Windows.Forms.ToolStripMenuItem

	Private m_lngSimpleScaleStatus As Integer
	Private m_NewProfile As _CDevice
	Private m_ComPorts As String
	Private m_ProgramStatus As modConstants.tagProgramStatus
    ''' <summary>
    ''' A Microsoft.VisualBasic Collection, whose items are indexed from 1 and may carry string
    ''' keys.
    ''' </summary>
    Private colDevices As Collection

    ' Variables to store state of scanner and scale tests
    Private m_blnSimpleScanActive As Boolean
    Private m_blnDetailScanActive As Boolean
    Private m_blnSimpleScaleActive As Boolean
    Private m_blnDetailScaleActive As Boolean

    ' Variables to track the load state for setting device properties
    Private bLoadedForm As Boolean
    Private bDeviceInUse As Boolean
    ''' <summary>
    ''' Short is 16-bit, so the index ranges from -32768 to 32767.
    ''' </summary>
    Private DeviceIndex As Short
End Class
