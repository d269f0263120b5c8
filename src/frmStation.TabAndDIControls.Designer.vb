Partial Class frmStation
    Inherits System.Windows.Forms.Form

    Friend WithEvents SSTabStation As System.Windows.Forms.TabControl
    Friend WithEvents TabDI As System.Windows.Forms.TabPage
    Friend WithEvents TabDQ As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabAI As System.Windows.Forms.TabPage
    Friend WithEvents TabAQ As System.Windows.Forms.TabPage
    Friend WithEvents TimerPolling As System.Windows.Forms.Timer
    Friend WithEvents grpDI As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDI0 As System.Windows.Forms.Button
    Friend WithEvents cmdDI1 As System.Windows.Forms.Button
    Friend WithEvents cmdDI2 As System.Windows.Forms.Button
    Friend WithEvents cmdDI3 As System.Windows.Forms.Button
    Friend WithEvents cmdDI4 As System.Windows.Forms.Button
    Friend WithEvents cmdDI5 As System.Windows.Forms.Button
    Friend WithEvents cmdDI6 As System.Windows.Forms.Button
    Friend WithEvents cmdDI7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDI8 As System.Windows.Forms.Button
    Friend WithEvents cmdDI9 As System.Windows.Forms.Button
    Friend WithEvents cmdDI10 As System.Windows.Forms.Button
    Friend WithEvents cmdDI11 As System.Windows.Forms.Button
    Friend WithEvents cmdDI12 As System.Windows.Forms.Button
    Friend WithEvents cmdDI13 As System.Windows.Forms.Button
    Friend WithEvents cmdDI14 As System.Windows.Forms.Button
    Friend WithEvents cmdDI15 As System.Windows.Forms.Button
    Friend WithEvents lblDI0 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDI31 As System.Windows.Forms.Button
    Friend WithEvents cmdDI30 As System.Windows.Forms.Button
    Friend WithEvents cmdDI29 As System.Windows.Forms.Button
    Friend WithEvents cmdDI28 As System.Windows.Forms.Button
    Friend WithEvents cmdDI27 As System.Windows.Forms.Button
    Friend WithEvents cmdDI26 As System.Windows.Forms.Button
    Friend WithEvents cmdDI25 As System.Windows.Forms.Button
    Friend WithEvents cmdDI24 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDI23 As System.Windows.Forms.Button
    Friend WithEvents cmdDI22 As System.Windows.Forms.Button
    Friend WithEvents cmdDI21 As System.Windows.Forms.Button
    Friend WithEvents cmdDI20 As System.Windows.Forms.Button
    Friend WithEvents cmdDI19 As System.Windows.Forms.Button
    Friend WithEvents cmdDI18 As System.Windows.Forms.Button
    Friend WithEvents cmdDI17 As System.Windows.Forms.Button
    Friend WithEvents cmdDI16 As System.Windows.Forms.Button
    Friend WithEvents lblDI7 As System.Windows.Forms.Label
    Friend WithEvents lblDI6 As System.Windows.Forms.Label
    Friend WithEvents lblDI5 As System.Windows.Forms.Label
    Friend WithEvents lblDI4 As System.Windows.Forms.Label
    Friend WithEvents lblDI3 As System.Windows.Forms.Label
    Friend WithEvents lblDI2 As System.Windows.Forms.Label
    Friend WithEvents lblDI1 As System.Windows.Forms.Label
    Friend WithEvents lblDI23 As System.Windows.Forms.Label

End Class
