Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMenuAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'LineTop
        '
        Me.LineTop.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LineTop.BackColor = System.Drawing.Color.White
        Me.LineTop.Location = New System.Drawing.Point(0, 1)
        Me.LineTop.Name = "LineTop"
        Me.LineTop.Size = New System.Drawing.Size(774, 1)
        Me.LineTop.TabIndex = 149
        Me.LineTop.Visible = False
        '
        'uxMainMenu
        '
        Me.uxMainMenu.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.uxMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTest, Me.ToolsToolStripMenuItem, Me.mnuHelp})
        Me.uxMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.uxMainMenu.Name = "uxMainMenu"
        Me.uxMainMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxMainMenu.Size = New System.Drawing.Size(768, 24)
        Me.uxMainMenu.TabIndex = 150
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileOpen, Me.mnuSep3, Me.mnuFileWizard, Me.mnuSep4, Me.mnuGlobalConfig, Me.mnuSep2, Me.mnuFileQuit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Image = CType(resources.GetObject("mnuFileNew.Image"), System.Drawing.Image)
        Me.mnuFileNew.Name = "mnuFileNew"
        Me.mnuFileNew.Size = New System.Drawing.Size(179, 30)
        Me.mnuFileNew.Text = "New Profile"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Image = CType(resources.GetObject("mnuFileOpen.Image"), System.Drawing.Image)
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.Size = New System.Drawing.Size(179, 30)
        Me.mnuFileOpen.Text = "Modify Profile"
        '
        'mnuSep3
        '
        Me.mnuSep3.Name = "mnuSep3"
        Me.mnuSep3.Size = New System.Drawing.Size(176, 6)
        '
        'mnuFileWizard
        '
        Me.mnuFileWizard.Image = CType(resources.GetObject("mnuFileWizard.Image"), System.Drawing.Image)
        Me.mnuFileWizard.Name = "mnuFileWizard"
        Me.mnuFileWizard.Size = New System.Drawing.Size(179, 30)
        Me.mnuFileWizard.Text = "Profile Wizard"
        '
        'mnuSep4
        '
        Me.mnuSep4.Name = "mnuSep4"
        Me.mnuSep4.Size = New System.Drawing.Size(176, 6)
        '
        'mnuGlobalConfig
        '
        Me.mnuGlobalConfig.Image = CType(resources.GetObject("mnuGlobalConfig.Image"), System.Drawing.Image)
        Me.mnuGlobalConfig.Name = "mnuGlobalConfig"
        Me.mnuGlobalConfig.Size = New System.Drawing.Size(179, 30)
        Me.mnuGlobalConfig.Text = "&Global Configuration"
        '
        'mnuSep2
        '
        Me.mnuSep2.Name = "mnuSep2"
        Me.mnuSep2.Size = New System.Drawing.Size(176, 6)
        '
        'mnuFileQuit
        '
        Me.mnuFileQuit.Image = CType(resources.GetObject("mnuFileQuit.Image"), System.Drawing.Image)
        Me.mnuFileQuit.Name = "mnuFileQuit"
        Me.mnuFileQuit.Size = New System.Drawing.Size(179, 30)
        Me.mnuFileQuit.Text = "Quit"
        '
        'mnuTest
        '
        Me.mnuTest.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTestSimple, Me.mnuTestDetailed, Me.ToolStripSeparator1, Me.mnuTestInfo})
        Me.mnuTest.Name = "mnuTest"
        Me.mnuTest.Size = New System.Drawing.Size(51, 20)
        Me.mnuTest.Text = "&Device"
        '
        'mnuTestSimple
        '
        Me.mnuTestSimple.Image = CType(resources.GetObject("mnuTestSimple.Image"), System.Drawing.Image)
        Me.mnuTestSimple.Name = "mnuTestSimple"
        Me.mnuTestSimple.Size = New System.Drawing.Size(145, 30)
        Me.mnuTestSimple.Text = "Simple Test"
        '
        'mnuTestDetailed
        '
        Me.mnuTestDetailed.Image = CType(resources.GetObject("mnuTestDetailed.Image"), System.Drawing.Image)
        Me.mnuTestDetailed.Name = "mnuTestDetailed"
        Me.mnuTestDetailed.Size = New System.Drawing.Size(145, 30)
        Me.mnuTestDetailed.Text = "Detailed Test"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(142, 6)
        '
        'mnuTestInfo
        '
        Me.mnuTestInfo.Image = CType(resources.GetObject("mnuTestInfo.Image"), System.Drawing.Image)
        Me.mnuTestInfo.Name = "mnuTestInfo"
        Me.mnuTestInfo.Size = New System.Drawing.Size(145, 30)
        Me.mnuTestInfo.Text = "Information"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChkCtrlCharMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ChkCtrlCharMenuItem
        '
        Me.ChkCtrlCharMenuItem.CheckOnClick = True
        Me.ChkCtrlCharMenuItem.Name = "ChkCtrlCharMenuItem"
        Me.ChkCtrlCharMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ChkCtrlCharMenuItem.Text = "Allow Control Characters in Bar Code"
        Me.ChkCtrlCharMenuItem.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ChkCtrlCharMenuItem.ToolTipText = "This option requires custom scanner firmware that allows control characters to be" & _
            " part of a barcode."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuHelpIndex, Me.mnuHelpSearch, Me.mnuSep1, Me.mnuUserGuide, Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Image = CType(resources.GetObject("mnuHelpContents.Image"), System.Drawing.Image)
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.Size = New System.Drawing.Size(134, 30)
        Me.mnuHelpContents.Text = "Contents"
        '
        'mnuHelpIndex
        '
        Me.mnuHelpIndex.Image = CType(resources.GetObject("mnuHelpIndex.Image"), System.Drawing.Image)
        Me.mnuHelpIndex.Name = "mnuHelpIndex"
        Me.mnuHelpIndex.Size = New System.Drawing.Size(134, 30)
        Me.mnuHelpIndex.Text = "Index"
        '
        'mnuHelpSearch
        '
        Me.mnuHelpSearch.Image = CType(resources.GetObject("mnuHelpSearch.Image"), System.Drawing.Image)
        Me.mnuHelpSearch.Name = "mnuHelpSearch"
        Me.mnuHelpSearch.Size = New System.Drawing.Size(134, 30)
        Me.mnuHelpSearch.Text = "Search"
        '
        'mnuSep1
        '
        Me.mnuSep1.Name = "mnuSep1"
        Me.mnuSep1.Size = New System.Drawing.Size(131, 6)
        '
        'mnuUserGuide
        '
        Me.mnuUserGuide.Image = CType(resources.GetObject("mnuUserGuide.Image"), System.Drawing.Image)
        Me.mnuUserGuide.Name = "mnuUserGuide"
        Me.mnuUserGuide.Size = New System.Drawing.Size(134, 30)
        Me.mnuUserGuide.Text = "User Guide"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Image = CType(resources.GetObject("mnuHelpAbout.Image"), System.Drawing.Image)
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(134, 30)
        Me.mnuHelpAbout.Text = "About"
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = ".\OposAdmin.chm"
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(768, 568)
        Me.Controls.Add(Me.uxCompanyLogo)
        Me.Controls.Add(Me.uxTabControl)
        Me.Controls.Add(Me.lstLogLevel)
        Me.Controls.Add(Me.lblLogLevel)
        Me.Controls.Add(Me.LineBottom)
        Me.Controls.Add(Me.LineTop)
        Me.Controls.Add(Me.uxMainMenu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 48)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "MetrOPOS ™ 2"
        Me.uxTabControl.ResumeLayout(False)
        Me.uxTabPageNewProfile.ResumeLayout(False)
        Me.uxGrboxOption_0.ResumeLayout(False)
        Me.uxGrboxOption_0.PerformLayout()
        Me.pnlProfileControlsNew.ResumeLayout(False)
        CType(Me.imgNewModelPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me._fraNewDeviceType_1.ResumeLayout(False)
        Me._fraNewDeviceType_0.ResumeLayout(False)
        Me.pnlProfileControlsOld.ResumeLayout(False)
        Me.uxTabPageModifyProfile.ResumeLayout(False)
        Me.uxGrboxOption_1.ResumeLayout(False)
        CType(Me.imgExistingModelPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me._fraExistingDeviceInfo_0.ResumeLayout(False)
        Me._fraExistingDeviceInfo_1.ResumeLayout(False)
        Me.pnlProfileModControlsNew.ResumeLayout(False)
        Me.pnlProfileModControlsOld.ResumeLayout(False)
        Me.uxTabPageSimpleTest.ResumeLayout(False)
        Me.uxGrboxOption_2.ResumeLayout(False)
        CType(Me.SimpleScan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScannerSimpleTest1.ResumeLayout(False)
        Me.pnlScannerSimpleTest2.ResumeLayout(False)
        Me.pnlScaleSimpleTest1.ResumeLayout(False)
        Me.pnlScaleSimpleTest2.ResumeLayout(False)
        Me.uxTabPageDetailedTest.ResumeLayout(False)
        Me.uxGrboxOption_3.ResumeLayout(False)
        Me._fraDetailedDeviceSpecific_1.ResumeLayout(False)
        Me._fraDetailedDeviceSpecific_1.PerformLayout()
        CType(Me.DetailScan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetailedTest4.ResumeLayout(False)
        CType(Me.DetailScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetailedTest3.ResumeLayout(False)
        Me._fraDetailedDeviceSpecific_0.ResumeLayout(False)
        Me.pnlDetailedTest2.ResumeLayout(False)
        Me.pnlDetailedTest1.ResumeLayout(False)
        Me.uxTabPageDeviceInfo.ResumeLayout(False)
        Me.uxGrboxOption_4.ResumeLayout(False)
        CType(Me.InfoScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoScan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDetailedDeviceSpecific, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraExistingDeviceInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNewDeviceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDetailedDeviceName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstExistingDeviceName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstExistingScaleDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstExistingScaleWeightUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstInfoDeviceName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstNewScaleDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstNewScaleWeightUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSimpleDeviceName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxMainMenu.ResumeLayout(False)
        Me.uxMainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
