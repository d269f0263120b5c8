Partial Class frmMisc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMisc))
    Me.SSTabMisc = New System.Windows.Forms.TabControl()
    Me.TabRTC = New System.Windows.Forms.TabPage()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.cmdControllerSyncRTC = New System.Windows.Forms.Button()
    Me.cboControllerRTCMonth = New System.Windows.Forms.ComboBox()
    Me.cboControllerRTCDay = New System.Windows.Forms.ComboBox()
    Me.Label118 = New System.Windows.Forms.Label()
    Me.Label117 = New System.Windows.Forms.Label()
    Me.Label116 = New System.Windows.Forms.Label()
    Me.cmdControllerUpdateRTC = New System.Windows.Forms.Button()
    Me.cmdControllerRestoreRTC = New System.Windows.Forms.Button()
    Me.cboControllerRTCYear = New System.Windows.Forms.ComboBox()
    Me.Label112 = New System.Windows.Forms.Label()
    Me.Label113 = New System.Windows.Forms.Label()
    Me.Label114 = New System.Windows.Forms.Label()
    Me.txtControllerRTCSec = New System.Windows.Forms.TextBox()
    Me.txtControllerRTCMin = New System.Windows.Forms.TextBox()
    Me.txtControllerRTCHour = New System.Windows.Forms.TextBox()
    Me.TabAlias = New System.Windows.Forms.TabPage()
    Me.SSTabAlias = New System.Windows.Forms.TabControl()
    Me.TabDI = New System.Windows.Forms.TabPage()
    Me.txtDI31 = New System.Windows.Forms.TextBox()
    Me.txtDI30 = New System.Windows.Forms.TextBox()
    Me.txtDI29 = New System.Windows.Forms.TextBox()
    Me.txtDI28 = New System.Windows.Forms.TextBox()
    Me.txtDI27 = New System.Windows.Forms.TextBox()
    Me.txtDI26 = New System.Windows.Forms.TextBox()
    Me.txtDI25 = New System.Windows.Forms.TextBox()
    Me.txtDI24 = New System.Windows.Forms.TextBox()
    Me.txtDI23 = New System.Windows.Forms.TextBox()
    Me.txtDI22 = New System.Windows.Forms.TextBox()
    Me.txtDI21 = New System.Windows.Forms.TextBox()
    Me.txtDI20 = New System.Windows.Forms.TextBox()
    Me.txtDI19 = New System.Windows.Forms.TextBox()
    Me.txtDI18 = New System.Windows.Forms.TextBox()
    Me.txtDI17 = New System.Windows.Forms.TextBox()
    Me.lblDI31 = New System.Windows.Forms.Label()
    Me.lblDI30 = New System.Windows.Forms.Label()
    Me.lblDI29 = New System.Windows.Forms.Label()
    Me.lblDI28 = New System.Windows.Forms.Label()
    Me.lblDI27 = New System.Windows.Forms.Label()
    Me.lblDI26 = New System.Windows.Forms.Label()
    Me.lblDI25 = New System.Windows.Forms.Label()
    Me.lblDI24 = New System.Windows.Forms.Label()
    Me.lblDI23 = New System.Windows.Forms.Label()
    Me.lblDI22 = New System.Windows.Forms.Label()
    Me.lblDI21 = New System.Windows.Forms.Label()
    Me.lblDI20 = New System.Windows.Forms.Label()
    Me.lblDI19 = New System.Windows.Forms.Label()
    Me.lblDI18 = New System.Windows.Forms.Label()
    Me.lblDI17 = New System.Windows.Forms.Label()
    Me.lblDI16 = New System.Windows.Forms.Label()
    Me.txtDI15 = New System.Windows.Forms.TextBox()
    Me.txtDI14 = New System.Windows.Forms.TextBox()
    Me.txtDI13 = New System.Windows.Forms.TextBox()
    Me.txtDI12 = New System.Windows.Forms.TextBox()
    Me.txtDI11 = New System.Windows.Forms.TextBox()
    Me.txtDI10 = New System.Windows.Forms.TextBox()
    Me.txtDI9 = New System.Windows.Forms.TextBox()
    Me.txtDI8 = New System.Windows.Forms.TextBox()
    Me.txtDI7 = New System.Windows.Forms.TextBox()
    Me.txtDI6 = New System.Windows.Forms.TextBox()
    Me.txtDI5 = New System.Windows.Forms.TextBox()
    Me.txtDI4 = New System.Windows.Forms.TextBox()
    Me.txtDI3 = New System.Windows.Forms.TextBox()
    Me.txtDI2 = New System.Windows.Forms.TextBox()
    Me.txtDI1 = New System.Windows.Forms.TextBox()
    Me.txtDI16 = New System.Windows.Forms.TextBox()
    Me.lblDI15 = New System.Windows.Forms.Label()
    Me.lblDI14 = New System.Windows.Forms.Label()
    Me.lblDI13 = New System.Windows.Forms.Label()
    Me.lblDI12 = New System.Windows.Forms.Label()
    Me.lblDI11 = New System.Windows.Forms.Label()
    Me.lblDI10 = New System.Windows.Forms.Label()
    Me.lblDI9 = New System.Windows.Forms.Label()
    Me.lblDI8 = New System.Windows.Forms.Label()
    Me.txtDI0 = New System.Windows.Forms.TextBox()
    Me.lblDI7 = New System.Windows.Forms.Label()
    Me.lblDI6 = New System.Windows.Forms.Label()
    Me.lblDI5 = New System.Windows.Forms.Label()
    Me.lblDI4 = New System.Windows.Forms.Label()
    Me.lblDI3 = New System.Windows.Forms.Label()
    Me.lblDI2 = New System.Windows.Forms.Label()
    Me.lblDI1 = New System.Windows.Forms.Label()
    Me.lblDI0 = New System.Windows.Forms.Label()
    Me.TabDQ = New System.Windows.Forms.TabPage()
    Me.txtDQ15 = New System.Windows.Forms.TextBox()
    Me.txtDQ14 = New System.Windows.Forms.TextBox()
    Me.txtDQ13 = New System.Windows.Forms.TextBox()
    Me.txtDQ12 = New System.Windows.Forms.TextBox()
    Me.txtDQ11 = New System.Windows.Forms.TextBox()
    Me.txtDQ10 = New System.Windows.Forms.TextBox()
    Me.txtDQ9 = New System.Windows.Forms.TextBox()
    Me.txtDQ8 = New System.Windows.Forms.TextBox()
    Me.txtDQ7 = New System.Windows.Forms.TextBox()
    Me.txtDQ6 = New System.Windows.Forms.TextBox()
    Me.txtDQ5 = New System.Windows.Forms.TextBox()
    Me.txtDQ4 = New System.Windows.Forms.TextBox()
    Me.txtDQ3 = New System.Windows.Forms.TextBox()
    Me.txtDQ2 = New System.Windows.Forms.TextBox()
    Me.txtDQ1 = New System.Windows.Forms.TextBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.txtDQ0 = New System.Windows.Forms.TextBox()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.TabAI = New System.Windows.Forms.TabPage()
    Me.txtAI7 = New System.Windows.Forms.TextBox()
    Me.txtAI6 = New System.Windows.Forms.TextBox()
    Me.txtAI5 = New System.Windows.Forms.TextBox()
    Me.txtAI4 = New System.Windows.Forms.TextBox()
    Me.txtAI3 = New System.Windows.Forms.TextBox()
    Me.txtAI2 = New System.Windows.Forms.TextBox()
    Me.txtAI1 = New System.Windows.Forms.TextBox()
    Me.txtAI0 = New System.Windows.Forms.TextBox()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.Label23 = New System.Windows.Forms.Label()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.TabAQ = New System.Windows.Forms.TabPage()
    Me.txtAQ3 = New System.Windows.Forms.TextBox()
    Me.txtAQ2 = New System.Windows.Forms.TextBox()
    Me.txtAQ1 = New System.Windows.Forms.TextBox()
    Me.txtAQ0 = New System.Windows.Forms.TextBox()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.Label27 = New System.Windows.Forms.Label()
    Me.Label28 = New System.Windows.Forms.Label()
    Me.TabAbout = New System.Windows.Forms.TabPage()
    Me.TimerRTC = New System.Windows.Forms.Timer(Me.components)
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.lblObvirexVersion = New System.Windows.Forms.Label()
    Me.lblVersion = New System.Windows.Forms.Label()
    Me.lblCopyRight = New System.Windows.Forms.Label()
    Me.lblAllRights = New System.Windows.Forms.Label()
    Me.lblCompany = New System.Windows.Forms.Label()
    Me.TimerPolling = New System.Windows.Forms.Timer(Me.components)
    Me.SSTabMisc.SuspendLayout()
    Me.TabRTC.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me.TabAlias.SuspendLayout()
    Me.SSTabAlias.SuspendLayout()
    Me.TabDI.SuspendLayout()
    Me.TabDQ.SuspendLayout()
    Me.TabAI.SuspendLayout()
    Me.TabAQ.SuspendLayout()
    Me.TabAbout.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me.SuspendLayout()
    '
    'SSTabMisc
    '
    Me.SSTabMisc.Controls.Add(Me.TabRTC)
    Me.SSTabMisc.Controls.Add(Me.TabAlias)
    Me.SSTabMisc.Controls.Add(Me.TabAbout)
    Me.SSTabMisc.Location = New System.Drawing.Point(6, 6)
    Me.SSTabMisc.Name = "SSTabMisc"
    Me.SSTabMisc.SelectedIndex = 0
    Me.SSTabMisc.Size = New System.Drawing.Size(748, 466)
    Me.SSTabMisc.TabIndex = 1
    '
    'TabRTC
    '
    Me.TabRTC.BackColor = System.Drawing.SystemColors.Control
    Me.TabRTC.Controls.Add(Me.GroupBox1)
    Me.TabRTC.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabRTC.Location = New System.Drawing.Point(4, 21)
    Me.TabRTC.Name = "TabRTC"
    Me.TabRTC.Padding = New System.Windows.Forms.Padding(3)
    Me.TabRTC.Size = New System.Drawing.Size(740, 441)
    Me.TabRTC.TabIndex = 0
    Me.TabRTC.Text = "    RTC    "
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.cmdControllerSyncRTC)
    Me.GroupBox1.Controls.Add(Me.cboControllerRTCMonth)
    Me.GroupBox1.Controls.Add(Me.cboControllerRTCDay)
    Me.GroupBox1.Controls.Add(Me.Label118)
    Me.GroupBox1.Controls.Add(Me.Label117)
    Me.GroupBox1.Controls.Add(Me.Label116)
    Me.GroupBox1.Controls.Add(Me.cmdControllerUpdateRTC)
    Me.GroupBox1.Controls.Add(Me.cmdControllerRestoreRTC)
    Me.GroupBox1.Controls.Add(Me.cboControllerRTCYear)
    Me.GroupBox1.Controls.Add(Me.Label112)
    Me.GroupBox1.Controls.Add(Me.Label113)
    Me.GroupBox1.Controls.Add(Me.Label114)
    Me.GroupBox1.Controls.Add(Me.txtControllerRTCSec)
    Me.GroupBox1.Controls.Add(Me.txtControllerRTCMin)
    Me.GroupBox1.Controls.Add(Me.txtControllerRTCHour)
    Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.Location = New System.Drawing.Point(50, 50)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(256, 212)
    Me.GroupBox1.TabIndex = 77
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = " Real Time Clock"
    '
    'cmdControllerSyncRTC
    '
    Me.cmdControllerSyncRTC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdControllerSyncRTC.Location = New System.Drawing.Point(168, 156)
    Me.cmdControllerSyncRTC.Margin = New System.Windows.Forms.Padding(2)
    Me.cmdControllerSyncRTC.Name = "cmdControllerSyncRTC"
    Me.cmdControllerSyncRTC.Size = New System.Drawing.Size(62, 27)
    Me.cmdControllerSyncRTC.TabIndex = 90
    Me.cmdControllerSyncRTC.Text = "Sync"
    Me.cmdControllerSyncRTC.UseVisualStyleBackColor = True
    '
    'cboControllerRTCMonth
    '
    Me.cboControllerRTCMonth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboControllerRTCMonth.FormattingEnabled = True
    Me.cboControllerRTCMonth.Location = New System.Drawing.Point(115, 59)
    Me.cboControllerRTCMonth.Margin = New System.Windows.Forms.Padding(2)
    Me.cboControllerRTCMonth.Name = "cboControllerRTCMonth"
    Me.cboControllerRTCMonth.Size = New System.Drawing.Size(78, 23)
    Me.cboControllerRTCMonth.TabIndex = 89
    '
    'cboControllerRTCDay
    '
    Me.cboControllerRTCDay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboControllerRTCDay.FormattingEnabled = True
    Me.cboControllerRTCDay.Location = New System.Drawing.Point(115, 86)
    Me.cboControllerRTCDay.Margin = New System.Windows.Forms.Padding(2)
    Me.cboControllerRTCDay.Name = "cboControllerRTCDay"
    Me.cboControllerRTCDay.Size = New System.Drawing.Size(78, 23)
    Me.cboControllerRTCDay.TabIndex = 87
    '
    'Label118
    '
    Me.Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label118.Location = New System.Drawing.Point(39, 90)
    Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    Me.Label118.Name = "Label118"
    Me.Label118.Size = New System.Drawing.Size(73, 15)
    Me.Label118.TabIndex = 88
    Me.Label118.Text = "Day :"
    Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label117
    '
    Me.Label117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label117.Location = New System.Drawing.Point(39, 63)
    Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    Me.Label117.Name = "Label117"
    Me.Label117.Size = New System.Drawing.Size(73, 15)
    Me.Label117.TabIndex = 86
    Me.Label117.Text = "Month :"
    Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label116
    '
    Me.Label116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label116.Location = New System.Drawing.Point(39, 36)
    Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    Me.Label116.Name = "Label116"
    Me.Label116.Size = New System.Drawing.Size(73, 15)
    Me.Label116.TabIndex = 85
    Me.Label116.Text = "Year :"
    Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'cmdControllerUpdateRTC
    '
    Me.cmdControllerUpdateRTC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdControllerUpdateRTC.Location = New System.Drawing.Point(98, 156)
    Me.cmdControllerUpdateRTC.Margin = New System.Windows.Forms.Padding(2)
    Me.cmdControllerUpdateRTC.Name = "cmdControllerUpdateRTC"
    Me.cmdControllerUpdateRTC.Size = New System.Drawing.Size(62, 27)
    Me.cmdControllerUpdateRTC.TabIndex = 81
    Me.cmdControllerUpdateRTC.Text = "Update"
    Me.cmdControllerUpdateRTC.UseVisualStyleBackColor = True
    '
    'cmdControllerRestoreRTC
    '
    Me.cmdControllerRestoreRTC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdControllerRestoreRTC.Location = New System.Drawing.Point(28, 156)
    Me.cmdControllerRestoreRTC.Margin = New System.Windows.Forms.Padding(2)
    Me.cmdControllerRestoreRTC.Name = "cmdControllerRestoreRTC"
    Me.cmdControllerRestoreRTC.Size = New System.Drawing.Size(62, 27)
    Me.cmdControllerRestoreRTC.TabIndex = 80
    Me.cmdControllerRestoreRTC.Text = "Restore"
    Me.cmdControllerRestoreRTC.UseVisualStyleBackColor = True
    '
    'cboControllerRTCYear
    '
    Me.cboControllerRTCYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboControllerRTCYear.FormattingEnabled = True
    Me.cboControllerRTCYear.Location = New System.Drawing.Point(115, 32)
    Me.cboControllerRTCYear.Margin = New System.Windows.Forms.Padding(2)
    Me.cboControllerRTCYear.Name = "cboControllerRTCYear"
    Me.cboControllerRTCYear.Size = New System.Drawing.Size(78, 23)
    Me.cboControllerRTCYear.TabIndex = 76
    '
    'Label112
    '
    Me.Label112.AutoSize = True
    Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label112.Location = New System.Drawing.Point(157, 121)
    Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    Me.Label112.Name = "Label112"
    Me.Label112.Size = New System.Drawing.Size(10, 15)
    Me.Label112.TabIndex = 84
    Me.Label112.Text = ":"
    '
    'Label113
    '
    Me.Label113.AutoSize = True
    Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label113.Location = New System.Drawing.Point(121, 121)
    Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    Me.Label113.Name = "Label113"
    Me.Label113.Size = New System.Drawing.Size(10, 15)
    Me.Label113.TabIndex = 83
    Me.Label113.Text = ":"
    '
    'Label114
    '
    Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label114.Location = New System.Drawing.Point(43, 121)
    Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    Me.Label114.Name = "Label114"
    Me.Label114.Size = New System.Drawing.Size(50, 15)
    Me.Label114.TabIndex = 82
    Me.Label114.Text = "Time :"
    Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtControllerRTCSec
    '
    Me.txtControllerRTCSec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtControllerRTCSec.Location = New System.Drawing.Point(169, 118)
    Me.txtControllerRTCSec.Margin = New System.Windows.Forms.Padding(2)
    Me.txtControllerRTCSec.MaxLength = 2
    Me.txtControllerRTCSec.Name = "txtControllerRTCSec"
    Me.txtControllerRTCSec.Size = New System.Drawing.Size(23, 21)
    Me.txtControllerRTCSec.TabIndex = 79
    Me.txtControllerRTCSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtControllerRTCMin
    '
    Me.txtControllerRTCMin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtControllerRTCMin.Location = New System.Drawing.Point(133, 118)
    Me.txtControllerRTCMin.Margin = New System.Windows.Forms.Padding(2)
    Me.txtControllerRTCMin.MaxLength = 2
    Me.txtControllerRTCMin.Name = "txtControllerRTCMin"
    Me.txtControllerRTCMin.Size = New System.Drawing.Size(23, 21)
    Me.txtControllerRTCMin.TabIndex = 78
    Me.txtControllerRTCMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtControllerRTCHour
    '
    Me.txtControllerRTCHour.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtControllerRTCHour.Location = New System.Drawing.Point(96, 118)
    Me.txtControllerRTCHour.Margin = New System.Windows.Forms.Padding(2)
    Me.txtControllerRTCHour.MaxLength = 2
    Me.txtControllerRTCHour.Name = "txtControllerRTCHour"
    Me.txtControllerRTCHour.Size = New System.Drawing.Size(23, 21)
    Me.txtControllerRTCHour.TabIndex = 77
    Me.txtControllerRTCHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TabAlias
    '
    Me.TabAlias.BackColor = System.Drawing.SystemColors.Control
    Me.TabAlias.Controls.Add(Me.SSTabAlias)
    Me.TabAlias.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabAlias.Location = New System.Drawing.Point(4, 21)
    Me.TabAlias.Name = "TabAlias"
    Me.TabAlias.Padding = New System.Windows.Forms.Padding(3)
    Me.TabAlias.Size = New System.Drawing.Size(740, 441)
    Me.TabAlias.TabIndex = 1
    Me.TabAlias.Text = " Alias Name "
    '
    'SSTabAlias
    '
    Me.SSTabAlias.Controls.Add(Me.TabDI)
    Me.SSTabAlias.Controls.Add(Me.TabDQ)
    Me.SSTabAlias.Controls.Add(Me.TabAI)
    Me.SSTabAlias.Controls.Add(Me.TabAQ)
    Me.SSTabAlias.Location = New System.Drawing.Point(6, 6)
    Me.SSTabAlias.Name = "SSTabAlias"
    Me.SSTabAlias.SelectedIndex = 0
    Me.SSTabAlias.Size = New System.Drawing.Size(726, 426)
    Me.SSTabAlias.TabIndex = 57
    '
    'TabDI
    '
    Me.TabDI.BackColor = System.Drawing.SystemColors.Control
    Me.TabDI.Controls.Add(Me.txtDI31)
    Me.TabDI.Controls.Add(Me.txtDI30)
    Me.TabDI.Controls.Add(Me.txtDI29)
    Me.TabDI.Controls.Add(Me.txtDI28)
    Me.TabDI.Controls.Add(Me.txtDI27)
    Me.TabDI.Controls.Add(Me.txtDI26)
    Me.TabDI.Controls.Add(Me.txtDI25)
    Me.TabDI.Controls.Add(Me.txtDI24)
    Me.TabDI.Controls.Add(Me.txtDI23)
    Me.TabDI.Controls.Add(Me.txtDI22)
    Me.TabDI.Controls.Add(Me.txtDI21)
    Me.TabDI.Controls.Add(Me.txtDI20)
    Me.TabDI.Controls.Add(Me.txtDI19)
    Me.TabDI.Controls.Add(Me.txtDI18)
    Me.TabDI.Controls.Add(Me.txtDI17)
    Me.TabDI.Controls.Add(Me.lblDI31)
    Me.TabDI.Controls.Add(Me.lblDI30)
    Me.TabDI.Controls.Add(Me.lblDI29)
    Me.TabDI.Controls.Add(Me.lblDI28)
    Me.TabDI.Controls.Add(Me.lblDI27)
    Me.TabDI.Controls.Add(Me.lblDI26)
    Me.TabDI.Controls.Add(Me.lblDI25)
    Me.TabDI.Controls.Add(Me.lblDI24)
    Me.TabDI.Controls.Add(Me.lblDI23)
    Me.TabDI.Controls.Add(Me.lblDI22)
    Me.TabDI.Controls.Add(Me.lblDI21)
    Me.TabDI.Controls.Add(Me.lblDI20)
    Me.TabDI.Controls.Add(Me.lblDI19)
    Me.TabDI.Controls.Add(Me.lblDI18)
    Me.TabDI.Controls.Add(Me.lblDI17)
    Me.TabDI.Controls.Add(Me.lblDI16)
    Me.TabDI.Controls.Add(Me.txtDI15)
    Me.TabDI.Controls.Add(Me.txtDI14)
    Me.TabDI.Controls.Add(Me.txtDI13)
    Me.TabDI.Controls.Add(Me.txtDI12)
    Me.TabDI.Controls.Add(Me.txtDI11)
    Me.TabDI.Controls.Add(Me.txtDI10)
    Me.TabDI.Controls.Add(Me.txtDI9)
    Me.TabDI.Controls.Add(Me.txtDI8)
    Me.TabDI.Controls.Add(Me.txtDI7)
    Me.TabDI.Controls.Add(Me.txtDI6)
    Me.TabDI.Controls.Add(Me.txtDI5)
    Me.TabDI.Controls.Add(Me.txtDI4)
    Me.TabDI.Controls.Add(Me.txtDI3)
    Me.TabDI.Controls.Add(Me.txtDI2)
    Me.TabDI.Controls.Add(Me.txtDI1)
    Me.TabDI.Controls.Add(Me.txtDI16)
    Me.TabDI.Controls.Add(Me.lblDI15)
    Me.TabDI.Controls.Add(Me.lblDI14)
    Me.TabDI.Controls.Add(Me.lblDI13)
    Me.TabDI.Controls.Add(Me.lblDI12)
    Me.TabDI.Controls.Add(Me.lblDI11)
    Me.TabDI.Controls.Add(Me.lblDI10)
    Me.TabDI.Controls.Add(Me.lblDI9)
    Me.TabDI.Controls.Add(Me.lblDI8)
    Me.TabDI.Controls.Add(Me.txtDI0)
    Me.TabDI.Controls.Add(Me.lblDI7)
    Me.TabDI.Controls.Add(Me.lblDI6)
    Me.TabDI.Controls.Add(Me.lblDI5)
    Me.TabDI.Controls.Add(Me.lblDI4)
    Me.TabDI.Controls.Add(Me.lblDI3)
    Me.TabDI.Controls.Add(Me.lblDI2)
    Me.TabDI.Controls.Add(Me.lblDI1)
    Me.TabDI.Controls.Add(Me.lblDI0)
    Me.TabDI.Location = New System.Drawing.Point(4, 24)
    Me.TabDI.Name = "TabDI"
    Me.TabDI.Padding = New System.Windows.Forms.Padding(3)
    Me.TabDI.Size = New System.Drawing.Size(718, 398)
    Me.TabDI.TabIndex = 0
    Me.TabDI.Text = " Digital Input "
    '
    'txtDI31
    '
    Me.txtDI31.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI31.ForeColor = System.Drawing.Color.Brown
    Me.txtDI31.Location = New System.Drawing.Point(396, 348)
    Me.txtDI31.MaxLength = 100
    Me.txtDI31.Name = "txtDI31"
    Me.txtDI31.Size = New System.Drawing.Size(303, 21)
    Me.txtDI31.TabIndex = 31
    '
    'txtDI30
    '
    Me.txtDI30.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI30.ForeColor = System.Drawing.Color.Brown
    Me.txtDI30.Location = New System.Drawing.Point(396, 326)
    Me.txtDI30.MaxLength = 100
    Me.txtDI30.Name = "txtDI30"
    Me.txtDI30.Size = New System.Drawing.Size(303, 21)
    Me.txtDI30.TabIndex = 30
    '
    'txtDI29
    '
    Me.txtDI29.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI29.ForeColor = System.Drawing.Color.Brown
    Me.txtDI29.Location = New System.Drawing.Point(396, 304)
    Me.txtDI29.MaxLength = 100
    Me.txtDI29.Name = "txtDI29"
    Me.txtDI29.Size = New System.Drawing.Size(303, 21)
    Me.txtDI29.TabIndex = 29
    '
    'txtDI28
    '
    Me.txtDI28.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI28.ForeColor = System.Drawing.Color.Brown
    Me.txtDI28.Location = New System.Drawing.Point(396, 282)
    Me.txtDI28.MaxLength = 100
    Me.txtDI28.Name = "txtDI28"
    Me.txtDI28.Size = New System.Drawing.Size(303, 21)
    Me.txtDI28.TabIndex = 28
    '
    'txtDI27
    '
    Me.txtDI27.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI27.ForeColor = System.Drawing.Color.Brown
    Me.txtDI27.Location = New System.Drawing.Point(396, 260)
    Me.txtDI27.MaxLength = 100
    Me.txtDI27.Name = "txtDI27"
    Me.txtDI27.Size = New System.Drawing.Size(303, 21)
    Me.txtDI27.TabIndex = 27
    '
    'txtDI26
    '
    Me.txtDI26.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI26.ForeColor = System.Drawing.Color.Brown
    Me.txtDI26.Location = New System.Drawing.Point(396, 238)
    Me.txtDI26.MaxLength = 100
    Me.txtDI26.Name = "txtDI26"
    Me.txtDI26.Size = New System.Drawing.Size(303, 21)
    Me.txtDI26.TabIndex = 26
    '
    'txtDI25
    '
    Me.txtDI25.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI25.ForeColor = System.Drawing.Color.Brown
    Me.txtDI25.Location = New System.Drawing.Point(396, 216)
    Me.txtDI25.MaxLength = 100
    Me.txtDI25.Name = "txtDI25"
    Me.txtDI25.Size = New System.Drawing.Size(303, 21)
    Me.txtDI25.TabIndex = 25
    '
    'txtDI24
    '
    Me.txtDI24.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI24.ForeColor = System.Drawing.Color.Brown
    Me.txtDI24.Location = New System.Drawing.Point(396, 194)
    Me.txtDI24.MaxLength = 100
    Me.txtDI24.Name = "txtDI24"
    Me.txtDI24.Size = New System.Drawing.Size(303, 21)
    Me.txtDI24.TabIndex = 24
    '
    'txtDI23
    '
    Me.txtDI23.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI23.ForeColor = System.Drawing.Color.Brown
    Me.txtDI23.Location = New System.Drawing.Point(396, 172)
    Me.txtDI23.MaxLength = 100
    Me.txtDI23.Name = "txtDI23"
    Me.txtDI23.Size = New System.Drawing.Size(303, 21)
    Me.txtDI23.TabIndex = 23
    '
    'txtDI22
    '
    Me.txtDI22.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI22.ForeColor = System.Drawing.Color.Brown
    Me.txtDI22.Location = New System.Drawing.Point(396, 150)
    Me.txtDI22.MaxLength = 100
    Me.txtDI22.Name = "txtDI22"
    Me.txtDI22.Size = New System.Drawing.Size(303, 21)
    Me.txtDI22.TabIndex = 22
    '
    'txtDI21
    '
    Me.txtDI21.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI21.ForeColor = System.Drawing.Color.Brown
    Me.txtDI21.Location = New System.Drawing.Point(396, 128)
    Me.txtDI21.MaxLength = 100
    Me.txtDI21.Name = "txtDI21"
    Me.txtDI21.Size = New System.Drawing.Size(303, 21)
    Me.txtDI21.TabIndex = 21
    '
    'txtDI20
    '
    Me.txtDI20.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI20.ForeColor = System.Drawing.Color.Brown
    Me.txtDI20.Location = New System.Drawing.Point(396, 106)
    Me.txtDI20.MaxLength = 100
    Me.txtDI20.Name = "txtDI20"
    Me.txtDI20.Size = New System.Drawing.Size(303, 21)
    Me.txtDI20.TabIndex = 20
    '
    'txtDI19
    '
    Me.txtDI19.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI19.ForeColor = System.Drawing.Color.Brown
    Me.txtDI19.Location = New System.Drawing.Point(396, 84)
    Me.txtDI19.MaxLength = 100
    Me.txtDI19.Name = "txtDI19"
    Me.txtDI19.Size = New System.Drawing.Size(303, 21)
    Me.txtDI19.TabIndex = 19
    '
    'txtDI18
    '
    Me.txtDI18.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI18.ForeColor = System.Drawing.Color.Brown
    Me.txtDI18.Location = New System.Drawing.Point(396, 62)
    Me.txtDI18.MaxLength = 100
    Me.txtDI18.Name = "txtDI18"
    Me.txtDI18.Size = New System.Drawing.Size(303, 21)
    Me.txtDI18.TabIndex = 18
    '
    'txtDI17
    '
    Me.txtDI17.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI17.ForeColor = System.Drawing.Color.Brown
    Me.txtDI17.Location = New System.Drawing.Point(396, 40)
    Me.txtDI17.MaxLength = 100
    Me.txtDI17.Name = "txtDI17"
    Me.txtDI17.Size = New System.Drawing.Size(303, 21)
    Me.txtDI17.TabIndex = 17
    '
    'lblDI31
    '
    Me.lblDI31.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI31.Location = New System.Drawing.Point(364, 348)
    Me.lblDI31.Name = "lblDI31"
    Me.lblDI31.Size = New System.Drawing.Size(30, 20)
    Me.lblDI31.TabIndex = 105
    Me.lblDI31.Text = "I31"
    Me.lblDI31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI30
    '
    Me.lblDI30.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI30.Location = New System.Drawing.Point(364, 326)
    Me.lblDI30.Name = "lblDI30"
    Me.lblDI30.Size = New System.Drawing.Size(30, 20)
    Me.lblDI30.TabIndex = 104
    Me.lblDI30.Text = "I30"
    Me.lblDI30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI29
    '
    Me.lblDI29.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI29.Location = New System.Drawing.Point(364, 304)
    Me.lblDI29.Name = "lblDI29"
    Me.lblDI29.Size = New System.Drawing.Size(30, 20)
    Me.lblDI29.TabIndex = 103
    Me.lblDI29.Text = "I29"
    Me.lblDI29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI28
    '
    Me.lblDI28.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI28.Location = New System.Drawing.Point(364, 282)
    Me.lblDI28.Name = "lblDI28"
    Me.lblDI28.Size = New System.Drawing.Size(30, 20)
    Me.lblDI28.TabIndex = 102
    Me.lblDI28.Text = "I28"
    Me.lblDI28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI27
    '
    Me.lblDI27.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI27.Location = New System.Drawing.Point(364, 260)
    Me.lblDI27.Name = "lblDI27"
    Me.lblDI27.Size = New System.Drawing.Size(30, 20)
    Me.lblDI27.TabIndex = 101
    Me.lblDI27.Text = "I27"
    Me.lblDI27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI26
    '
    Me.lblDI26.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI26.Location = New System.Drawing.Point(364, 238)
    Me.lblDI26.Name = "lblDI26"
    Me.lblDI26.Size = New System.Drawing.Size(30, 20)
    Me.lblDI26.TabIndex = 100
    Me.lblDI26.Text = "I26"
    Me.lblDI26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI25
    '
    Me.lblDI25.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI25.Location = New System.Drawing.Point(364, 216)
    Me.lblDI25.Name = "lblDI25"
    Me.lblDI25.Size = New System.Drawing.Size(30, 20)
    Me.lblDI25.TabIndex = 99
    Me.lblDI25.Text = "I25"
    Me.lblDI25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI24
    '
    Me.lblDI24.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI24.Location = New System.Drawing.Point(364, 194)
    Me.lblDI24.Name = "lblDI24"
    Me.lblDI24.Size = New System.Drawing.Size(30, 20)
    Me.lblDI24.TabIndex = 98
    Me.lblDI24.Text = "I24"
    Me.lblDI24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI23
    '
    Me.lblDI23.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI23.Location = New System.Drawing.Point(364, 172)
    Me.lblDI23.Name = "lblDI23"
    Me.lblDI23.Size = New System.Drawing.Size(30, 20)
    Me.lblDI23.TabIndex = 97
    Me.lblDI23.Text = "I23"
    Me.lblDI23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI22
    '
    Me.lblDI22.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI22.Location = New System.Drawing.Point(364, 150)
    Me.lblDI22.Name = "lblDI22"
    Me.lblDI22.Size = New System.Drawing.Size(30, 20)
    Me.lblDI22.TabIndex = 96
    Me.lblDI22.Text = "I22"
    Me.lblDI22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI21
    '
    Me.lblDI21.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI21.Location = New System.Drawing.Point(364, 128)
    Me.lblDI21.Name = "lblDI21"
    Me.lblDI21.Size = New System.Drawing.Size(30, 20)
    Me.lblDI21.TabIndex = 95
    Me.lblDI21.Text = "I21"
    Me.lblDI21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI20
    '
    Me.lblDI20.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI20.Location = New System.Drawing.Point(364, 106)
    Me.lblDI20.Name = "lblDI20"
    Me.lblDI20.Size = New System.Drawing.Size(30, 20)
    Me.lblDI20.TabIndex = 94
    Me.lblDI20.Text = "I20"
    Me.lblDI20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI19
    '
    Me.lblDI19.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI19.Location = New System.Drawing.Point(364, 84)
    Me.lblDI19.Name = "lblDI19"
    Me.lblDI19.Size = New System.Drawing.Size(30, 20)
    Me.lblDI19.TabIndex = 93
    Me.lblDI19.Text = "I19"
    Me.lblDI19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI18
    '
    Me.lblDI18.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI18.Location = New System.Drawing.Point(364, 62)
    Me.lblDI18.Name = "lblDI18"
    Me.lblDI18.Size = New System.Drawing.Size(30, 20)
    Me.lblDI18.TabIndex = 92
    Me.lblDI18.Text = "I18"
    Me.lblDI18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI17
    '
    Me.lblDI17.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI17.Location = New System.Drawing.Point(364, 40)
    Me.lblDI17.Name = "lblDI17"
    Me.lblDI17.Size = New System.Drawing.Size(30, 20)
    Me.lblDI17.TabIndex = 91
    Me.lblDI17.Text = "I17"
    Me.lblDI17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI16
    '
    Me.lblDI16.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI16.Location = New System.Drawing.Point(364, 18)
    Me.lblDI16.Name = "lblDI16"
    Me.lblDI16.Size = New System.Drawing.Size(30, 20)
    Me.lblDI16.TabIndex = 90
    Me.lblDI16.Text = "I16"
    Me.lblDI16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtDI15
    '
    Me.txtDI15.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI15.ForeColor = System.Drawing.Color.Brown
    Me.txtDI15.Location = New System.Drawing.Point(46, 348)
    Me.txtDI15.MaxLength = 100
    Me.txtDI15.Name = "txtDI15"
    Me.txtDI15.Size = New System.Drawing.Size(303, 21)
    Me.txtDI15.TabIndex = 15
    '
    'txtDI14
    '
    Me.txtDI14.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI14.ForeColor = System.Drawing.Color.Brown
    Me.txtDI14.Location = New System.Drawing.Point(46, 326)
    Me.txtDI14.MaxLength = 100
    Me.txtDI14.Name = "txtDI14"
    Me.txtDI14.Size = New System.Drawing.Size(303, 21)
    Me.txtDI14.TabIndex = 14
    '
    'txtDI13
    '
    Me.txtDI13.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI13.ForeColor = System.Drawing.Color.Brown
    Me.txtDI13.Location = New System.Drawing.Point(46, 304)
    Me.txtDI13.MaxLength = 100
    Me.txtDI13.Name = "txtDI13"
    Me.txtDI13.Size = New System.Drawing.Size(303, 21)
    Me.txtDI13.TabIndex = 13
    '
    'txtDI12
    '
    Me.txtDI12.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI12.ForeColor = System.Drawing.Color.Brown
    Me.txtDI12.Location = New System.Drawing.Point(46, 282)
    Me.txtDI12.MaxLength = 100
    Me.txtDI12.Name = "txtDI12"
    Me.txtDI12.Size = New System.Drawing.Size(303, 21)
    Me.txtDI12.TabIndex = 12
    '
    'txtDI11
    '
    Me.txtDI11.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI11.ForeColor = System.Drawing.Color.Brown
    Me.txtDI11.Location = New System.Drawing.Point(46, 260)
    Me.txtDI11.MaxLength = 100
    Me.txtDI11.Name = "txtDI11"
    Me.txtDI11.Size = New System.Drawing.Size(303, 21)
    Me.txtDI11.TabIndex = 11
    '
    'txtDI10
    '
    Me.txtDI10.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI10.ForeColor = System.Drawing.Color.Brown
    Me.txtDI10.Location = New System.Drawing.Point(46, 238)
    Me.txtDI10.MaxLength = 100
    Me.txtDI10.Name = "txtDI10"
    Me.txtDI10.Size = New System.Drawing.Size(303, 21)
    Me.txtDI10.TabIndex = 10
    '
    'txtDI9
    '
    Me.txtDI9.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI9.ForeColor = System.Drawing.Color.Brown
    Me.txtDI9.Location = New System.Drawing.Point(46, 216)
    Me.txtDI9.MaxLength = 100
    Me.txtDI9.Name = "txtDI9"
    Me.txtDI9.Size = New System.Drawing.Size(303, 21)
    Me.txtDI9.TabIndex = 9
    '
    'txtDI8
    '
    Me.txtDI8.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI8.ForeColor = System.Drawing.Color.Brown
    Me.txtDI8.Location = New System.Drawing.Point(46, 194)
    Me.txtDI8.MaxLength = 100
    Me.txtDI8.Name = "txtDI8"
    Me.txtDI8.Size = New System.Drawing.Size(303, 21)
    Me.txtDI8.TabIndex = 8
    '
    'txtDI7
    '
    Me.txtDI7.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI7.ForeColor = System.Drawing.Color.Brown
    Me.txtDI7.Location = New System.Drawing.Point(46, 172)
    Me.txtDI7.MaxLength = 100
    Me.txtDI7.Name = "txtDI7"
    Me.txtDI7.Size = New System.Drawing.Size(303, 21)
    Me.txtDI7.TabIndex = 7
    '
    'txtDI6
    '
    Me.txtDI6.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI6.ForeColor = System.Drawing.Color.Brown
    Me.txtDI6.Location = New System.Drawing.Point(46, 150)
    Me.txtDI6.MaxLength = 100
    Me.txtDI6.Name = "txtDI6"
    Me.txtDI6.Size = New System.Drawing.Size(303, 21)
    Me.txtDI6.TabIndex = 6
    '
    'txtDI5
    '
    Me.txtDI5.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI5.ForeColor = System.Drawing.Color.Brown
    Me.txtDI5.Location = New System.Drawing.Point(46, 128)
    Me.txtDI5.MaxLength = 100
    Me.txtDI5.Name = "txtDI5"
    Me.txtDI5.Size = New System.Drawing.Size(303, 21)
    Me.txtDI5.TabIndex = 5
    '
    'txtDI4
    '
    Me.txtDI4.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI4.ForeColor = System.Drawing.Color.Brown
    Me.txtDI4.Location = New System.Drawing.Point(46, 106)
    Me.txtDI4.MaxLength = 100
    Me.txtDI4.Name = "txtDI4"
    Me.txtDI4.Size = New System.Drawing.Size(303, 21)
    Me.txtDI4.TabIndex = 4
    '
    'txtDI3
    '
    Me.txtDI3.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI3.ForeColor = System.Drawing.Color.Brown
    Me.txtDI3.Location = New System.Drawing.Point(46, 84)
    Me.txtDI3.MaxLength = 100
    Me.txtDI3.Name = "txtDI3"
    Me.txtDI3.Size = New System.Drawing.Size(303, 21)
    Me.txtDI3.TabIndex = 3
    '
    'txtDI2
    '
    Me.txtDI2.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI2.ForeColor = System.Drawing.Color.Brown
    Me.txtDI2.Location = New System.Drawing.Point(46, 62)
    Me.txtDI2.MaxLength = 100
    Me.txtDI2.Name = "txtDI2"
    Me.txtDI2.Size = New System.Drawing.Size(303, 21)
    Me.txtDI2.TabIndex = 2
    '
    'txtDI1
    '
    Me.txtDI1.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI1.ForeColor = System.Drawing.Color.Brown
    Me.txtDI1.Location = New System.Drawing.Point(46, 40)
    Me.txtDI1.MaxLength = 100
    Me.txtDI1.Name = "txtDI1"
    Me.txtDI1.Size = New System.Drawing.Size(303, 21)
    Me.txtDI1.TabIndex = 1
    '
    'txtDI16
    '
    Me.txtDI16.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI16.ForeColor = System.Drawing.Color.Brown
    Me.txtDI16.Location = New System.Drawing.Point(396, 18)
    Me.txtDI16.MaxLength = 100
    Me.txtDI16.Name = "txtDI16"
    Me.txtDI16.Size = New System.Drawing.Size(303, 21)
    Me.txtDI16.TabIndex = 16
    '
    'lblDI15
    '
    Me.lblDI15.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI15.Location = New System.Drawing.Point(14, 348)
    Me.lblDI15.Name = "lblDI15"
    Me.lblDI15.Size = New System.Drawing.Size(30, 20)
    Me.lblDI15.TabIndex = 73
    Me.lblDI15.Text = "I15"
    Me.lblDI15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI14
    '
    Me.lblDI14.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI14.Location = New System.Drawing.Point(14, 326)
    Me.lblDI14.Name = "lblDI14"
    Me.lblDI14.Size = New System.Drawing.Size(30, 20)
    Me.lblDI14.TabIndex = 72
    Me.lblDI14.Text = "I14"
    Me.lblDI14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI13
    '
    Me.lblDI13.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI13.Location = New System.Drawing.Point(14, 304)
    Me.lblDI13.Name = "lblDI13"
    Me.lblDI13.Size = New System.Drawing.Size(30, 20)
    Me.lblDI13.TabIndex = 71
    Me.lblDI13.Text = "I13"
    Me.lblDI13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI12
    '
    Me.lblDI12.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI12.Location = New System.Drawing.Point(14, 282)
    Me.lblDI12.Name = "lblDI12"
    Me.lblDI12.Size = New System.Drawing.Size(30, 20)
    Me.lblDI12.TabIndex = 70
    Me.lblDI12.Text = "I12"
    Me.lblDI12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI11
    '
    Me.lblDI11.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI11.Location = New System.Drawing.Point(14, 260)
    Me.lblDI11.Name = "lblDI11"
    Me.lblDI11.Size = New System.Drawing.Size(30, 20)
    Me.lblDI11.TabIndex = 69
    Me.lblDI11.Text = "I11"
    Me.lblDI11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI10
    '
    Me.lblDI10.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI10.Location = New System.Drawing.Point(14, 238)
    Me.lblDI10.Name = "lblDI10"
    Me.lblDI10.Size = New System.Drawing.Size(30, 20)
    Me.lblDI10.TabIndex = 68
    Me.lblDI10.Text = "I10"
    Me.lblDI10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI9
    '
    Me.lblDI9.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI9.Location = New System.Drawing.Point(14, 216)
    Me.lblDI9.Name = "lblDI9"
    Me.lblDI9.Size = New System.Drawing.Size(30, 20)
    Me.lblDI9.TabIndex = 67
    Me.lblDI9.Text = "I9"
    Me.lblDI9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI8
    '
    Me.lblDI8.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI8.Location = New System.Drawing.Point(14, 194)
    Me.lblDI8.Name = "lblDI8"
    Me.lblDI8.Size = New System.Drawing.Size(30, 20)
    Me.lblDI8.TabIndex = 66
    Me.lblDI8.Text = "I8"
    Me.lblDI8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtDI0
    '
    Me.txtDI0.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDI0.ForeColor = System.Drawing.Color.Brown
    Me.txtDI0.Location = New System.Drawing.Point(46, 18)
    Me.txtDI0.MaxLength = 100
    Me.txtDI0.Name = "txtDI0"
    Me.txtDI0.Size = New System.Drawing.Size(303, 21)
    Me.txtDI0.TabIndex = 0
    '
    'lblDI7
    '
    Me.lblDI7.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI7.Location = New System.Drawing.Point(14, 172)
    Me.lblDI7.Name = "lblDI7"
    Me.lblDI7.Size = New System.Drawing.Size(30, 20)
    Me.lblDI7.TabIndex = 64
    Me.lblDI7.Text = "I7"
    Me.lblDI7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI6
    '
    Me.lblDI6.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI6.Location = New System.Drawing.Point(14, 150)
    Me.lblDI6.Name = "lblDI6"
    Me.lblDI6.Size = New System.Drawing.Size(30, 20)
    Me.lblDI6.TabIndex = 63
    Me.lblDI6.Text = "I6"
    Me.lblDI6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI5
    '
    Me.lblDI5.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI5.Location = New System.Drawing.Point(14, 128)
    Me.lblDI5.Name = "lblDI5"
    Me.lblDI5.Size = New System.Drawing.Size(30, 20)
    Me.lblDI5.TabIndex = 62
    Me.lblDI5.Text = "I5"
    Me.lblDI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI4
    '
    Me.lblDI4.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI4.Location = New System.Drawing.Point(14, 106)
    Me.lblDI4.Name = "lblDI4"
    Me.lblDI4.Size = New System.Drawing.Size(30, 20)
    Me.lblDI4.TabIndex = 61
    Me.lblDI4.Text = "I4"
    Me.lblDI4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI3
    '
    Me.lblDI3.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI3.Location = New System.Drawing.Point(14, 84)
    Me.lblDI3.Name = "lblDI3"
    Me.lblDI3.Size = New System.Drawing.Size(30, 20)
    Me.lblDI3.TabIndex = 60
    Me.lblDI3.Text = "I3"
    Me.lblDI3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI2
    '
    Me.lblDI2.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI2.Location = New System.Drawing.Point(14, 62)
    Me.lblDI2.Name = "lblDI2"
    Me.lblDI2.Size = New System.Drawing.Size(30, 20)
    Me.lblDI2.TabIndex = 59
    Me.lblDI2.Text = "I2"
    Me.lblDI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI1
    '
    Me.lblDI1.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI1.Location = New System.Drawing.Point(14, 40)
    Me.lblDI1.Name = "lblDI1"
    Me.lblDI1.Size = New System.Drawing.Size(30, 20)
    Me.lblDI1.TabIndex = 58
    Me.lblDI1.Text = "I1"
    Me.lblDI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDI0
    '
    Me.lblDI0.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.lblDI0.Location = New System.Drawing.Point(14, 18)
    Me.lblDI0.Name = "lblDI0"
    Me.lblDI0.Size = New System.Drawing.Size(30, 20)
    Me.lblDI0.TabIndex = 57
    Me.lblDI0.Text = "I0"
    Me.lblDI0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TabDQ
    '
    Me.TabDQ.BackColor = System.Drawing.SystemColors.Control
    Me.TabDQ.Controls.Add(Me.txtDQ15)
    Me.TabDQ.Controls.Add(Me.txtDQ14)
    Me.TabDQ.Controls.Add(Me.txtDQ13)
    Me.TabDQ.Controls.Add(Me.txtDQ12)
    Me.TabDQ.Controls.Add(Me.txtDQ11)
    Me.TabDQ.Controls.Add(Me.txtDQ10)
    Me.TabDQ.Controls.Add(Me.txtDQ9)
    Me.TabDQ.Controls.Add(Me.txtDQ8)
    Me.TabDQ.Controls.Add(Me.txtDQ7)
    Me.TabDQ.Controls.Add(Me.txtDQ6)
    Me.TabDQ.Controls.Add(Me.txtDQ5)
    Me.TabDQ.Controls.Add(Me.txtDQ4)
    Me.TabDQ.Controls.Add(Me.txtDQ3)
    Me.TabDQ.Controls.Add(Me.txtDQ2)
    Me.TabDQ.Controls.Add(Me.txtDQ1)
    Me.TabDQ.Controls.Add(Me.Label1)
    Me.TabDQ.Controls.Add(Me.Label2)
    Me.TabDQ.Controls.Add(Me.Label3)
    Me.TabDQ.Controls.Add(Me.Label4)
    Me.TabDQ.Controls.Add(Me.Label5)
    Me.TabDQ.Controls.Add(Me.Label6)
    Me.TabDQ.Controls.Add(Me.Label7)
    Me.TabDQ.Controls.Add(Me.Label8)
    Me.TabDQ.Controls.Add(Me.txtDQ0)
    Me.TabDQ.Controls.Add(Me.Label9)
    Me.TabDQ.Controls.Add(Me.Label10)
    Me.TabDQ.Controls.Add(Me.Label11)
    Me.TabDQ.Controls.Add(Me.Label12)
    Me.TabDQ.Controls.Add(Me.Label13)
    Me.TabDQ.Controls.Add(Me.Label14)
    Me.TabDQ.Controls.Add(Me.Label15)
    Me.TabDQ.Controls.Add(Me.Label16)
    Me.TabDQ.Location = New System.Drawing.Point(4, 24)
    Me.TabDQ.Name = "TabDQ"
    Me.TabDQ.Padding = New System.Windows.Forms.Padding(3)
    Me.TabDQ.Size = New System.Drawing.Size(718, 398)
    Me.TabDQ.TabIndex = 1
    Me.TabDQ.Text = " Digital Output "
    '
    'txtDQ15
    '
    Me.txtDQ15.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ15.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ15.Location = New System.Drawing.Point(46, 348)
    Me.txtDQ15.MaxLength = 100
    Me.txtDQ15.Name = "txtDQ15"
    Me.txtDQ15.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ15.TabIndex = 15
    '
    'txtDQ14
    '
    Me.txtDQ14.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ14.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ14.Location = New System.Drawing.Point(46, 326)
    Me.txtDQ14.MaxLength = 100
    Me.txtDQ14.Name = "txtDQ14"
    Me.txtDQ14.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ14.TabIndex = 14
    '
    'txtDQ13
    '
    Me.txtDQ13.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ13.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ13.Location = New System.Drawing.Point(46, 304)
    Me.txtDQ13.MaxLength = 100
    Me.txtDQ13.Name = "txtDQ13"
    Me.txtDQ13.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ13.TabIndex = 13
    '
    'txtDQ12
    '
    Me.txtDQ12.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ12.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ12.Location = New System.Drawing.Point(46, 282)
    Me.txtDQ12.MaxLength = 100
    Me.txtDQ12.Name = "txtDQ12"
    Me.txtDQ12.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ12.TabIndex = 12
    '
    'txtDQ11
    '
    Me.txtDQ11.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ11.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ11.Location = New System.Drawing.Point(46, 260)
    Me.txtDQ11.MaxLength = 100
    Me.txtDQ11.Name = "txtDQ11"
    Me.txtDQ11.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ11.TabIndex = 11
    '
    'txtDQ10
    '
    Me.txtDQ10.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ10.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ10.Location = New System.Drawing.Point(46, 238)
    Me.txtDQ10.MaxLength = 100
    Me.txtDQ10.Name = "txtDQ10"
    Me.txtDQ10.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ10.TabIndex = 10
    '
    'txtDQ9
    '
    Me.txtDQ9.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ9.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ9.Location = New System.Drawing.Point(46, 216)
    Me.txtDQ9.MaxLength = 100
    Me.txtDQ9.Name = "txtDQ9"
    Me.txtDQ9.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ9.TabIndex = 9
    '
    'txtDQ8
    '
    Me.txtDQ8.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ8.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ8.Location = New System.Drawing.Point(46, 194)
    Me.txtDQ8.MaxLength = 100
    Me.txtDQ8.Name = "txtDQ8"
    Me.txtDQ8.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ8.TabIndex = 8
    '
    'txtDQ7
    '
    Me.txtDQ7.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ7.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ7.Location = New System.Drawing.Point(46, 172)
    Me.txtDQ7.MaxLength = 100
    Me.txtDQ7.Name = "txtDQ7"
    Me.txtDQ7.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ7.TabIndex = 7
    '
    'txtDQ6
    '
    Me.txtDQ6.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ6.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ6.Location = New System.Drawing.Point(46, 150)
    Me.txtDQ6.MaxLength = 100
    Me.txtDQ6.Name = "txtDQ6"
    Me.txtDQ6.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ6.TabIndex = 6
    '
    'txtDQ5
    '
    Me.txtDQ5.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ5.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ5.Location = New System.Drawing.Point(46, 128)
    Me.txtDQ5.MaxLength = 100
    Me.txtDQ5.Name = "txtDQ5"
    Me.txtDQ5.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ5.TabIndex = 5
    '
    'txtDQ4
    '
    Me.txtDQ4.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ4.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ4.Location = New System.Drawing.Point(46, 106)
    Me.txtDQ4.MaxLength = 100
    Me.txtDQ4.Name = "txtDQ4"
    Me.txtDQ4.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ4.TabIndex = 4
    '
    'txtDQ3
    '
    Me.txtDQ3.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ3.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ3.Location = New System.Drawing.Point(46, 84)
    Me.txtDQ3.MaxLength = 100
    Me.txtDQ3.Name = "txtDQ3"
    Me.txtDQ3.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ3.TabIndex = 3
    '
    'txtDQ2
    '
    Me.txtDQ2.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ2.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ2.Location = New System.Drawing.Point(46, 62)
    Me.txtDQ2.MaxLength = 100
    Me.txtDQ2.Name = "txtDQ2"
    Me.txtDQ2.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ2.TabIndex = 2
    '
    'txtDQ1
    '
    Me.txtDQ1.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ1.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ1.Location = New System.Drawing.Point(46, 40)
    Me.txtDQ1.MaxLength = 100
    Me.txtDQ1.Name = "txtDQ1"
    Me.txtDQ1.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ1.TabIndex = 1
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label1.Location = New System.Drawing.Point(14, 348)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(30, 20)
    Me.Label1.TabIndex = 105
    Me.Label1.Text = "Q15"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label2.Location = New System.Drawing.Point(14, 326)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(30, 20)
    Me.Label2.TabIndex = 104
    Me.Label2.Text = "Q14"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label3.Location = New System.Drawing.Point(14, 304)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(30, 20)
    Me.Label3.TabIndex = 103
    Me.Label3.Text = "Q13"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label4
    '
    Me.Label4.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label4.Location = New System.Drawing.Point(14, 282)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(30, 20)
    Me.Label4.TabIndex = 102
    Me.Label4.Text = "Q12"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label5
    '
    Me.Label5.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label5.Location = New System.Drawing.Point(14, 260)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(30, 20)
    Me.Label5.TabIndex = 101
    Me.Label5.Text = "Q11"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label6
    '
    Me.Label6.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label6.Location = New System.Drawing.Point(14, 238)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(30, 20)
    Me.Label6.TabIndex = 100
    Me.Label6.Text = "Q10"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label7
    '
    Me.Label7.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label7.Location = New System.Drawing.Point(14, 216)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(30, 20)
    Me.Label7.TabIndex = 99
    Me.Label7.Text = "Q9"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label8
    '
    Me.Label8.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label8.Location = New System.Drawing.Point(14, 194)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(30, 20)
    Me.Label8.TabIndex = 98
    Me.Label8.Text = "Q8"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtDQ0
    '
    Me.txtDQ0.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtDQ0.ForeColor = System.Drawing.Color.Brown
    Me.txtDQ0.Location = New System.Drawing.Point(46, 18)
    Me.txtDQ0.MaxLength = 100
    Me.txtDQ0.Name = "txtDQ0"
    Me.txtDQ0.Size = New System.Drawing.Size(303, 21)
    Me.txtDQ0.TabIndex = 0
    '
    'Label9
    '
    Me.Label9.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label9.Location = New System.Drawing.Point(14, 172)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(30, 20)
    Me.Label9.TabIndex = 97
    Me.Label9.Text = "Q7"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label10
    '
    Me.Label10.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label10.Location = New System.Drawing.Point(14, 150)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(30, 20)
    Me.Label10.TabIndex = 96
    Me.Label10.Text = "Q6"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label11
    '
    Me.Label11.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label11.Location = New System.Drawing.Point(14, 128)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(30, 20)
    Me.Label11.TabIndex = 95
    Me.Label11.Text = "Q5"
    Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label12
    '
    Me.Label12.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label12.Location = New System.Drawing.Point(14, 106)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(30, 20)
    Me.Label12.TabIndex = 94
    Me.Label12.Text = "Q4"
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label13
    '
    Me.Label13.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label13.Location = New System.Drawing.Point(14, 84)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(30, 20)
    Me.Label13.TabIndex = 93
    Me.Label13.Text = "Q3"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label14
    '
    Me.Label14.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label14.Location = New System.Drawing.Point(14, 62)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(30, 20)
    Me.Label14.TabIndex = 92
    Me.Label14.Text = "Q2"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label15
    '
    Me.Label15.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label15.Location = New System.Drawing.Point(14, 40)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(30, 20)
    Me.Label15.TabIndex = 91
    Me.Label15.Text = "Q1"
    Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label16
    '
    Me.Label16.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label16.Location = New System.Drawing.Point(14, 18)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(30, 20)
    Me.Label16.TabIndex = 90
    Me.Label16.Text = "Q0"
    Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TabAI
    '
    Me.TabAI.BackColor = System.Drawing.SystemColors.Control
    Me.TabAI.Controls.Add(Me.txtAI7)
    Me.TabAI.Controls.Add(Me.txtAI6)
    Me.TabAI.Controls.Add(Me.txtAI5)
    Me.TabAI.Controls.Add(Me.txtAI4)
    Me.TabAI.Controls.Add(Me.txtAI3)
    Me.TabAI.Controls.Add(Me.txtAI2)
    Me.TabAI.Controls.Add(Me.txtAI1)
    Me.TabAI.Controls.Add(Me.txtAI0)
    Me.TabAI.Controls.Add(Me.Label17)
    Me.TabAI.Controls.Add(Me.Label18)
    Me.TabAI.Controls.Add(Me.Label19)
    Me.TabAI.Controls.Add(Me.Label20)
    Me.TabAI.Controls.Add(Me.Label21)
    Me.TabAI.Controls.Add(Me.Label22)
    Me.TabAI.Controls.Add(Me.Label23)
    Me.TabAI.Controls.Add(Me.Label24)
    Me.TabAI.Location = New System.Drawing.Point(4, 24)
    Me.TabAI.Name = "TabAI"
    Me.TabAI.Size = New System.Drawing.Size(718, 398)
    Me.TabAI.TabIndex = 2
    Me.TabAI.Text = " Analog Input "
    '
    'txtAI7
    '
    Me.txtAI7.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI7.ForeColor = System.Drawing.Color.Brown
    Me.txtAI7.Location = New System.Drawing.Point(46, 172)
    Me.txtAI7.MaxLength = 100
    Me.txtAI7.Name = "txtAI7"
    Me.txtAI7.Size = New System.Drawing.Size(303, 21)
    Me.txtAI7.TabIndex = 7
    '
    'txtAI6
    '
    Me.txtAI6.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI6.ForeColor = System.Drawing.Color.Brown
    Me.txtAI6.Location = New System.Drawing.Point(46, 150)
    Me.txtAI6.MaxLength = 100
    Me.txtAI6.Name = "txtAI6"
    Me.txtAI6.Size = New System.Drawing.Size(303, 21)
    Me.txtAI6.TabIndex = 6
    '
    'txtAI5
    '
    Me.txtAI5.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI5.ForeColor = System.Drawing.Color.Brown
    Me.txtAI5.Location = New System.Drawing.Point(46, 128)
    Me.txtAI5.MaxLength = 100
    Me.txtAI5.Name = "txtAI5"
    Me.txtAI5.Size = New System.Drawing.Size(303, 21)
    Me.txtAI5.TabIndex = 5
    '
    'txtAI4
    '
    Me.txtAI4.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI4.ForeColor = System.Drawing.Color.Brown
    Me.txtAI4.Location = New System.Drawing.Point(46, 106)
    Me.txtAI4.MaxLength = 100
    Me.txtAI4.Name = "txtAI4"
    Me.txtAI4.Size = New System.Drawing.Size(303, 21)
    Me.txtAI4.TabIndex = 4
    '
    'txtAI3
    '
    Me.txtAI3.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI3.ForeColor = System.Drawing.Color.Brown
    Me.txtAI3.Location = New System.Drawing.Point(46, 84)
    Me.txtAI3.MaxLength = 100
    Me.txtAI3.Name = "txtAI3"
    Me.txtAI3.Size = New System.Drawing.Size(303, 21)
    Me.txtAI3.TabIndex = 3
    '
    'txtAI2
    '
    Me.txtAI2.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI2.ForeColor = System.Drawing.Color.Brown
    Me.txtAI2.Location = New System.Drawing.Point(46, 62)
    Me.txtAI2.MaxLength = 100
    Me.txtAI2.Name = "txtAI2"
    Me.txtAI2.Size = New System.Drawing.Size(303, 21)
    Me.txtAI2.TabIndex = 2
    '
    'txtAI1
    '
    Me.txtAI1.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI1.ForeColor = System.Drawing.Color.Brown
    Me.txtAI1.Location = New System.Drawing.Point(46, 40)
    Me.txtAI1.MaxLength = 100
    Me.txtAI1.Name = "txtAI1"
    Me.txtAI1.Size = New System.Drawing.Size(303, 21)
    Me.txtAI1.TabIndex = 1
    '
    'txtAI0
    '
    Me.txtAI0.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAI0.ForeColor = System.Drawing.Color.Brown
    Me.txtAI0.Location = New System.Drawing.Point(46, 18)
    Me.txtAI0.MaxLength = 100
    Me.txtAI0.Name = "txtAI0"
    Me.txtAI0.Size = New System.Drawing.Size(303, 21)
    Me.txtAI0.TabIndex = 0
    '
    'Label17
    '
    Me.Label17.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label17.Location = New System.Drawing.Point(14, 172)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(30, 20)
    Me.Label17.TabIndex = 80
    Me.Label17.Text = "AI7"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label18
    '
    Me.Label18.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label18.Location = New System.Drawing.Point(14, 150)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(30, 20)
    Me.Label18.TabIndex = 79
    Me.Label18.Text = "AI6"
    Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label19
    '
    Me.Label19.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label19.Location = New System.Drawing.Point(14, 128)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(30, 20)
    Me.Label19.TabIndex = 78
    Me.Label19.Text = "AI5"
    Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label20
    '
    Me.Label20.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label20.Location = New System.Drawing.Point(14, 106)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(30, 20)
    Me.Label20.TabIndex = 77
    Me.Label20.Text = "AI4"
    Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label21
    '
    Me.Label21.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label21.Location = New System.Drawing.Point(14, 84)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(30, 20)
    Me.Label21.TabIndex = 76
    Me.Label21.Text = "AI3"
    Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label22
    '
    Me.Label22.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label22.Location = New System.Drawing.Point(14, 62)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(30, 20)
    Me.Label22.TabIndex = 75
    Me.Label22.Text = "AI2"
    Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label23
    '
    Me.Label23.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label23.Location = New System.Drawing.Point(14, 40)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(30, 20)
    Me.Label23.TabIndex = 74
    Me.Label23.Text = "AI1"
    Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label24
    '
    Me.Label24.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label24.Location = New System.Drawing.Point(14, 18)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(30, 20)
    Me.Label24.TabIndex = 73
    Me.Label24.Text = "AI0"
    Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TabAQ
    '
    Me.TabAQ.BackColor = System.Drawing.SystemColors.Control
    Me.TabAQ.Controls.Add(Me.txtAQ3)
    Me.TabAQ.Controls.Add(Me.txtAQ2)
    Me.TabAQ.Controls.Add(Me.txtAQ1)
    Me.TabAQ.Controls.Add(Me.txtAQ0)
    Me.TabAQ.Controls.Add(Me.Label25)
    Me.TabAQ.Controls.Add(Me.Label26)
    Me.TabAQ.Controls.Add(Me.Label27)
    Me.TabAQ.Controls.Add(Me.Label28)
    Me.TabAQ.Location = New System.Drawing.Point(4, 24)
    Me.TabAQ.Name = "TabAQ"
    Me.TabAQ.Size = New System.Drawing.Size(718, 398)
    Me.TabAQ.TabIndex = 3
    Me.TabAQ.Text = " Analog Output "
    '
    'txtAQ3
    '
    Me.txtAQ3.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAQ3.ForeColor = System.Drawing.Color.Brown
    Me.txtAQ3.Location = New System.Drawing.Point(46, 84)
    Me.txtAQ3.MaxLength = 100
    Me.txtAQ3.Name = "txtAQ3"
    Me.txtAQ3.Size = New System.Drawing.Size(303, 21)
    Me.txtAQ3.TabIndex = 3
    '
    'txtAQ2
    '
    Me.txtAQ2.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAQ2.ForeColor = System.Drawing.Color.Brown
    Me.txtAQ2.Location = New System.Drawing.Point(46, 62)
    Me.txtAQ2.MaxLength = 100
    Me.txtAQ2.Name = "txtAQ2"
    Me.txtAQ2.Size = New System.Drawing.Size(303, 21)
    Me.txtAQ2.TabIndex = 2
    '
    'txtAQ1
    '
    Me.txtAQ1.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAQ1.ForeColor = System.Drawing.Color.Brown
    Me.txtAQ1.Location = New System.Drawing.Point(46, 40)
    Me.txtAQ1.MaxLength = 100
    Me.txtAQ1.Name = "txtAQ1"
    Me.txtAQ1.Size = New System.Drawing.Size(303, 21)
    Me.txtAQ1.TabIndex = 1
    '
    'txtAQ0
    '
    Me.txtAQ0.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAQ0.ForeColor = System.Drawing.Color.Brown
    Me.txtAQ0.Location = New System.Drawing.Point(46, 18)
    Me.txtAQ0.MaxLength = 100
    Me.txtAQ0.Name = "txtAQ0"
    Me.txtAQ0.Size = New System.Drawing.Size(303, 21)
    Me.txtAQ0.TabIndex = 0
    '
    'Label25
    '
    Me.Label25.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label25.Location = New System.Drawing.Point(14, 84)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(30, 20)
    Me.Label25.TabIndex = 84
    Me.Label25.Text = "AQ3"
    Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label26
    '
    Me.Label26.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label26.Location = New System.Drawing.Point(14, 62)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(30, 20)
    Me.Label26.TabIndex = 83
    Me.Label26.Text = "AQ2"
    Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label27
    '
    Me.Label27.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label27.Location = New System.Drawing.Point(14, 40)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(30, 20)
    Me.Label27.TabIndex = 82
    Me.Label27.Text = "AQ1"
    Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label28
    '
    Me.Label28.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.Label28.Location = New System.Drawing.Point(14, 18)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(30, 20)
    Me.Label28.TabIndex = 81
    Me.Label28.Text = "AQ0"
    Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TabAbout
    '
    Me.TabAbout.BackColor = System.Drawing.SystemColors.Control
    Me.TabAbout.Controls.Add(Me.GroupBox2)
    Me.TabAbout.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabAbout.Location = New System.Drawing.Point(4, 21)
    Me.TabAbout.Name = "TabAbout"
    Me.TabAbout.Size = New System.Drawing.Size(740, 441)
    Me.TabAbout.TabIndex = 2
    Me.TabAbout.Text = "   About   "
    '
    'TimerRTC
    '
    Me.TimerRTC.Interval = 1000
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.lblObvirexVersion)
    Me.GroupBox2.Controls.Add(Me.lblVersion)
    Me.GroupBox2.Controls.Add(Me.lblCopyRight)
    Me.GroupBox2.Controls.Add(Me.lblAllRights)
    Me.GroupBox2.Controls.Add(Me.lblCompany)
    Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox2.Location = New System.Drawing.Point(50, 50)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(270, 170)
    Me.GroupBox2.TabIndex = 14
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = " WStation-Pro "
    '
    'lblObvirexVersion
    '
    Me.lblObvirexVersion.AutoSize = True
    Me.lblObvirexVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblObvirexVersion.Location = New System.Drawing.Point(94, 39)
    Me.lblObvirexVersion.Name = "lblObvirexVersion"
    Me.lblObvirexVersion.Size = New System.Drawing.Size(34, 15)
    Me.lblObvirexVersion.TabIndex = 18
    Me.lblObvirexVersion.Text = "1.0.4"
    '
    'lblVersion
    '
    Me.lblVersion.AutoSize = True
    Me.lblVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblVersion.Location = New System.Drawing.Point(41, 39)
    Me.lblVersion.Name = "lblVersion"
    Me.lblVersion.Size = New System.Drawing.Size(55, 15)
    Me.lblVersion.TabIndex = 17
    Me.lblVersion.Text = "Version :"
    '
    'lblCopyRight
    '
    Me.lblCopyRight.AutoSize = True
    Me.lblCopyRight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCopyRight.Location = New System.Drawing.Point(41, 95)
    Me.lblCopyRight.Name = "lblCopyRight"
    Me.lblCopyRight.Size = New System.Drawing.Size(183, 15)
    Me.lblCopyRight.TabIndex = 16
    Me.lblCopyRight.Text = "Copyright (C) 2015 Brightfield Automation."
    '
    'lblAllRights
    '
    Me.lblAllRights.AutoSize = True
    Me.lblAllRights.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAllRights.Location = New System.Drawing.Point(41, 123)
    Me.lblAllRights.Name = "lblAllRights"
    Me.lblAllRights.Size = New System.Drawing.Size(108, 15)
    Me.lblAllRights.TabIndex = 15
    Me.lblAllRights.Text = "All rights reserved."
    '
    'lblCompany
    '
    Me.lblCompany.AutoSize = True
    Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCompany.Location = New System.Drawing.Point(41, 67)
    Me.lblCompany.Name = "lblCompany"
    Me.lblCompany.Size = New System.Drawing.Size(155, 15)
    Me.lblCompany.TabIndex = 14
    Me.lblCompany.Text = "http://www.brightfield-automation.example"
    '
    'TimerPolling
    '
    Me.TimerPolling.Interval = 1000
    '
    'frmMisc
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(762, 480)
    Me.ControlBox = False
    Me.Controls.Add(Me.SSTabMisc)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmMisc"
    Me.Text = "Miscellaneous"
    Me.SSTabMisc.ResumeLayout(False)
    Me.TabRTC.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.TabAlias.ResumeLayout(False)
    Me.SSTabAlias.ResumeLayout(False)
    Me.TabDI.ResumeLayout(False)
    Me.TabDI.PerformLayout()
    Me.TabDQ.ResumeLayout(False)
    Me.TabDQ.PerformLayout()
    Me.TabAI.ResumeLayout(False)
    Me.TabAI.PerformLayout()
    Me.TabAQ.ResumeLayout(False)
    Me.TabAQ.PerformLayout()
    Me.TabAbout.ResumeLayout(False)
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.ResumeLayout(False)

End Sub
End Class
