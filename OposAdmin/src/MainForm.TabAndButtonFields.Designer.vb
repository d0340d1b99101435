Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code " 
    Friend WithEvents uxTabControl As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageNewProfile As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageModifyProfile As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageSimpleTest As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageDetailedTest As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageDeviceInfo As System.Windows.Forms.TabPage
    Friend WithEvents uxImageList As System.Windows.Forms.ImageList
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents mnuHelpSearch As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cmdExistingSave As System.Windows.Forms.Button
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TmColorWithAlpha1 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha2 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha3 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha4 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha5 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha6 As OposAdmin.TmColorWithAlpha
    Friend WithEvents TmColorWithAlpha7 As OposAdmin.TmColorWithAlpha
    Friend WithEvents uxCompanyLogo As OposAdmin.TmLogoControl
    Friend WithEvents pnlProfileControlsNew As System.Windows.Forms.Panel
    Friend WithEvents pnlProfileControlsOld As System.Windows.Forms.Panel
    Friend WithEvents btnSaveNewProfile As OposAdmin.TmGradientButton
    Friend WithEvents btnClearProfile As OposAdmin.TmGradientButton
    Friend WithEvents btnNewProgram As OposAdmin.TmGradientButton
    Friend WithEvents pnlProfileModControlsNew As System.Windows.Forms.Panel
    Friend WithEvents btnExistingSave As OposAdmin.TmGradientButton
    Friend WithEvents btnExistingDelete As OposAdmin.TmGradientButton
    Friend WithEvents btnExistingProgram As OposAdmin.TmGradientButton
    Friend WithEvents pnlProfileModControlsOld As System.Windows.Forms.Panel
    Friend WithEvents btnStopSimpleScale As OposAdmin.TmGradientButton
    Friend WithEvents btnStartSimpleScale As OposAdmin.TmGradientButton
    Friend WithEvents btnStopSimpleScanner As OposAdmin.TmGradientButton
    Friend WithEvents btnStartSimpleScanner As OposAdmin.TmGradientButton
    Friend WithEvents pnlScaleSimpleTest1 As System.Windows.Forms.Panel
    Friend WithEvents pnlScaleSimpleTest2 As System.Windows.Forms.Panel
    Friend WithEvents pnlScannerSimpleTest1 As System.Windows.Forms.Panel
    Friend WithEvents pnlScannerSimpleTest2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDetailedTest2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDetailedTest1 As System.Windows.Forms.Panel
    Friend WithEvents btnDetailedEnable As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedClaim As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedOpen As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedRetrieveStatistics As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedClearInput As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedDisable As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedRelease As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedClose As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedDirectIO As OposAdmin.TmGradientButton
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnlDetailedTest3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDetailedTest4 As System.Windows.Forms.Panel
    Friend WithEvents btnDetailedScaleWeight As OposAdmin.TmGradientButton
    Friend WithEvents btnDetailedZeroScale As OposAdmin.TmGradientButton
    Friend WithEvents btnUpdateInfo As OposAdmin.TmGradientButton
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mnuUserGuide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents DetailScale As AxOposScale_1_9_Lib.AxOPOSScale
#End Region

End Class
