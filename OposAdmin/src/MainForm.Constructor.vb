' Builds MainForm's controls and releases them. The constructor sets the form's state fields to
' their starting values, then calls InitializeComponent. Dispose frees the designer's components
' container before the base form. The fields below hold the form's controls, declared WithEvents
' so that each assignment attaches any handler naming that field in a Handles clause. They fall
' into groups for entering a new device, working with an existing device, and the simple scale and
' scanner controls with their timers. Option Strict Off lets this file use late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' DebuggerNonUserCode makes the debugger step over this constructor by default.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		MyBase.New()
		' These flags and DeviceIndex are set before InitializeComponent, so any handler raised
		' while the WithEvents controls are being set up already sees these values.
		m_blnSimpleScaleActive = False
		m_blnDetailScaleActive = False
		bLoadedForm = False
		bDeviceInUse = False
		DeviceIndex = 0
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when called from a finalizer. In that case managed objects such as
		' the components container are left alone, since they may already have been finalized.
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		' The base call runs whether or not Disposing is set, so the form's own resources are
		' released on both paths.
		MyBase.Dispose(Disposing)
	End Sub

	''' <summary>
	''' Assigning a WithEvents field detaches its handlers from the previous control and attaches
	''' them to the new one. Replacing a control through one of these fields therefore moves its
	''' Handles-clause handlers with it.
	''' </summary>
	Public WithEvents lstLogLevel As System.Windows.Forms.ComboBox

	''' <summary>
	''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these controls
	''' directly without marshalling.
	''' </summary>
	Public WithEvents tmrWizard As System.Windows.Forms.Timer
	Public WithEvents lstNewInterface As System.Windows.Forms.ComboBox
	Public WithEvents lstNewDeviceType As System.Windows.Forms.ComboBox
	Public WithEvents lstNewComPort As System.Windows.Forms.ComboBox
	Public WithEvents txtNewDeviceName As System.Windows.Forms.TextBox
	Public WithEvents cmdNewProgram As System.Windows.Forms.Button
	Public WithEvents cmdNewClear As System.Windows.Forms.Button
	Public WithEvents cmdNewSave As System.Windows.Forms.Button
	''' <summary>
	''' The _0 and _1 suffixes separate two controls that share a role, such as the two scale
	''' display lists. Each is its own field and must be wired and read separately.
	''' </summary>
	Public WithEvents _lstNewScaleDisplay_0 As System.Windows.Forms.ComboBox
	Public WithEvents _lstNewScaleWeightUnit_0 As System.Windows.Forms.ComboBox
	Public WithEvents lstNewScale As System.Windows.Forms.ComboBox
	Public WithEvents lstNewModelNumber As System.Windows.Forms.ComboBox
	Public WithEvents _Label_55 As System.Windows.Forms.Label
	Public WithEvents _Label_52 As System.Windows.Forms.Label
	Public WithEvents _Label_12 As System.Windows.Forms.Label
	Public WithEvents _Label_0 As System.Windows.Forms.Label
	Public WithEvents _fraNewDeviceType_0 As System.Windows.Forms.Panel
	Public WithEvents _lstNewScaleWeightUnit_1 As System.Windows.Forms.ComboBox
	Public WithEvents _lstNewScaleDisplay_1 As System.Windows.Forms.ComboBox
	Public WithEvents lstNewScaleType As System.Windows.Forms.ComboBox
	Public WithEvents _Label_50 As System.Windows.Forms.Label
	Public WithEvents _Label_53 As System.Windows.Forms.Label
	Public WithEvents _Label_16 As System.Windows.Forms.Label
	Public WithEvents _fraNewDeviceType_1 As System.Windows.Forms.Panel
	Public WithEvents _Label_10 As System.Windows.Forms.Label
	Public WithEvents _Label_15 As System.Windows.Forms.Label
	Public WithEvents imgNewModelPicture As System.Windows.Forms.PictureBox
	Public WithEvents _Label_13 As System.Windows.Forms.Label
	Public WithEvents _Label_14 As System.Windows.Forms.Label
	Public WithEvents uxGrboxOption_0 As System.Windows.Forms.GroupBox
	Public WithEvents lstExistingDeviceType As System.Windows.Forms.ComboBox
	Public WithEvents cmdExistingProgram As System.Windows.Forms.Button
	Public WithEvents cmdExistingDelete As System.Windows.Forms.Button
	Public WithEvents lstExistingComPort As System.Windows.Forms.ComboBox
	Public WithEvents lstExistingInterface As System.Windows.Forms.ComboBox
	Public WithEvents _lstExistingScaleDisplay_0 As System.Windows.Forms.ComboBox
	Public WithEvents _lstExistingScaleWeightUnit_0 As System.Windows.Forms.ComboBox
	Public WithEvents lstExistingScale As System.Windows.Forms.ComboBox
	Public WithEvents lstExistingModelNumber As System.Windows.Forms.ComboBox
	Public WithEvents _Label_58 As System.Windows.Forms.Label
	Public WithEvents _Label_57 As System.Windows.Forms.Label
	Public WithEvents _Label_56 As System.Windows.Forms.Label
	Public WithEvents _Label_9 As System.Windows.Forms.Label
	Public WithEvents _fraExistingDeviceInfo_0 As System.Windows.Forms.Panel
	Public WithEvents _lstExistingDeviceName_0 As System.Windows.Forms.ComboBox
	Public WithEvents _lstExistingDeviceName_1 As System.Windows.Forms.ComboBox
	Public WithEvents _lstExistingScaleWeightUnit_1 As System.Windows.Forms.ComboBox
	Public WithEvents _lstExistingScaleDisplay_1 As System.Windows.Forms.ComboBox
	Public WithEvents lstExistingScaleType As System.Windows.Forms.ComboBox
	Public WithEvents _Label_51 As System.Windows.Forms.Label
	Public WithEvents _Label_54 As System.Windows.Forms.Label
	Public WithEvents _Label_1 As System.Windows.Forms.Label
	Public WithEvents _fraExistingDeviceInfo_1 As System.Windows.Forms.Panel
	Public WithEvents _Label_11 As System.Windows.Forms.Label
	Public WithEvents _Label_29 As System.Windows.Forms.Label
	Public WithEvents imgExistingModelPicture As System.Windows.Forms.PictureBox
	Public WithEvents _Label_8 As System.Windows.Forms.Label
	Public WithEvents _Label_7 As System.Windows.Forms.Label
	Public WithEvents uxGrboxOption_1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Like tmrWizard, this timer's Tick runs on the UI thread, between other UI events rather than
	''' alongside them.
	''' </summary>
	Public WithEvents tmrSimpleScale As System.Windows.Forms.Timer
	Public WithEvents cmdSimpleScannerEnd As System.Windows.Forms.Button
	Public WithEvents cmdSimpleScaleBegin As System.Windows.Forms.Button
	Public WithEvents cmdSimpleScaleEnd As System.Windows.Forms.Button
	Public WithEvents _lstSimpleDeviceName_1 As System.Windows.Forms.ComboBox
	Public WithEvents _lstSimpleDeviceName_0 As System.Windows.Forms.ComboBox
	Public WithEvents cmdSimpleScannerBegin As System.Windows.Forms.Button
End Class
