' Collects the settings for a new scale profile and builds a scale object from them. The caller
' runs InitalizeForm to fill the port and interface lists from MainForm and clear ScaleInfo, may
' prefill the fields with ScaleParams, and then shows the form as a dialog. Create builds
' ScaleInfo from the chosen type and ends the dialog with OK. Cancel ends it with Cancel and
' leaves ScaleInfo as it was. Selection handlers enable or reset the dependent lists.
Option Strict Off
Option Explicit On

Friend Class ConfigScaleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigned only by CreateProfile, so it stays Nothing after InitalizeForm unless Create is
    ''' chosen.
    ''' </summary>
    Public ScaleInfo As _CGenericScale

    Public Sub ScaleParams(ByVal ScaleName As String, ByVal Port As Short, ByVal ScaleType As Short, ByVal ScaleInterface As Short, ByVal WeightUnit As Short, ByVal Display As Short)
        txtScaleName.Text = ScaleName
        txtScaleName.SelectionStart = 0
        ' Selects the whole name so that typing replaces it.
        txtScaleName.SelectionLength = Len(ScaleName)

        ' Setting the type fires lstScaleType_SelectedIndexChanged, and setting the interface
        ' fires lstInterface_SelectedIndexChanged, which resets the port index. The port is
        ' therefore assigned after the interface so that its value is kept.
        lstScaleType.SelectedIndex = ScaleType
        If ScaleType = 0 Then
            lstInterface.SelectedIndex = ScaleInterface
            lstSerialPort.SelectedIndex = Port
        Else
            lstInterface.SelectedIndex = 0
            lstSerialPort.SelectedIndex = 0
        End If

        lstWeightUnit.SelectedIndex = WeightUnit
        lstDisplay.SelectedIndex = Display
    End Sub

    Private Sub CancelProfile()
        ' A dialog result hides the form and ends ShowDialog rather than closing it, so the form
        ' and ScaleInfo stay usable by the caller (a plain Hide leaves the owner disabled on Mono).
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        CancelProfile()
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        CancelProfile()
    End Sub

    Private Sub CreateProfile()
        ' Index 0 builds a CScale2, and every other index builds a CAveryScale.
        If lstScaleType.SelectedIndex + 1 = 1 Then
            ScaleInfo = New CScale2
        Else
            ScaleInfo = New CAveryScale
        End If

        With CType(ScaleInfo, _CDevice)
            .DeviceName = txtScaleName.Text
        End With
        If lstInterface.SelectedIndex = 0 Then
            ' Drops the three-letter prefix from the item text, so "COM12" gives 12. Interfaces
            ' other than index 0 store port 0.
            ScaleInfo.SerialPort = CShort(Strings.Right(lstSerialPort.Text, Len(lstSerialPort.Text) - 3))
        Else
            ScaleInfo.SerialPort = 0
        End If
        ScaleInfo.WeightUnit = CShort(lstWeightUnit.SelectedIndex)
        ScaleInfo.Display = CShort(lstDisplay.SelectedIndex)

        ' Setting OK ends ShowDialog, and the caller reads the new ScaleInfo.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub cmdCreate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCreate.Click
        CreateProfile()
    End Sub

    Private Sub btnCreate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCreate.Click
        CreateProfile()
    End Sub

    Public Sub InitalizeForm()
        Dim Port As Short
        Dim i As Integer
        Dim IFace() As String

        ScaleInfo = Nothing
        lstWeightUnit.SelectedIndex = 0
        lstDisplay.SelectedIndex = 0

        ' Reads two characters per port, so "0103" adds COM1 and COM3.
        For i = 1 To Len(MainForm.AvailableComPorts) Step 2
            Port = CShort(Mid(MainForm.AvailableComPorts, i, 2))
            lstSerialPort.Items.Add("COM" & CStr(Port))
        Next i

        ' Adds one list item for each carriage-return-separated entry. This form treats index 0 as
        ' the entry that uses a serial port.
        IFace = Split(MainForm.AvailableInterfaces, Chr(13))
        For i = LBound(IFace) To UBound(IFace)
            lstInterface.Items.Add(IFace(i))
        Next i
        lstInterface.SelectedIndex = 0
    End Sub


    Private Sub frmConfigScale_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lstInterface_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInterface.SelectedIndexChanged
        ' Index 0 enables the port list and selects its first port. Any other index disables the
        ' list and clears the selection with -1.
        If lstInterface.SelectedIndex = 0 Then
            lstSerialPort.Enabled = True
            lstSerialPort.SelectedIndex = 0
        Else
            lstSerialPort.Enabled = False
            lstSerialPort.SelectedIndex = -1
        End If

    End Sub

    Private Sub lstScaleType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstScaleType.SelectedIndexChanged

        ' Only the first scale type allows an interface choice. Other types are forced back to
        ' index 0.
        lstInterface.Enabled = (lstScaleType.SelectedIndex + 1 = 1)
        If lstInterface.Enabled = False Then
            lstInterface.SelectedIndex = 0
        End If
        lstWeightUnit.Enabled = True
        lstDisplay.Enabled = True
    End Sub

    Private Sub txtScaleName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtScaleName.TextChanged
        ' Both Create buttons stay disabled while the name is empty.
        cmdCreate.Enabled = (txtScaleName.Text <> "")
        btnCreate.Enabled = (txtScaleName.Text <> "")
    End Sub
End Class
