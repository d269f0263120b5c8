Partial Class frmStation
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDQ0 As System.Windows.Forms.Label
    Friend WithEvents cmdDQ0 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ1 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ2 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ3 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ4 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ5 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ6 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ7 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAI7 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtAI6 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtAI5 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtAI4 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtAI3 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtAI2 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtAI1 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtAI0 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblAI7 As System.Windows.Forms.Label
    Friend WithEvents lblAI6 As System.Windows.Forms.Label
    Friend WithEvents lblAI5 As System.Windows.Forms.Label
    Friend WithEvents lblAI4 As System.Windows.Forms.Label
    Friend WithEvents lblAI3 As System.Windows.Forms.Label
    Friend WithEvents lblAI2 As System.Windows.Forms.Label
    Friend WithEvents lblAI1 As System.Windows.Forms.Label
    Friend WithEvents lblAI0 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAQ3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAQ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAQ1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAQ0 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lblAQ3 As System.Windows.Forms.Label
    Friend WithEvents lblAQ2 As System.Windows.Forms.Label
    Friend WithEvents lblAQ1 As System.Windows.Forms.Label
    Friend WithEvents lblAQ0 As System.Windows.Forms.Label

End Class
