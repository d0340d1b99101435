Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility

Partial Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeDeviceInfoTab()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedRelease)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedClose)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedEnable)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedClaim)
        Me.pnlDetailedTest2.Controls.Add(Me.btnDetailedOpen)
        Me.pnlDetailedTest2.Location = New System.Drawing.Point(4, 84)
        Me.pnlDetailedTest2.Name = "pnlDetailedTest2"
        Me.pnlDetailedTest2.Size = New System.Drawing.Size(616, 120)
        Me.pnlDetailedTest2.TabIndex = 161
        Me.Label8.BackColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(12, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(468, 1)
        Me.Label8.TabIndex = 159
        Me.Label9.BackColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(344, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(1, 100)
        Me.Label9.TabIndex = 152
        Me.btnDetailedRetrieveStatistics.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedRetrieveStatistics.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedRetrieveStatistics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedRetrieveStatistics.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedRetrieveStatistics.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedRetrieveStatistics.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedRetrieveStatistics.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedRetrieveStatistics.Image = CType(Resources.GetObject("btnDetailedRetrieveStatistics.Image"), System.Drawing.Image)
        Me.btnDetailedRetrieveStatistics.ImageAlpha = 100
        Me.btnDetailedRetrieveStatistics.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedRetrieveStatistics.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedRetrieveStatistics.ImageScale = True
        Me.btnDetailedRetrieveStatistics.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedRetrieveStatistics.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedRetrieveStatistics.Location = New System.Drawing.Point(480, 4)
        Me.btnDetailedRetrieveStatistics.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.btnDetailedRetrieveStatistics.Name = "btnDetailedRetrieveStatistics"
        Me.btnDetailedRetrieveStatistics.Size = New System.Drawing.Size(132, 56)
        Me.btnDetailedRetrieveStatistics.TabIndex = 8
        Me.btnDetailedRetrieveStatistics.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedRetrieveStatistics.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedRetrieveStatistics.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedRetrieveStatistics.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedRetrieveStatistics.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedRetrieveStatistics.TextShow = True
        Me.btnDetailedRetrieveStatistics.TextString = "Retrieve Statistics"
        Me.btnDetailedRetrieveStatistics.ToolTipText = "This button will invoke the OPOS Retrive Statistics method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method allows an applicatio" & _
            "n to retrive statistics " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the Service Object."
        Me.btnDetailedClearInput.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedClearInput.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedClearInput.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedClearInput.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedClearInput.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedClearInput.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedClearInput.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedClearInput.Image = CType(Resources.GetObject("btnDetailedClearInput.Image"), System.Drawing.Image)
        Me.btnDetailedClearInput.ImageAlpha = 100
        Me.btnDetailedClearInput.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClearInput.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedClearInput.ImageScale = True
        Me.btnDetailedClearInput.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedClearInput.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedClearInput.Location = New System.Drawing.Point(348, 60)
        Me.btnDetailedClearInput.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.btnDetailedClearInput.Name = "btnDetailedClearInput"
        Me.btnDetailedClearInput.Size = New System.Drawing.Size(132, 56)
        Me.btnDetailedClearInput.TabIndex = 7
        Me.btnDetailedClearInput.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedClearInput.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedClearInput.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedClearInput.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClearInput.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedClearInput.TextShow = True
        Me.btnDetailedClearInput.TextString = "Clear Input"
        Me.btnDetailedClearInput.ToolTipText = "This button will invoke the OPOS ClearInput method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will delete any enqueued" & _
            " input."
        Me.btnDetailedDirectIO.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedDirectIO.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedDirectIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedDirectIO.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedDirectIO.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedDirectIO.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedDirectIO.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedDirectIO.Image = CType(Resources.GetObject("btnDetailedDirectIO.Image"), System.Drawing.Image)
        Me.btnDetailedDirectIO.ImageAlpha = 100
        Me.btnDetailedDirectIO.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedDirectIO.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedDirectIO.ImageScale = True
        Me.btnDetailedDirectIO.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedDirectIO.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedDirectIO.Location = New System.Drawing.Point(348, 4)
        Me.btnDetailedDirectIO.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.btnDetailedDirectIO.Name = "btnDetailedDirectIO"
        Me.btnDetailedDirectIO.Size = New System.Drawing.Size(132, 56)
        Me.btnDetailedDirectIO.TabIndex = 6
        Me.btnDetailedDirectIO.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedDirectIO.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedDirectIO.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedDirectIO.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedDirectIO.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedDirectIO.TextShow = True
        Me.btnDetailedDirectIO.TextString = "Direct I/O"
        Me.btnDetailedDirectIO.ToolTipText = "This button will invoke the OPOS DirectIO method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method allows an applica" & _
            "tion to communicated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "directly with a Service Object."
        Me.btnDetailedDisable.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedDisable.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedDisable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedDisable.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedDisable.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedDisable.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedDisable.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedDisable.Image = CType(Resources.GetObject("btnDetailedDisable.Image"), System.Drawing.Image)
        Me.btnDetailedDisable.ImageAlpha = 100
        Me.btnDetailedDisable.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedDisable.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedDisable.ImageScale = True
        Me.btnDetailedDisable.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedDisable.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedDisable.Location = New System.Drawing.Point(228, 60)
        Me.btnDetailedDisable.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.btnDetailedDisable.Name = "btnDetailedDisable"
        Me.btnDetailedDisable.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedDisable.TabIndex = 5
        Me.btnDetailedDisable.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedDisable.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedDisable.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedDisable.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedDisable.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedDisable.TextShow = True
        Me.btnDetailedDisable.TextString = "Disable "
        Me.btnDetailedDisable.ToolTipText = "This button will set the OPOS DeviceEnabled property to false.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will disable the device and " & _
            "stop acquiring data from the device."
        Me.btnDetailedRelease.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedRelease.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedRelease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedRelease.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedRelease.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedRelease.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedRelease.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedRelease.Image = CType(Resources.GetObject("btnDetailedRelease.Image"), System.Drawing.Image)
        Me.btnDetailedRelease.ImageAlpha = 100
        Me.btnDetailedRelease.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedRelease.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedRelease.ImageScale = True
        Me.btnDetailedRelease.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedRelease.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedRelease.Location = New System.Drawing.Point(116, 60)
        Me.btnDetailedRelease.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.btnDetailedRelease.Name = "btnDetailedRelease"
        Me.btnDetailedRelease.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedRelease.TabIndex = 4
        Me.btnDetailedRelease.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedRelease.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedRelease.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedRelease.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedRelease.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedRelease.TextShow = True
        Me.btnDetailedRelease.TextString = "Release"
        Me.btnDetailedRelease.ToolTipText = "This button will invoke the OPOS Release method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will allow other appl" & _
            "ications to Claim the device."
        Me.btnDetailedClose.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedClose.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedClose.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedClose.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedClose.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedClose.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedClose.Image = CType(Resources.GetObject("btnDetailedClose.Image"), System.Drawing.Image)
        Me.btnDetailedClose.ImageAlpha = 100
        Me.btnDetailedClose.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClose.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedClose.ImageScale = True
        Me.btnDetailedClose.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedClose.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedClose.Location = New System.Drawing.Point(4, 60)
        Me.btnDetailedClose.Margin = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClose.Name = "btnDetailedClose"
        Me.btnDetailedClose.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedClose.TabIndex = 3
        Me.btnDetailedClose.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedClose.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedClose.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedClose.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClose.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedClose.TextShow = True
        Me.btnDetailedClose.TextString = "Close  "
        Me.btnDetailedClose.ToolTipText = "This button will invoke the OPOS Close method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method remove the connection " & _
            "between " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Control Object and the Service Object."
        Me.btnDetailedEnable.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedEnable.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedEnable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedEnable.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedEnable.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedEnable.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedEnable.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedEnable.Image = CType(Resources.GetObject("btnDetailedEnable.Image"), System.Drawing.Image)
        Me.btnDetailedEnable.ImageAlpha = 100
        Me.btnDetailedEnable.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedEnable.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedEnable.ImageScale = True
        Me.btnDetailedEnable.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedEnable.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedEnable.Location = New System.Drawing.Point(228, 4)
        Me.btnDetailedEnable.Margin = New System.Windows.Forms.Padding(5)
        Me.btnDetailedEnable.Name = "btnDetailedEnable"
        Me.btnDetailedEnable.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedEnable.TabIndex = 2
        Me.btnDetailedEnable.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedEnable.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedEnable.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedEnable.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedEnable.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedEnable.TextShow = True
        Me.btnDetailedEnable.TextString = "Enable  "
        Me.btnDetailedEnable.ToolTipText = "This button will set the DeviceEnabled property to true.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will enable the devi" & _
            "ce and allow the service to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "acquire data from the device."
        Me.btnDetailedClaim.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedClaim.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedClaim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedClaim.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedClaim.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedClaim.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedClaim.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedClaim.Image = CType(Resources.GetObject("btnDetailedClaim.Image"), System.Drawing.Image)
        Me.btnDetailedClaim.ImageAlpha = 100
        Me.btnDetailedClaim.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClaim.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedClaim.ImageScale = True
        Me.btnDetailedClaim.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedClaim.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedClaim.Location = New System.Drawing.Point(116, 4)
        Me.btnDetailedClaim.Margin = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClaim.Name = "btnDetailedClaim"
        Me.btnDetailedClaim.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedClaim.TabIndex = 1
        Me.btnDetailedClaim.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedClaim.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedClaim.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedClaim.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedClaim.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedClaim.TextShow = True
        Me.btnDetailedClaim.TextString = "Claim   "
        Me.btnDetailedClaim.ToolTipText = "This button will invoke the OPOS Claim method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will aquire the de" & _
            "vice for exclusive use."
        Me.btnDetailedOpen.BoarderColor = System.Drawing.Color.Black
        Me.btnDetailedOpen.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnDetailedOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailedOpen.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnDetailedOpen.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnDetailedOpen.GradientTopColor = System.Drawing.Color.White
        Me.btnDetailedOpen.HighlightColor = System.Drawing.Color.Blue
        Me.btnDetailedOpen.Image = CType(Resources.GetObject("btnDetailedOpen.Image"), System.Drawing.Image)
        Me.btnDetailedOpen.ImageAlpha = 100
        Me.btnDetailedOpen.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedOpen.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnDetailedOpen.ImageScale = True
        Me.btnDetailedOpen.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnDetailedOpen.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnDetailedOpen.Location = New System.Drawing.Point(4, 4)
        Me.btnDetailedOpen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDetailedOpen.Name = "btnDetailedOpen"
        Me.btnDetailedOpen.Size = New System.Drawing.Size(112, 56)
        Me.btnDetailedOpen.TabIndex = 0
        Me.btnDetailedOpen.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnDetailedOpen.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetailedOpen.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDetailedOpen.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnDetailedOpen.TextPosition = OposAdmin.TextPosition.Right
        Me.btnDetailedOpen.TextShow = True
        Me.btnDetailedOpen.TextString = "Open  "
        Me.btnDetailedOpen.ToolTipText = "This button will invoke the OPOS Open method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This method will establish a link betw" & _
            "een " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Control Object and the Service Object."
        Me.pnlDetailedTest1.Controls.Add(Me.Label10)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedOpen)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedClaim)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedEnable)
        Me.pnlDetailedTest1.Controls.Add(Me.Label2)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedRelease)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedClose)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedDisable)
        Me.pnlDetailedTest1.Controls.Add(Me.Label1)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedDirectIO)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedRetrieveStatistics)
        Me.pnlDetailedTest1.Controls.Add(Me.cmdDetailedClearInput)
        Me.pnlDetailedTest1.Location = New System.Drawing.Point(8, 84)
        Me.pnlDetailedTest1.Name = "pnlDetailedTest1"
        Me.pnlDetailedTest1.Size = New System.Drawing.Size(604, 128)
        Me.pnlDetailedTest1.TabIndex = 160
        Me.pnlDetailedTest1.Visible = False
        Me.Label10.BackColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(8, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(468, 1)
        Me.Label10.TabIndex = 160
        Me.Label2.BackColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(476, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1, 100)
        Me.Label2.TabIndex = 152
        Me.Label1.BackColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(340, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 100)
        Me.Label1.TabIndex = 151
        Me.uxTabPageDeviceInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxTabPageDeviceInfo.Controls.Add(Me.uxGrboxOption_4)
        Me.HelpProvider.SetHelpString(Me.uxTabPageDeviceInfo, "info")
        Me.uxTabPageDeviceInfo.ImageIndex = 5
        Me.uxTabPageDeviceInfo.Location = New System.Drawing.Point(4, 52)
        Me.uxTabPageDeviceInfo.Name = "uxTabPageDeviceInfo"
        Me.uxTabPageDeviceInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider.SetShowHelp(Me.uxTabPageDeviceInfo, True)
        Me.uxTabPageDeviceInfo.Size = New System.Drawing.Size(755, 372)
        Me.uxTabPageDeviceInfo.TabIndex = 4
        Me.uxTabPageDeviceInfo.Tag = "Device Information"
        Me.uxTabPageDeviceInfo.Text = "    Device Information   "
        Me.uxTabPageDeviceInfo.ToolTipText = "info"
        Me.uxTabPageDeviceInfo.UseVisualStyleBackColor = True
        Me.uxGrboxOption_4.BackColor = System.Drawing.SystemColors.Control
        Me.uxGrboxOption_4.Controls.Add(Me.btnUpdateInfo)
        Me.uxGrboxOption_4.Controls.Add(Me.Label7)
        Me.uxGrboxOption_4.Controls.Add(Me.Label6)
        Me.uxGrboxOption_4.Controls.Add(Me.Label5)
        Me.uxGrboxOption_4.Controls.Add(Me.Label4)
        Me.uxGrboxOption_4.Controls.Add(Me.lstInfoDeviceType)
        Me.uxGrboxOption_4.Controls.Add(Me._lstInfoDeviceName_0)
        Me.uxGrboxOption_4.Controls.Add(Me._lstInfoDeviceName_1)
        Me.uxGrboxOption_4.Controls.Add(Me.InfoScale)
        Me.uxGrboxOption_4.Controls.Add(Me.InfoScan)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_4)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_21)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_23)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_24)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_25)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_26)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_27)
        Me.uxGrboxOption_4.Controls.Add(Me._Label_28)
        Me.uxGrboxOption_4.Controls.Add(Me.lblInfoDeviceName)
        Me.uxGrboxOption_4.Controls.Add(Me.lblInfoDeviceDescription)
        Me.uxGrboxOption_4.Controls.Add(Me.lblInfoSOVersion)
        Me.uxGrboxOption_4.Controls.Add(Me.lblInfoSODescription)
        Me.uxGrboxOption_4.Controls.Add(Me.lblInfoCOVersion)
        Me.uxGrboxOption_4.Controls.Add(Me.lblInfoCODescription)
        Me.uxGrboxOption_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxGrboxOption_4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxGrboxOption_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOption.SetIndex(Me.uxGrboxOption_4, CType(4, Short))
        Me.uxGrboxOption_4.Location = New System.Drawing.Point(3, 3)
        Me.uxGrboxOption_4.Name = "uxGrboxOption_4"
        Me.uxGrboxOption_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxGrboxOption_4.Size = New System.Drawing.Size(747, 364)
        Me.uxGrboxOption_4.TabIndex = 107
        Me.uxGrboxOption_4.TabStop = False
        Me.uxGrboxOption_4.Text = "Device Information"
        Me.btnUpdateInfo.BoarderColor = System.Drawing.Color.Black
        Me.btnUpdateInfo.ContentPadding = New System.Windows.Forms.Padding(4)
        Me.btnUpdateInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateInfo.GradientBottomColor = System.Drawing.Color.LightGray
        Me.btnUpdateInfo.GradientMiddleColor = System.Drawing.Color.DarkGray
        Me.btnUpdateInfo.GradientTopColor = System.Drawing.Color.White
        Me.btnUpdateInfo.HighlightColor = System.Drawing.Color.Blue
        Me.btnUpdateInfo.Image = CType(Resources.GetObject("btnUpdateInfo.Image"), System.Drawing.Image)
        Me.btnUpdateInfo.ImageAlpha = 100
        Me.btnUpdateInfo.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.btnUpdateInfo.ImagePosition = OposAdmin.ImagePosition.Left
        Me.btnUpdateInfo.ImageScale = True
        Me.btnUpdateInfo.ImageScaleSize = New System.Drawing.Size(90, 90)
        Me.btnUpdateInfo.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnUpdateInfo.Location = New System.Drawing.Point(360, 24)
        Me.btnUpdateInfo.Margin = New System.Windows.Forms.Padding(14, 9, 14, 9)
        Me.btnUpdateInfo.Name = "btnUpdateInfo"
        Me.btnUpdateInfo.Size = New System.Drawing.Size(132, 56)
        Me.btnUpdateInfo.TabIndex = 159
        Me.btnUpdateInfo.TextAlignment = OposAdmin.TextPosition.Center
        Me.btnUpdateInfo.TextFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateInfo.TextForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUpdateInfo.TextPadding = New System.Windows.Forms.Padding(5)
        Me.btnUpdateInfo.TextPosition = OposAdmin.TextPosition.Right
        Me.btnUpdateInfo.TextShow = True
        Me.btnUpdateInfo.TextString = "Update Information"
        Me.btnUpdateInfo.ToolTipText = "Update Device Information based on " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selected Device Profile. Note that all" & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "running test must be closed prior to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "requesting Device Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label7.BackColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(5, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(738, 1)
        Me.Label7.TabIndex = 158
        Me.Label6.BackColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(5, 316)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(738, 1)
        Me.Label6.TabIndex = 157
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(5, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(738, 1)
        Me.Label5.TabIndex = 156
        Me.Label4.BackColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(5, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(738, 1)
        Me.Label4.TabIndex = 155
        Me._lstInfoDeviceName_1.BackColor = System.Drawing.SystemColors.Window
        Me._lstInfoDeviceName_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lstInfoDeviceName_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._lstInfoDeviceName_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lstInfoDeviceName_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstInfoDeviceName.SetIndex(Me._lstInfoDeviceName_1, CType(1, Short))
        Me._lstInfoDeviceName_1.Location = New System.Drawing.Point(152, 56)
        Me._lstInfoDeviceName_1.Name = "_lstInfoDeviceName_1"
        Me._lstInfoDeviceName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lstInfoDeviceName_1.Size = New System.Drawing.Size(204, 24)
        Me._lstInfoDeviceName_1.TabIndex = 108
        Me.InfoScale.Enabled = True
        Me.InfoScale.Location = New System.Drawing.Point(712, 300)
        Me.InfoScale.Name = "InfoScale"
        Me.InfoScale.OcxState = CType(Resources.GetObject("InfoScale.OcxState"), System.Windows.Forms.AxHost.State)
        Me.InfoScale.Size = New System.Drawing.Size(192, 192)
        Me.InfoScale.TabIndex = 111
        Me.InfoScale.Visible = False
        Me.InfoScan.Enabled = True
        Me.InfoScan.Location = New System.Drawing.Point(668, 300)
        Me.InfoScan.Name = "InfoScan"
        Me.InfoScan.OcxState = CType(Resources.GetObject("InfoScan.OcxState"), System.Windows.Forms.AxHost.State)
        Me.InfoScan.Size = New System.Drawing.Size(192, 192)
        Me.InfoScan.TabIndex = 112
        Me.InfoScan.Visible = False
        Me._Label_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_4, CType(4, Short))
        Me._Label_4.Location = New System.Drawing.Point(8, 26)
        Me._Label_4.Name = "_Label_4"
        Me._Label_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_4.Size = New System.Drawing.Size(136, 20)
        Me._Label_4.TabIndex = 124
        Me._Label_4.Tag = "Device Class"
        Me._Label_4.Text = "Device Class:"
        Me._Label_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_21.BackColor = System.Drawing.SystemColors.Control
        Me._Label_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_21, CType(21, Short))
        Me._Label_21.Location = New System.Drawing.Point(8, 58)
        Me._Label_21.Name = "_Label_21"
        Me._Label_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_21.Size = New System.Drawing.Size(136, 20)
        Me._Label_21.TabIndex = 123
        Me._Label_21.Tag = "Profile Name"
        Me._Label_21.Text = "Profile Name:"
        Me._Label_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_23.BackColor = System.Drawing.SystemColors.Control
        Me._Label_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_23, CType(23, Short))
        Me._Label_23.Location = New System.Drawing.Point(8, 96)
        Me._Label_23.Name = "_Label_23"
        Me._Label_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_23.Size = New System.Drawing.Size(136, 20)
        Me._Label_23.TabIndex = 122
        Me._Label_23.Tag = "Device Name"
        Me._Label_23.Text = "Device Name:"
        Me._Label_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_24.BackColor = System.Drawing.SystemColors.Control
        Me._Label_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_24, CType(24, Short))
        Me._Label_24.Location = New System.Drawing.Point(8, 132)
        Me._Label_24.Name = "_Label_24"
        Me._Label_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_24.Size = New System.Drawing.Size(136, 20)
        Me._Label_24.TabIndex = 121
        Me._Label_24.Tag = "Device Description"
        Me._Label_24.Text = "Device Description:"
        Me._Label_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_25.BackColor = System.Drawing.SystemColors.Control
        Me._Label_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_25, CType(25, Short))
        Me._Label_25.Location = New System.Drawing.Point(8, 168)
        Me._Label_25.Name = "_Label_25"
        Me._Label_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_25.Size = New System.Drawing.Size(136, 32)
        Me._Label_25.TabIndex = 120
        Me._Label_25.Tag = "Service Object Version"
        Me._Label_25.Text = "Service Object Version:"
        Me._Label_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_26.BackColor = System.Drawing.SystemColors.Control
        Me._Label_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_26, CType(26, Short))
        Me._Label_26.Location = New System.Drawing.Point(8, 204)
        Me._Label_26.Name = "_Label_26"
        Me._Label_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_26.Size = New System.Drawing.Size(136, 32)
        Me._Label_26.TabIndex = 119
        Me._Label_26.Tag = "Service Object Description"
        Me._Label_26.Text = "Service Object Description:"
        Me._Label_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_27.BackColor = System.Drawing.SystemColors.Control
        Me._Label_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_27, CType(27, Short))
        Me._Label_27.Location = New System.Drawing.Point(8, 244)
        Me._Label_27.Name = "_Label_27"
        Me._Label_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_27.Size = New System.Drawing.Size(136, 32)
        Me._Label_27.TabIndex = 118
        Me._Label_27.Tag = "Control Object Version"
        Me._Label_27.Text = "Control Object Version:"
        Me._Label_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label_28.BackColor = System.Drawing.SystemColors.Control
        Me._Label_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_28, CType(28, Short))
        Me._Label_28.Location = New System.Drawing.Point(8, 280)
        Me._Label_28.Name = "_Label_28"
        Me._Label_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_28.Size = New System.Drawing.Size(136, 32)
        Me._Label_28.TabIndex = 117
        Me._Label_28.Tag = "Control Object Description"
        Me._Label_28.Text = "Control Object Description:"
        Me._Label_28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoDeviceName.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfoDeviceName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoDeviceName.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoDeviceName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblInfoDeviceName.Location = New System.Drawing.Point(156, 92)
        Me.lblInfoDeviceName.Name = "lblInfoDeviceName"
        Me.lblInfoDeviceName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfoDeviceName.Size = New System.Drawing.Size(588, 32)
        Me.lblInfoDeviceName.TabIndex = 116
        Me.lblInfoDeviceName.Tag = "Device Name"
        Me.lblInfoDeviceName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoDeviceDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfoDeviceDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoDeviceDescription.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoDeviceDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblInfoDeviceDescription.Location = New System.Drawing.Point(156, 128)
        Me.lblInfoDeviceDescription.Name = "lblInfoDeviceDescription"
        Me.lblInfoDeviceDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfoDeviceDescription.Size = New System.Drawing.Size(588, 32)
        Me.lblInfoDeviceDescription.TabIndex = 115
        Me.lblInfoDeviceDescription.Tag = "Device Description"
        Me.lblInfoDeviceDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoSOVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfoSOVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoSOVersion.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoSOVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblInfoSOVersion.Location = New System.Drawing.Point(156, 168)
        Me.lblInfoSOVersion.Name = "lblInfoSOVersion"
        Me.lblInfoSOVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfoSOVersion.Size = New System.Drawing.Size(588, 32)
        Me.lblInfoSOVersion.TabIndex = 114
        Me.lblInfoSOVersion.Tag = "Service Object Version"
        Me.lblInfoSOVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoSODescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfoSODescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoSODescription.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoSODescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblInfoSODescription.Location = New System.Drawing.Point(156, 204)
        Me.lblInfoSODescription.Name = "lblInfoSODescription"
        Me.lblInfoSODescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfoSODescription.Size = New System.Drawing.Size(588, 32)
        Me.lblInfoSODescription.TabIndex = 113
        Me.lblInfoSODescription.Tag = "Service Object Description"
        Me.lblInfoSODescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoCOVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfoCOVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoCOVersion.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoCOVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblInfoCOVersion.Location = New System.Drawing.Point(156, 244)
        Me.lblInfoCOVersion.Name = "lblInfoCOVersion"
        Me.lblInfoCOVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfoCOVersion.Size = New System.Drawing.Size(588, 32)
        Me.lblInfoCOVersion.TabIndex = 112
        Me.lblInfoCOVersion.Tag = "Control Object Version"
        Me.lblInfoCOVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoCODescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfoCODescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoCODescription.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoCODescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.lblInfoCODescription.Location = New System.Drawing.Point(156, 280)
        Me.lblInfoCODescription.Name = "lblInfoCODescription"
        Me.lblInfoCODescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfoCODescription.Size = New System.Drawing.Size(588, 32)
        Me.lblInfoCODescription.TabIndex = 111
        Me.lblInfoCODescription.Tag = "Control Object Description"
        Me.lblInfoCODescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxImageList.ImageStream = CType(Resources.GetObject("uxImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.uxImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.uxImageList.Images.SetKeyName(0, "Honeywell.ico")
        Me.uxImageList.Images.SetKeyName(1, "New.ico")
        Me.uxImageList.Images.SetKeyName(2, "Open.ico")
        Me.uxImageList.Images.SetKeyName(3, "Simple.ico")
        Me.uxImageList.Images.SetKeyName(4, "Detailed.ico")
        Me.uxImageList.Images.SetKeyName(5, "Info.ico")
        Me.uxCompanyLogo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.uxCompanyLogo.BackColorBoarder = System.Drawing.Color.White
        Me.uxCompanyLogo.BackColorMiddle = System.Drawing.Color.White
        Me.uxCompanyLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxCompanyLogo.Company = "Honeywell"
        Me.uxCompanyLogo.ForeColorText = System.Drawing.Color.Red
        Me.HelpProvider.SetHelpString(Me.uxCompanyLogo, "Honeywell company logo.")
        Me.uxCompanyLogo.Location = New System.Drawing.Point(540, 465)
        Me.uxCompanyLogo.Name = "uxCompanyLogo"
        Me.HelpProvider.SetShowHelp(Me.uxCompanyLogo, True)
        Me.uxCompanyLogo.Size = New System.Drawing.Size(223, 70)
        Me.uxCompanyLogo.TabIndex = 154
        Me.uxToolTip.SetToolTip(Me.uxCompanyLogo, "Honeywell company logo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to open support website." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.uxCompanyLogo.ToolTipText = "Honeywell company logo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to open support website."
        Me.lstLogLevel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.lstLogLevel.BackColor = System.Drawing.SystemColors.Window
        Me.lstLogLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstLogLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstLogLevel.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.lstLogLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider.SetHelpString(Me.lstLogLevel, "Select the amount of data ")
        Me.lstLogLevel.Items.AddRange(New Object() {"None", "Errors", "Warnings", "Information", "Function Trace", "Function Data"})
        Me.lstLogLevel.Location = New System.Drawing.Point(138, 462)
        Me.lstLogLevel.Name = "lstLogLevel"
        Me.lstLogLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpProvider.SetShowHelp(Me.lstLogLevel, True)
        Me.lstLogLevel.Size = New System.Drawing.Size(148, 24)
        Me.lstLogLevel.TabIndex = 146
        Me.lstLogLevel.Tag = "Logging Level"
        Me.uxToolTip.SetToolTip(Me.lstLogLevel, "Select the amount of data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to be logged by the OPOS driver" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.lstLogLevel.Visible = False
        Me.tmrWizard.Interval = 1
        Me.tmrSimpleScale.Interval = 350
        Me.tmrDetailedPollScanner.Interval = 250
        Me.tmrDetailScale.Interval = 350
        Me.lblLogLevel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.lblLogLevel.BackColor = System.Drawing.SystemColors.Control
        Me.lblLogLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLogLevel.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.lblLogLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLogLevel.Location = New System.Drawing.Point(12, 469)
        Me.lblLogLevel.Name = "lblLogLevel"
        Me.lblLogLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLogLevel.Size = New System.Drawing.Size(120, 17)
        Me.lblLogLevel.TabIndex = 147
        Me.lblLogLevel.Tag = "Logging Level"
        Me.lblLogLevel.Text = "&Logging Level:"
        Me.lblLogLevel.Visible = False
        Me.LineBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LineBottom.Location = New System.Drawing.Point(0, 0)
        Me.LineBottom.Name = "LineBottom"
        Me.LineBottom.Size = New System.Drawing.Size(774, 1)
        Me.LineBottom.TabIndex = 148

    End Sub
#End Region 
End Class
