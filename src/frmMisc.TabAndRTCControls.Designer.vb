Partial Class frmMisc
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Friend WithEvents SSTabMisc As System.Windows.Forms.TabControl
	Friend WithEvents TabRTC As System.Windows.Forms.TabPage
	Friend WithEvents TabAlias As System.Windows.Forms.TabPage
	Friend WithEvents TabAbout As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdControllerSyncRTC As System.Windows.Forms.Button
    Friend WithEvents cboControllerRTCMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboControllerRTCDay As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
	Friend WithEvents cmdControllerUpdateRTC As System.Windows.Forms.Button
	Friend WithEvents cmdControllerRestoreRTC As System.Windows.Forms.Button
	Friend WithEvents cboControllerRTCYear As System.Windows.Forms.ComboBox
	Friend WithEvents Label112 As System.Windows.Forms.Label
	Friend WithEvents Label113 As System.Windows.Forms.Label
	Friend WithEvents Label114 As System.Windows.Forms.Label
	Friend WithEvents txtControllerRTCSec As System.Windows.Forms.TextBox
	Friend WithEvents txtControllerRTCMin As System.Windows.Forms.TextBox
	Friend WithEvents txtControllerRTCHour As System.Windows.Forms.TextBox
	Friend WithEvents SSTabAlias As System.Windows.Forms.TabControl
	Friend WithEvents TabDI As System.Windows.Forms.TabPage
	Friend WithEvents txtDI0 As System.Windows.Forms.TextBox
	Friend WithEvents lblDI7 As System.Windows.Forms.Label
	Friend WithEvents lblDI6 As System.Windows.Forms.Label
	Friend WithEvents lblDI5 As System.Windows.Forms.Label
	Friend WithEvents lblDI4 As System.Windows.Forms.Label
	Friend WithEvents lblDI3 As System.Windows.Forms.Label
	Friend WithEvents lblDI2 As System.Windows.Forms.Label
	Friend WithEvents lblDI1 As System.Windows.Forms.Label
	Friend WithEvents lblDI0 As System.Windows.Forms.Label
	Friend WithEvents TabDQ As System.Windows.Forms.TabPage
	Friend WithEvents txtDI15 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI14 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI13 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI12 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI11 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI10 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI9 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI8 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI7 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI6 As System.Windows.Forms.TextBox
	Friend WithEvents txtDI5 As System.Windows.Forms.TextBox
#End Region 
End Class
