Partial Class frmStation
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStation))
        Me.SSTabStation = New System.Windows.Forms.TabControl
        Me.TabDI = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblDI31 = New System.Windows.Forms.Label
        Me.lblDI30 = New System.Windows.Forms.Label
        Me.lblDI29 = New System.Windows.Forms.Label
        Me.lblDI28 = New System.Windows.Forms.Label
        Me.lblDI27 = New System.Windows.Forms.Label
        Me.lblDI26 = New System.Windows.Forms.Label
        Me.lblDI25 = New System.Windows.Forms.Label
        Me.lblDI24 = New System.Windows.Forms.Label
        Me.cmdDI31 = New System.Windows.Forms.Button
        Me.cmdDI30 = New System.Windows.Forms.Button
        Me.cmdDI29 = New System.Windows.Forms.Button
        Me.cmdDI28 = New System.Windows.Forms.Button
        Me.cmdDI27 = New System.Windows.Forms.Button
        Me.cmdDI26 = New System.Windows.Forms.Button
        Me.cmdDI25 = New System.Windows.Forms.Button
        Me.cmdDI24 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblDI23 = New System.Windows.Forms.Label
        Me.lblDI22 = New System.Windows.Forms.Label
        Me.lblDI21 = New System.Windows.Forms.Label
        Me.lblDI20 = New System.Windows.Forms.Label
        Me.lblDI19 = New System.Windows.Forms.Label
        Me.lblDI18 = New System.Windows.Forms.Label
        Me.lblDI17 = New System.Windows.Forms.Label
        Me.lblDI16 = New System.Windows.Forms.Label
        Me.cmdDI23 = New System.Windows.Forms.Button
        Me.cmdDI22 = New System.Windows.Forms.Button
        Me.cmdDI21 = New System.Windows.Forms.Button
        Me.cmdDI20 = New System.Windows.Forms.Button
        Me.cmdDI19 = New System.Windows.Forms.Button
        Me.cmdDI18 = New System.Windows.Forms.Button
        Me.cmdDI17 = New System.Windows.Forms.Button
        Me.cmdDI16 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblDI15 = New System.Windows.Forms.Label
        Me.lblDI14 = New System.Windows.Forms.Label
        Me.lblDI13 = New System.Windows.Forms.Label
        Me.lblDI12 = New System.Windows.Forms.Label
        Me.lblDI11 = New System.Windows.Forms.Label
        Me.lblDI10 = New System.Windows.Forms.Label
        Me.lblDI9 = New System.Windows.Forms.Label
        Me.lblDI8 = New System.Windows.Forms.Label
        Me.cmdDI8 = New System.Windows.Forms.Button
        Me.cmdDI9 = New System.Windows.Forms.Button
        Me.cmdDI10 = New System.Windows.Forms.Button
        Me.cmdDI11 = New System.Windows.Forms.Button
        Me.cmdDI12 = New System.Windows.Forms.Button
        Me.cmdDI13 = New System.Windows.Forms.Button
        Me.cmdDI14 = New System.Windows.Forms.Button
        Me.cmdDI15 = New System.Windows.Forms.Button
        Me.grpDI = New System.Windows.Forms.GroupBox
        Me.lblDI7 = New System.Windows.Forms.Label
        Me.lblDI6 = New System.Windows.Forms.Label
        Me.lblDI5 = New System.Windows.Forms.Label
        Me.lblDI4 = New System.Windows.Forms.Label
        Me.lblDI3 = New System.Windows.Forms.Label
        Me.lblDI2 = New System.Windows.Forms.Label
        Me.lblDI1 = New System.Windows.Forms.Label
        Me.lblDI0 = New System.Windows.Forms.Label
        Me.cmdDI0 = New System.Windows.Forms.Button
        Me.cmdDI1 = New System.Windows.Forms.Button
        Me.cmdDI2 = New System.Windows.Forms.Button
        Me.cmdDI3 = New System.Windows.Forms.Button
        Me.cmdDI4 = New System.Windows.Forms.Button
        Me.cmdDI5 = New System.Windows.Forms.Button
        Me.cmdDI6 = New System.Windows.Forms.Button
        Me.cmdDI7 = New System.Windows.Forms.Button
        Me.TabDQ = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblDQ15 = New System.Windows.Forms.Label
        Me.lblDQ14 = New System.Windows.Forms.Label
        Me.lblDQ13 = New System.Windows.Forms.Label
        Me.lblDQ12 = New System.Windows.Forms.Label
        Me.lblDQ11 = New System.Windows.Forms.Label
        Me.lblDQ10 = New System.Windows.Forms.Label
        Me.lblDQ9 = New System.Windows.Forms.Label
        Me.lblDQ8 = New System.Windows.Forms.Label
        Me.cmdDQ8 = New System.Windows.Forms.Button
        Me.cmdDQ9 = New System.Windows.Forms.Button
        Me.cmdDQ10 = New System.Windows.Forms.Button
        Me.cmdDQ11 = New System.Windows.Forms.Button
        Me.cmdDQ12 = New System.Windows.Forms.Button
        Me.cmdDQ13 = New System.Windows.Forms.Button
        Me.cmdDQ14 = New System.Windows.Forms.Button
        Me.cmdDQ15 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblDQ7 = New System.Windows.Forms.Label
        Me.lblDQ6 = New System.Windows.Forms.Label
        Me.lblDQ5 = New System.Windows.Forms.Label
        Me.lblDQ4 = New System.Windows.Forms.Label
        Me.lblDQ3 = New System.Windows.Forms.Label
        Me.lblDQ2 = New System.Windows.Forms.Label
        Me.lblDQ1 = New System.Windows.Forms.Label
        Me.lblDQ0 = New System.Windows.Forms.Label
        Me.cmdDQ0 = New System.Windows.Forms.Button
        Me.cmdDQ1 = New System.Windows.Forms.Button
        Me.cmdDQ2 = New System.Windows.Forms.Button
        Me.cmdDQ3 = New System.Windows.Forms.Button
        Me.cmdDQ4 = New System.Windows.Forms.Button
        Me.cmdDQ5 = New System.Windows.Forms.Button
        Me.cmdDQ6 = New System.Windows.Forms.Button
        Me.cmdDQ7 = New System.Windows.Forms.Button
        Me.TabAI = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblAI7 = New System.Windows.Forms.Label
        Me.lblAI6 = New System.Windows.Forms.Label
        Me.lblAI5 = New System.Windows.Forms.Label
        Me.lblAI4 = New System.Windows.Forms.Label
        Me.lblAI3 = New System.Windows.Forms.Label
        Me.lblAI2 = New System.Windows.Forms.Label
        Me.lblAI1 = New System.Windows.Forms.Label
        Me.lblAI0 = New System.Windows.Forms.Label
        Me.txtAI7 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtAI6 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtAI5 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtAI4 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtAI3 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtAI2 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtAI1 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtAI0 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TabAQ = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblAQ3 = New System.Windows.Forms.Label
        Me.lblAQ2 = New System.Windows.Forms.Label
        Me.lblAQ1 = New System.Windows.Forms.Label
        Me.lblAQ0 = New System.Windows.Forms.Label
        Me.txtAQ3 = New System.Windows.Forms.TextBox
        Me.txtAQ2 = New System.Windows.Forms.TextBox
        Me.txtAQ1 = New System.Windows.Forms.TextBox
        Me.txtAQ0 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TimerPolling = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SSTabStation.SuspendLayout()
        Me.TabDI.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpDI.SuspendLayout()
        Me.TabDQ.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabAI.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabAQ.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSTabStation
        '
        Me.SSTabStation.Controls.Add(Me.TabDI)
        Me.SSTabStation.Controls.Add(Me.TabDQ)
        Me.SSTabStation.Controls.Add(Me.TabAI)
        Me.SSTabStation.Controls.Add(Me.TabAQ)
        Me.SSTabStation.Location = New System.Drawing.Point(6, 6)
        Me.SSTabStation.Name = "SSTabStation"
        Me.SSTabStation.SelectedIndex = 0
        Me.SSTabStation.Size = New System.Drawing.Size(730, 450)
        Me.SSTabStation.TabIndex = 0
        '
        'TabDI
        '
        Me.TabDI.BackColor = System.Drawing.SystemColors.Control
        Me.TabDI.Controls.Add(Me.GroupBox3)
        Me.TabDI.Controls.Add(Me.GroupBox2)
        Me.TabDI.Controls.Add(Me.GroupBox1)
        Me.TabDI.Controls.Add(Me.grpDI)
        Me.TabDI.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDI.Location = New System.Drawing.Point(4, 21)
        Me.TabDI.Name = "TabDI"
        Me.TabDI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDI.Size = New System.Drawing.Size(722, 425)
        Me.TabDI.TabIndex = 0
        Me.TabDI.Text = " Digital Input "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblDI31)
        Me.GroupBox3.Controls.Add(Me.lblDI30)
        Me.GroupBox3.Controls.Add(Me.lblDI29)
        Me.GroupBox3.Controls.Add(Me.lblDI28)
        Me.GroupBox3.Controls.Add(Me.lblDI27)
        Me.GroupBox3.Controls.Add(Me.lblDI26)
        Me.GroupBox3.Controls.Add(Me.lblDI25)
        Me.GroupBox3.Controls.Add(Me.lblDI24)
        Me.GroupBox3.Controls.Add(Me.cmdDI31)
        Me.GroupBox3.Controls.Add(Me.cmdDI30)
        Me.GroupBox3.Controls.Add(Me.cmdDI29)
        Me.GroupBox3.Controls.Add(Me.cmdDI28)
        Me.GroupBox3.Controls.Add(Me.cmdDI27)
        Me.GroupBox3.Controls.Add(Me.cmdDI26)
        Me.GroupBox3.Controls.Add(Me.cmdDI25)
        Me.GroupBox3.Controls.Add(Me.cmdDI24)
        Me.GroupBox3.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(543, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(170, 370)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " I24 ~ I31 "
        '
        'lblDI31
        '
        Me.lblDI31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI31.Location = New System.Drawing.Point(55, 324)
        Me.lblDI31.Name = "lblDI31"
        Me.lblDI31.Size = New System.Drawing.Size(108, 20)
        Me.lblDI31.TabIndex = 55
        Me.lblDI31.Text = "I31"
        '
        'lblDI30
        '
        Me.lblDI30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI30.Location = New System.Drawing.Point(55, 283)
        Me.lblDI30.Name = "lblDI30"
        Me.lblDI30.Size = New System.Drawing.Size(108, 20)
        Me.lblDI30.TabIndex = 54
        Me.lblDI30.Text = "I30"
        '
        'lblDI29
        '
        Me.lblDI29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI29.Location = New System.Drawing.Point(55, 242)
        Me.lblDI29.Name = "lblDI29"
        Me.lblDI29.Size = New System.Drawing.Size(108, 20)
        Me.lblDI29.TabIndex = 53
        Me.lblDI29.Text = "I29"
        '
        'lblDI28
        '
        Me.lblDI28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI28.Location = New System.Drawing.Point(55, 201)
        Me.lblDI28.Name = "lblDI28"
        Me.lblDI28.Size = New System.Drawing.Size(108, 20)
        Me.lblDI28.TabIndex = 52
        Me.lblDI28.Text = "I28"
        '
        'lblDI27
        '
        Me.lblDI27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI27.Location = New System.Drawing.Point(55, 160)
        Me.lblDI27.Name = "lblDI27"
        Me.lblDI27.Size = New System.Drawing.Size(108, 20)
        Me.lblDI27.TabIndex = 51
        Me.lblDI27.Text = "I27"
        '
        'lblDI26
        '
        Me.lblDI26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI26.Location = New System.Drawing.Point(55, 119)
        Me.lblDI26.Name = "lblDI26"
        Me.lblDI26.Size = New System.Drawing.Size(108, 20)
        Me.lblDI26.TabIndex = 50
        Me.lblDI26.Text = "I26"
        '
        'lblDI25
        '
        Me.lblDI25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI25.Location = New System.Drawing.Point(55, 78)
        Me.lblDI25.Name = "lblDI25"
        Me.lblDI25.Size = New System.Drawing.Size(108, 20)
        Me.lblDI25.TabIndex = 49
        Me.lblDI25.Text = "I25"
        '
        'lblDI24
        '
        Me.lblDI24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI24.Location = New System.Drawing.Point(55, 37)
        Me.lblDI24.Name = "lblDI24"
        Me.lblDI24.Size = New System.Drawing.Size(108, 20)
        Me.lblDI24.TabIndex = 48
        Me.lblDI24.Text = "I24"
        '
        'cmdDI31
        '
        Me.cmdDI31.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI31.Image = CType(resources.GetObject("cmdDI31.Image"), System.Drawing.Image)
        Me.cmdDI31.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI31.Location = New System.Drawing.Point(6, 314)
        Me.cmdDI31.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI31.Name = "cmdDI31"
        Me.cmdDI31.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI31.TabIndex = 38
        Me.cmdDI31.Text = "I31"
        Me.cmdDI31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI31.UseVisualStyleBackColor = True
        '
        'cmdDI30
        '
        Me.cmdDI30.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI30.Image = CType(resources.GetObject("cmdDI30.Image"), System.Drawing.Image)
        Me.cmdDI30.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI30.Location = New System.Drawing.Point(6, 273)
        Me.cmdDI30.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI30.Name = "cmdDI30"
        Me.cmdDI30.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI30.TabIndex = 37
        Me.cmdDI30.Text = "I30"
        Me.cmdDI30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI30.UseVisualStyleBackColor = True
        '
        'cmdDI29
        '
        Me.cmdDI29.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI29.Image = CType(resources.GetObject("cmdDI29.Image"), System.Drawing.Image)
        Me.cmdDI29.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI29.Location = New System.Drawing.Point(6, 232)
        Me.cmdDI29.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI29.Name = "cmdDI29"
        Me.cmdDI29.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI29.TabIndex = 36
        Me.cmdDI29.Text = "I29"
        Me.cmdDI29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI29.UseVisualStyleBackColor = True
        '
        'cmdDI28
        '
        Me.cmdDI28.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI28.Image = CType(resources.GetObject("cmdDI28.Image"), System.Drawing.Image)
        Me.cmdDI28.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI28.Location = New System.Drawing.Point(6, 191)
        Me.cmdDI28.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI28.Name = "cmdDI28"
        Me.cmdDI28.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI28.TabIndex = 35
        Me.cmdDI28.Text = "I28"
        Me.cmdDI28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI28.UseVisualStyleBackColor = True
        '
        'cmdDI27
        '
        Me.cmdDI27.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI27.Image = CType(resources.GetObject("cmdDI27.Image"), System.Drawing.Image)
        Me.cmdDI27.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI27.Location = New System.Drawing.Point(6, 150)
        Me.cmdDI27.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI27.Name = "cmdDI27"
        Me.cmdDI27.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI27.TabIndex = 34
        Me.cmdDI27.Text = "I27"
        Me.cmdDI27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI27.UseVisualStyleBackColor = True
        '
        'cmdDI26
        '
        Me.cmdDI26.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI26.Image = CType(resources.GetObject("cmdDI26.Image"), System.Drawing.Image)
        Me.cmdDI26.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI26.Location = New System.Drawing.Point(6, 109)
        Me.cmdDI26.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI26.Name = "cmdDI26"
        Me.cmdDI26.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI26.TabIndex = 33
        Me.cmdDI26.Text = "I26"
        Me.cmdDI26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI26.UseVisualStyleBackColor = True
        '
        'cmdDI25
        '
        Me.cmdDI25.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI25.Image = CType(resources.GetObject("cmdDI25.Image"), System.Drawing.Image)
        Me.cmdDI25.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI25.Location = New System.Drawing.Point(6, 68)
        Me.cmdDI25.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI25.Name = "cmdDI25"
        Me.cmdDI25.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI25.TabIndex = 32
        Me.cmdDI25.Text = "I25"
        Me.cmdDI25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI25.UseVisualStyleBackColor = True
        '
        'cmdDI24
        '
        Me.cmdDI24.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI24.Image = CType(resources.GetObject("cmdDI24.Image"), System.Drawing.Image)
        Me.cmdDI24.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI24.Location = New System.Drawing.Point(6, 27)
        Me.cmdDI24.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI24.Name = "cmdDI24"
        Me.cmdDI24.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI24.TabIndex = 31
        Me.cmdDI24.Text = "I24"
        Me.cmdDI24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI24.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblDI23)
        Me.GroupBox2.Controls.Add(Me.lblDI22)
        Me.GroupBox2.Controls.Add(Me.lblDI21)
        Me.GroupBox2.Controls.Add(Me.lblDI20)
        Me.GroupBox2.Controls.Add(Me.lblDI19)
        Me.GroupBox2.Controls.Add(Me.lblDI18)
        Me.GroupBox2.Controls.Add(Me.lblDI17)
        Me.GroupBox2.Controls.Add(Me.lblDI16)
        Me.GroupBox2.Controls.Add(Me.cmdDI23)
        Me.GroupBox2.Controls.Add(Me.cmdDI22)
        Me.GroupBox2.Controls.Add(Me.cmdDI21)
        Me.GroupBox2.Controls.Add(Me.cmdDI20)
        Me.GroupBox2.Controls.Add(Me.cmdDI19)
        Me.GroupBox2.Controls.Add(Me.cmdDI18)
        Me.GroupBox2.Controls.Add(Me.cmdDI17)
        Me.GroupBox2.Controls.Add(Me.cmdDI16)
        Me.GroupBox2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(365, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 370)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " I16 ~ I23 "
        '
        'lblDI23
        '
        Me.lblDI23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI23.Location = New System.Drawing.Point(55, 324)
        Me.lblDI23.Name = "lblDI23"
        Me.lblDI23.Size = New System.Drawing.Size(108, 20)
        Me.lblDI23.TabIndex = 55
        Me.lblDI23.Text = "I23"
        '
        'lblDI22
        '
        Me.lblDI22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI22.Location = New System.Drawing.Point(55, 283)
        Me.lblDI22.Name = "lblDI22"
        Me.lblDI22.Size = New System.Drawing.Size(108, 20)
        Me.lblDI22.TabIndex = 54
        Me.lblDI22.Text = "I22"
        '
        'lblDI21
        '
        Me.lblDI21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI21.Location = New System.Drawing.Point(55, 242)
        Me.lblDI21.Name = "lblDI21"
        Me.lblDI21.Size = New System.Drawing.Size(108, 20)
        Me.lblDI21.TabIndex = 53
        Me.lblDI21.Text = "I21"
        '
        'lblDI20
        '
        Me.lblDI20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI20.Location = New System.Drawing.Point(55, 201)
        Me.lblDI20.Name = "lblDI20"
        Me.lblDI20.Size = New System.Drawing.Size(108, 20)
        Me.lblDI20.TabIndex = 52
        Me.lblDI20.Text = "I20"
        '
        'lblDI19
        '
        Me.lblDI19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI19.Location = New System.Drawing.Point(55, 160)
        Me.lblDI19.Name = "lblDI19"
        Me.lblDI19.Size = New System.Drawing.Size(108, 20)
        Me.lblDI19.TabIndex = 51
        Me.lblDI19.Text = "I19"
        '
        'lblDI18
        '
        Me.lblDI18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI18.Location = New System.Drawing.Point(55, 119)
        Me.lblDI18.Name = "lblDI18"
        Me.lblDI18.Size = New System.Drawing.Size(108, 20)
        Me.lblDI18.TabIndex = 50
        Me.lblDI18.Text = "I18"
        '
        'lblDI17
        '
        Me.lblDI17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI17.Location = New System.Drawing.Point(55, 78)
        Me.lblDI17.Name = "lblDI17"
        Me.lblDI17.Size = New System.Drawing.Size(108, 20)
        Me.lblDI17.TabIndex = 49
        Me.lblDI17.Text = "I17"
        '
        'lblDI16
        '
        Me.lblDI16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI16.Location = New System.Drawing.Point(55, 37)
        Me.lblDI16.Name = "lblDI16"
        Me.lblDI16.Size = New System.Drawing.Size(108, 20)
        Me.lblDI16.TabIndex = 48
        Me.lblDI16.Text = "I16"
        '
        'cmdDI23
        '
        Me.cmdDI23.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI23.Image = CType(resources.GetObject("cmdDI23.Image"), System.Drawing.Image)
        Me.cmdDI23.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI23.Location = New System.Drawing.Point(6, 314)
        Me.cmdDI23.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI23.Name = "cmdDI23"
        Me.cmdDI23.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI23.TabIndex = 28
        Me.cmdDI23.Text = "I23"
        Me.cmdDI23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI23.UseVisualStyleBackColor = True
        '
        'cmdDI22
        '
        Me.cmdDI22.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI22.Image = CType(resources.GetObject("cmdDI22.Image"), System.Drawing.Image)
        Me.cmdDI22.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI22.Location = New System.Drawing.Point(6, 273)
        Me.cmdDI22.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI22.Name = "cmdDI22"
        Me.cmdDI22.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI22.TabIndex = 27
        Me.cmdDI22.Text = "I22"
        Me.cmdDI22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI22.UseVisualStyleBackColor = True
        '
        'cmdDI21
        '
        Me.cmdDI21.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI21.Image = CType(resources.GetObject("cmdDI21.Image"), System.Drawing.Image)
        Me.cmdDI21.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI21.Location = New System.Drawing.Point(6, 232)
        Me.cmdDI21.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI21.Name = "cmdDI21"
        Me.cmdDI21.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI21.TabIndex = 26
        Me.cmdDI21.Text = "I21"
        Me.cmdDI21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI21.UseVisualStyleBackColor = True
        '
        'cmdDI20
        '
        Me.cmdDI20.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI20.Image = CType(resources.GetObject("cmdDI20.Image"), System.Drawing.Image)
        Me.cmdDI20.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI20.Location = New System.Drawing.Point(6, 191)
        Me.cmdDI20.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI20.Name = "cmdDI20"
        Me.cmdDI20.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI20.TabIndex = 25
        Me.cmdDI20.Text = "I20"
        Me.cmdDI20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI20.UseVisualStyleBackColor = True
        '
        'cmdDI19
        '
        Me.cmdDI19.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI19.Image = CType(resources.GetObject("cmdDI19.Image"), System.Drawing.Image)
        Me.cmdDI19.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI19.Location = New System.Drawing.Point(6, 150)
        Me.cmdDI19.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI19.Name = "cmdDI19"
        Me.cmdDI19.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI19.TabIndex = 24
        Me.cmdDI19.Text = "I19"
        Me.cmdDI19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI19.UseVisualStyleBackColor = True
        '
        'cmdDI18
        '
        Me.cmdDI18.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI18.Image = CType(resources.GetObject("cmdDI18.Image"), System.Drawing.Image)
        Me.cmdDI18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI18.Location = New System.Drawing.Point(6, 109)
        Me.cmdDI18.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI18.Name = "cmdDI18"
        Me.cmdDI18.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI18.TabIndex = 23
        Me.cmdDI18.Text = "I18"
        Me.cmdDI18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI18.UseVisualStyleBackColor = True
        '
        'cmdDI17
        '
        Me.cmdDI17.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI17.Image = CType(resources.GetObject("cmdDI17.Image"), System.Drawing.Image)
        Me.cmdDI17.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI17.Location = New System.Drawing.Point(6, 68)
        Me.cmdDI17.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI17.Name = "cmdDI17"
        Me.cmdDI17.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI17.TabIndex = 22
        Me.cmdDI17.Text = "I17"
        Me.cmdDI17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI17.UseVisualStyleBackColor = True
        '
        'cmdDI16
        '
        Me.cmdDI16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI16.Image = CType(resources.GetObject("cmdDI16.Image"), System.Drawing.Image)
        Me.cmdDI16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI16.Location = New System.Drawing.Point(6, 27)
        Me.cmdDI16.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI16.Name = "cmdDI16"
        Me.cmdDI16.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI16.TabIndex = 21
        Me.cmdDI16.Text = "I16"
        Me.cmdDI16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI16.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDI15)
        Me.GroupBox1.Controls.Add(Me.lblDI14)
        Me.GroupBox1.Controls.Add(Me.lblDI13)
        Me.GroupBox1.Controls.Add(Me.lblDI12)
        Me.GroupBox1.Controls.Add(Me.lblDI11)
        Me.GroupBox1.Controls.Add(Me.lblDI10)
        Me.GroupBox1.Controls.Add(Me.lblDI9)
        Me.GroupBox1.Controls.Add(Me.lblDI8)
        Me.GroupBox1.Controls.Add(Me.cmdDI8)
        Me.GroupBox1.Controls.Add(Me.cmdDI9)
        Me.GroupBox1.Controls.Add(Me.cmdDI10)
        Me.GroupBox1.Controls.Add(Me.cmdDI11)
        Me.GroupBox1.Controls.Add(Me.cmdDI12)
        Me.GroupBox1.Controls.Add(Me.cmdDI13)
        Me.GroupBox1.Controls.Add(Me.cmdDI14)
        Me.GroupBox1.Controls.Add(Me.cmdDI15)
        Me.GroupBox1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(187, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 370)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " I8 ~ I15 "
        '
        'lblDI15
        '
        Me.lblDI15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI15.Location = New System.Drawing.Point(55, 324)
        Me.lblDI15.Name = "lblDI15"
        Me.lblDI15.Size = New System.Drawing.Size(108, 20)
        Me.lblDI15.TabIndex = 55
        Me.lblDI15.Text = "I15"
        '
        'lblDI14
        '
        Me.lblDI14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI14.Location = New System.Drawing.Point(55, 283)
        Me.lblDI14.Name = "lblDI14"
        Me.lblDI14.Size = New System.Drawing.Size(108, 20)
        Me.lblDI14.TabIndex = 54
        Me.lblDI14.Text = "I14"
        '
        'lblDI13
        '
        Me.lblDI13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI13.Location = New System.Drawing.Point(55, 242)
        Me.lblDI13.Name = "lblDI13"
        Me.lblDI13.Size = New System.Drawing.Size(108, 20)
        Me.lblDI13.TabIndex = 53
        Me.lblDI13.Text = "I13"
        '
        'lblDI12
        '
        Me.lblDI12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI12.Location = New System.Drawing.Point(55, 201)
        Me.lblDI12.Name = "lblDI12"
        Me.lblDI12.Size = New System.Drawing.Size(108, 20)
        Me.lblDI12.TabIndex = 52
        Me.lblDI12.Text = "I12"
        '
        'lblDI11
        '
        Me.lblDI11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI11.Location = New System.Drawing.Point(55, 160)
        Me.lblDI11.Name = "lblDI11"
        Me.lblDI11.Size = New System.Drawing.Size(108, 20)
        Me.lblDI11.TabIndex = 51
        Me.lblDI11.Text = "I11"
        '
        'lblDI10
        '
        Me.lblDI10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI10.Location = New System.Drawing.Point(55, 119)
        Me.lblDI10.Name = "lblDI10"
        Me.lblDI10.Size = New System.Drawing.Size(108, 20)
        Me.lblDI10.TabIndex = 50
        Me.lblDI10.Text = "I10"
        '
        'lblDI9
        '
        Me.lblDI9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI9.Location = New System.Drawing.Point(55, 78)
        Me.lblDI9.Name = "lblDI9"
        Me.lblDI9.Size = New System.Drawing.Size(108, 20)
        Me.lblDI9.TabIndex = 49
        Me.lblDI9.Text = "I9"
        '
        'lblDI8
        '
        Me.lblDI8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI8.Location = New System.Drawing.Point(55, 37)
        Me.lblDI8.Name = "lblDI8"
        Me.lblDI8.Size = New System.Drawing.Size(108, 20)
        Me.lblDI8.TabIndex = 48
        Me.lblDI8.Text = "I8"
        '
        'cmdDI8
        '
        Me.cmdDI8.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI8.Image = CType(resources.GetObject("cmdDI8.Image"), System.Drawing.Image)
        Me.cmdDI8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI8.Location = New System.Drawing.Point(6, 27)
        Me.cmdDI8.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI8.Name = "cmdDI8"
        Me.cmdDI8.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI8.TabIndex = 11
        Me.cmdDI8.Text = "I8"
        Me.cmdDI8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI8.UseVisualStyleBackColor = True
        '
        'cmdDI9
        '
        Me.cmdDI9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI9.Image = CType(resources.GetObject("cmdDI9.Image"), System.Drawing.Image)
        Me.cmdDI9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI9.Location = New System.Drawing.Point(6, 68)
        Me.cmdDI9.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI9.Name = "cmdDI9"
        Me.cmdDI9.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI9.TabIndex = 12
        Me.cmdDI9.Text = "I9"
        Me.cmdDI9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI9.UseVisualStyleBackColor = True
        '
        'cmdDI10
        '
        Me.cmdDI10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI10.Image = CType(resources.GetObject("cmdDI10.Image"), System.Drawing.Image)
        Me.cmdDI10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI10.Location = New System.Drawing.Point(6, 109)
        Me.cmdDI10.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI10.Name = "cmdDI10"
        Me.cmdDI10.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI10.TabIndex = 13
        Me.cmdDI10.Text = "I10"
        Me.cmdDI10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI10.UseVisualStyleBackColor = True
        '
        'cmdDI11
        '
        Me.cmdDI11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI11.Image = CType(resources.GetObject("cmdDI11.Image"), System.Drawing.Image)
        Me.cmdDI11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI11.Location = New System.Drawing.Point(6, 150)
        Me.cmdDI11.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI11.Name = "cmdDI11"
        Me.cmdDI11.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI11.TabIndex = 14
        Me.cmdDI11.Text = "I11"
        Me.cmdDI11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI11.UseVisualStyleBackColor = True
        '
        'cmdDI12
        '
        Me.cmdDI12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI12.Image = CType(resources.GetObject("cmdDI12.Image"), System.Drawing.Image)
        Me.cmdDI12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI12.Location = New System.Drawing.Point(6, 191)
        Me.cmdDI12.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI12.Name = "cmdDI12"
        Me.cmdDI12.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI12.TabIndex = 15
        Me.cmdDI12.Text = "I12"
        Me.cmdDI12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI12.UseVisualStyleBackColor = True
        '
        'cmdDI13
        '
        Me.cmdDI13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI13.Image = CType(resources.GetObject("cmdDI13.Image"), System.Drawing.Image)
        Me.cmdDI13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI13.Location = New System.Drawing.Point(6, 232)
        Me.cmdDI13.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI13.Name = "cmdDI13"
        Me.cmdDI13.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI13.TabIndex = 16
        Me.cmdDI13.Text = "I13"
        Me.cmdDI13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI13.UseVisualStyleBackColor = True
        '
        'cmdDI14
        '
        Me.cmdDI14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI14.Image = CType(resources.GetObject("cmdDI14.Image"), System.Drawing.Image)
        Me.cmdDI14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI14.Location = New System.Drawing.Point(6, 273)
        Me.cmdDI14.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI14.Name = "cmdDI14"
        Me.cmdDI14.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI14.TabIndex = 17
        Me.cmdDI14.Text = "I14"
        Me.cmdDI14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI14.UseVisualStyleBackColor = True
        '
        'cmdDI15
        '
        Me.cmdDI15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI15.Image = CType(resources.GetObject("cmdDI15.Image"), System.Drawing.Image)
        Me.cmdDI15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI15.Location = New System.Drawing.Point(6, 314)
        Me.cmdDI15.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI15.Name = "cmdDI15"
        Me.cmdDI15.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI15.TabIndex = 18
        Me.cmdDI15.Text = "I15"
        Me.cmdDI15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI15.UseVisualStyleBackColor = True
        '
        'grpDI
        '
        Me.grpDI.Controls.Add(Me.lblDI7)
        Me.grpDI.Controls.Add(Me.lblDI6)
        Me.grpDI.Controls.Add(Me.lblDI5)
        Me.grpDI.Controls.Add(Me.lblDI4)
        Me.grpDI.Controls.Add(Me.lblDI3)
        Me.grpDI.Controls.Add(Me.lblDI2)
        Me.grpDI.Controls.Add(Me.lblDI1)
        Me.grpDI.Controls.Add(Me.lblDI0)
        Me.grpDI.Controls.Add(Me.cmdDI0)
        Me.grpDI.Controls.Add(Me.cmdDI1)
        Me.grpDI.Controls.Add(Me.cmdDI2)
        Me.grpDI.Controls.Add(Me.cmdDI3)
        Me.grpDI.Controls.Add(Me.cmdDI4)
        Me.grpDI.Controls.Add(Me.cmdDI5)
        Me.grpDI.Controls.Add(Me.cmdDI6)
        Me.grpDI.Controls.Add(Me.cmdDI7)
        Me.grpDI.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grpDI.Location = New System.Drawing.Point(9, 16)
        Me.grpDI.Margin = New System.Windows.Forms.Padding(2)
        Me.grpDI.Name = "grpDI"
        Me.grpDI.Padding = New System.Windows.Forms.Padding(2)
        Me.grpDI.Size = New System.Drawing.Size(170, 370)
        Me.grpDI.TabIndex = 0
        Me.grpDI.TabStop = False
        Me.grpDI.Text = " I0 ~ I7 "
        '
        'lblDI7
        '
        Me.lblDI7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI7.Location = New System.Drawing.Point(55, 324)
        Me.lblDI7.Name = "lblDI7"
        Me.lblDI7.Size = New System.Drawing.Size(108, 20)
        Me.lblDI7.TabIndex = 47
        Me.lblDI7.Text = "I7"
        '
        'lblDI6
        '
        Me.lblDI6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI6.Location = New System.Drawing.Point(55, 283)
        Me.lblDI6.Name = "lblDI6"
        Me.lblDI6.Size = New System.Drawing.Size(108, 20)
        Me.lblDI6.TabIndex = 46
        Me.lblDI6.Text = "I6"
        '
        'lblDI5
        '
        Me.lblDI5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI5.Location = New System.Drawing.Point(55, 242)
        Me.lblDI5.Name = "lblDI5"
        Me.lblDI5.Size = New System.Drawing.Size(108, 20)
        Me.lblDI5.TabIndex = 45
        Me.lblDI5.Text = "I5"
        '
        'lblDI4
        '
        Me.lblDI4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI4.Location = New System.Drawing.Point(55, 201)
        Me.lblDI4.Name = "lblDI4"
        Me.lblDI4.Size = New System.Drawing.Size(108, 20)
        Me.lblDI4.TabIndex = 44
        Me.lblDI4.Text = "I4"
        '
        'lblDI3
        '
        Me.lblDI3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI3.Location = New System.Drawing.Point(55, 160)
        Me.lblDI3.Name = "lblDI3"
        Me.lblDI3.Size = New System.Drawing.Size(108, 20)
        Me.lblDI3.TabIndex = 43
        Me.lblDI3.Text = "I3"
        '
        'lblDI2
        '
        Me.lblDI2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI2.Location = New System.Drawing.Point(55, 119)
        Me.lblDI2.Name = "lblDI2"
        Me.lblDI2.Size = New System.Drawing.Size(108, 20)
        Me.lblDI2.TabIndex = 42
        Me.lblDI2.Text = "I2"
        '
        'lblDI1
        '
        Me.lblDI1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI1.Location = New System.Drawing.Point(55, 78)
        Me.lblDI1.Name = "lblDI1"
        Me.lblDI1.Size = New System.Drawing.Size(108, 20)
        Me.lblDI1.TabIndex = 41
        Me.lblDI1.Text = "I1"
        '
        'lblDI0
        '
        Me.lblDI0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDI0.Location = New System.Drawing.Point(55, 37)
        Me.lblDI0.Name = "lblDI0"
        Me.lblDI0.Size = New System.Drawing.Size(108, 20)
        Me.lblDI0.TabIndex = 40
        Me.lblDI0.Text = "I0"
        '
        'cmdDI0
        '
        Me.cmdDI0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI0.Image = CType(resources.GetObject("cmdDI0.Image"), System.Drawing.Image)
        Me.cmdDI0.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI0.Location = New System.Drawing.Point(6, 27)
        Me.cmdDI0.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI0.Name = "cmdDI0"
        Me.cmdDI0.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI0.TabIndex = 1
        Me.cmdDI0.Text = "I0"
        Me.cmdDI0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI0.UseVisualStyleBackColor = True
        '
        'cmdDI1
        '
        Me.cmdDI1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI1.Image = CType(resources.GetObject("cmdDI1.Image"), System.Drawing.Image)
        Me.cmdDI1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI1.Location = New System.Drawing.Point(6, 68)
        Me.cmdDI1.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI1.Name = "cmdDI1"
        Me.cmdDI1.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI1.TabIndex = 2
        Me.cmdDI1.Text = "I1"
        Me.cmdDI1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI1.UseVisualStyleBackColor = True
        '
        'cmdDI2
        '
        Me.cmdDI2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI2.Image = CType(resources.GetObject("cmdDI2.Image"), System.Drawing.Image)
        Me.cmdDI2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI2.Location = New System.Drawing.Point(6, 109)
        Me.cmdDI2.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI2.Name = "cmdDI2"
        Me.cmdDI2.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI2.TabIndex = 3
        Me.cmdDI2.Text = "I2"
        Me.cmdDI2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI2.UseVisualStyleBackColor = True
        '
        'cmdDI3
        '
        Me.cmdDI3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI3.Image = CType(resources.GetObject("cmdDI3.Image"), System.Drawing.Image)
        Me.cmdDI3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI3.Location = New System.Drawing.Point(6, 150)
        Me.cmdDI3.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI3.Name = "cmdDI3"
        Me.cmdDI3.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI3.TabIndex = 4
        Me.cmdDI3.Text = "I3"
        Me.cmdDI3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI3.UseVisualStyleBackColor = True
        '
        'cmdDI4
        '
        Me.cmdDI4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI4.Image = CType(resources.GetObject("cmdDI4.Image"), System.Drawing.Image)
        Me.cmdDI4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI4.Location = New System.Drawing.Point(6, 191)
        Me.cmdDI4.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI4.Name = "cmdDI4"
        Me.cmdDI4.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI4.TabIndex = 5
        Me.cmdDI4.Text = "I4"
        Me.cmdDI4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI4.UseVisualStyleBackColor = True
        '
        'cmdDI5
        '
        Me.cmdDI5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI5.Image = CType(resources.GetObject("cmdDI5.Image"), System.Drawing.Image)
        Me.cmdDI5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI5.Location = New System.Drawing.Point(6, 232)
        Me.cmdDI5.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI5.Name = "cmdDI5"
        Me.cmdDI5.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI5.TabIndex = 6
        Me.cmdDI5.Text = "I5"
        Me.cmdDI5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI5.UseVisualStyleBackColor = True
        '
        'cmdDI6
        '
        Me.cmdDI6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI6.Image = CType(resources.GetObject("cmdDI6.Image"), System.Drawing.Image)
        Me.cmdDI6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI6.Location = New System.Drawing.Point(6, 273)
        Me.cmdDI6.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI6.Name = "cmdDI6"
        Me.cmdDI6.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI6.TabIndex = 7
        Me.cmdDI6.Text = "I6"
        Me.cmdDI6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI6.UseVisualStyleBackColor = True
        '
        'cmdDI7
        '
        Me.cmdDI7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDI7.Image = CType(resources.GetObject("cmdDI7.Image"), System.Drawing.Image)
        Me.cmdDI7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDI7.Location = New System.Drawing.Point(6, 314)
        Me.cmdDI7.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDI7.Name = "cmdDI7"
        Me.cmdDI7.Size = New System.Drawing.Size(45, 40)
        Me.cmdDI7.TabIndex = 8
        Me.cmdDI7.Text = "I7"
        Me.cmdDI7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDI7.UseVisualStyleBackColor = True
        '
        'TabDQ
        '
        Me.TabDQ.BackColor = System.Drawing.SystemColors.Control
        Me.TabDQ.Controls.Add(Me.GroupBox4)
        Me.TabDQ.Controls.Add(Me.GroupBox5)
        Me.TabDQ.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDQ.Location = New System.Drawing.Point(4, 21)
        Me.TabDQ.Name = "TabDQ"
        Me.TabDQ.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDQ.Size = New System.Drawing.Size(722, 425)
        Me.TabDQ.TabIndex = 1
        Me.TabDQ.Text = " Digital Output "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblDQ15)
        Me.GroupBox4.Controls.Add(Me.lblDQ14)
        Me.GroupBox4.Controls.Add(Me.lblDQ13)
        Me.GroupBox4.Controls.Add(Me.lblDQ12)
        Me.GroupBox4.Controls.Add(Me.lblDQ11)
        Me.GroupBox4.Controls.Add(Me.lblDQ10)
        Me.GroupBox4.Controls.Add(Me.lblDQ9)
        Me.GroupBox4.Controls.Add(Me.lblDQ8)
        Me.GroupBox4.Controls.Add(Me.cmdDQ8)
        Me.GroupBox4.Controls.Add(Me.cmdDQ9)
        Me.GroupBox4.Controls.Add(Me.cmdDQ10)
        Me.GroupBox4.Controls.Add(Me.cmdDQ11)
        Me.GroupBox4.Controls.Add(Me.cmdDQ12)
        Me.GroupBox4.Controls.Add(Me.cmdDQ13)
        Me.GroupBox4.Controls.Add(Me.cmdDQ14)
        Me.GroupBox4.Controls.Add(Me.cmdDQ15)
        Me.GroupBox4.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(278, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 370)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Q8 ~ Q15 "
        '
        'lblDQ15
        '
        Me.lblDQ15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ15.Location = New System.Drawing.Point(55, 324)
        Me.lblDQ15.Name = "lblDQ15"
        Me.lblDQ15.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ15.TabIndex = 55
        Me.lblDQ15.Text = "Q15"
        '
        'lblDQ14
        '
        Me.lblDQ14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ14.Location = New System.Drawing.Point(55, 283)
        Me.lblDQ14.Name = "lblDQ14"
        Me.lblDQ14.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ14.TabIndex = 54
        Me.lblDQ14.Text = "Q14"
        '
        'lblDQ13
        '
        Me.lblDQ13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ13.Location = New System.Drawing.Point(55, 242)
        Me.lblDQ13.Name = "lblDQ13"
        Me.lblDQ13.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ13.TabIndex = 53
        Me.lblDQ13.Text = "Q13"
        '
        'lblDQ12
        '
        Me.lblDQ12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ12.Location = New System.Drawing.Point(55, 201)
        Me.lblDQ12.Name = "lblDQ12"
        Me.lblDQ12.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ12.TabIndex = 52
        Me.lblDQ12.Text = "Q12"
        '
        'lblDQ11
        '
        Me.lblDQ11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ11.Location = New System.Drawing.Point(55, 160)
        Me.lblDQ11.Name = "lblDQ11"
        Me.lblDQ11.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ11.TabIndex = 51
        Me.lblDQ11.Text = "Q11"
        '
        'lblDQ10
        '
        Me.lblDQ10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ10.Location = New System.Drawing.Point(55, 119)
        Me.lblDQ10.Name = "lblDQ10"
        Me.lblDQ10.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ10.TabIndex = 50
        Me.lblDQ10.Text = "Q10"
        '
        'lblDQ9
        '
        Me.lblDQ9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ9.Location = New System.Drawing.Point(55, 78)
        Me.lblDQ9.Name = "lblDQ9"
        Me.lblDQ9.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ9.TabIndex = 49
        Me.lblDQ9.Text = "Q9"
        '
        'lblDQ8
        '
        Me.lblDQ8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ8.Location = New System.Drawing.Point(55, 37)
        Me.lblDQ8.Name = "lblDQ8"
        Me.lblDQ8.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ8.TabIndex = 10
        Me.lblDQ8.Text = "Q8"
        '
        'cmdDQ8
        '
        Me.cmdDQ8.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ8.Image = CType(resources.GetObject("cmdDQ8.Image"), System.Drawing.Image)
        Me.cmdDQ8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ8.Location = New System.Drawing.Point(6, 27)
        Me.cmdDQ8.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ8.Name = "cmdDQ8"
        Me.cmdDQ8.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ8.TabIndex = 11
        Me.cmdDQ8.Text = "Q8"
        Me.cmdDQ8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ8.UseVisualStyleBackColor = True
        '
        'cmdDQ9
        '
        Me.cmdDQ9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ9.Image = CType(resources.GetObject("cmdDQ9.Image"), System.Drawing.Image)
        Me.cmdDQ9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ9.Location = New System.Drawing.Point(6, 68)
        Me.cmdDQ9.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ9.Name = "cmdDQ9"
        Me.cmdDQ9.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ9.TabIndex = 12
        Me.cmdDQ9.Text = "Q9"
        Me.cmdDQ9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ9.UseVisualStyleBackColor = True
        '
        'cmdDQ10
        '
        Me.cmdDQ10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ10.Image = CType(resources.GetObject("cmdDQ10.Image"), System.Drawing.Image)
        Me.cmdDQ10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ10.Location = New System.Drawing.Point(6, 109)
        Me.cmdDQ10.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ10.Name = "cmdDQ10"
        Me.cmdDQ10.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ10.TabIndex = 13
        Me.cmdDQ10.Text = "Q10"
        Me.cmdDQ10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ10.UseVisualStyleBackColor = True
        '
        'cmdDQ11
        '
        Me.cmdDQ11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ11.Image = CType(resources.GetObject("cmdDQ11.Image"), System.Drawing.Image)
        Me.cmdDQ11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ11.Location = New System.Drawing.Point(6, 150)
        Me.cmdDQ11.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ11.Name = "cmdDQ11"
        Me.cmdDQ11.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ11.TabIndex = 14
        Me.cmdDQ11.Text = "Q11"
        Me.cmdDQ11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ11.UseVisualStyleBackColor = True
        '
        'cmdDQ12
        '
        Me.cmdDQ12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ12.Image = CType(resources.GetObject("cmdDQ12.Image"), System.Drawing.Image)
        Me.cmdDQ12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ12.Location = New System.Drawing.Point(6, 191)
        Me.cmdDQ12.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ12.Name = "cmdDQ12"
        Me.cmdDQ12.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ12.TabIndex = 15
        Me.cmdDQ12.Text = "Q12"
        Me.cmdDQ12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ12.UseVisualStyleBackColor = True
        '
        'cmdDQ13
        '
        Me.cmdDQ13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ13.Image = CType(resources.GetObject("cmdDQ13.Image"), System.Drawing.Image)
        Me.cmdDQ13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ13.Location = New System.Drawing.Point(6, 232)
        Me.cmdDQ13.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ13.Name = "cmdDQ13"
        Me.cmdDQ13.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ13.TabIndex = 16
        Me.cmdDQ13.Text = "Q13"
        Me.cmdDQ13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ13.UseVisualStyleBackColor = True
        '
        'cmdDQ14
        '
        Me.cmdDQ14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ14.Image = CType(resources.GetObject("cmdDQ14.Image"), System.Drawing.Image)
        Me.cmdDQ14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ14.Location = New System.Drawing.Point(6, 273)
        Me.cmdDQ14.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ14.Name = "cmdDQ14"
        Me.cmdDQ14.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ14.TabIndex = 17
        Me.cmdDQ14.Text = "Q14"
        Me.cmdDQ14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ14.UseVisualStyleBackColor = True
        '
        'cmdDQ15
        '
        Me.cmdDQ15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ15.Image = CType(resources.GetObject("cmdDQ15.Image"), System.Drawing.Image)
        Me.cmdDQ15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ15.Location = New System.Drawing.Point(6, 314)
        Me.cmdDQ15.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ15.Name = "cmdDQ15"
        Me.cmdDQ15.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ15.TabIndex = 18
        Me.cmdDQ15.Text = "Q15"
        Me.cmdDQ15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ15.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblDQ7)
        Me.GroupBox5.Controls.Add(Me.lblDQ6)
        Me.GroupBox5.Controls.Add(Me.lblDQ5)
        Me.GroupBox5.Controls.Add(Me.lblDQ4)
        Me.GroupBox5.Controls.Add(Me.lblDQ3)
        Me.GroupBox5.Controls.Add(Me.lblDQ2)
        Me.GroupBox5.Controls.Add(Me.lblDQ1)
        Me.GroupBox5.Controls.Add(Me.lblDQ0)
        Me.GroupBox5.Controls.Add(Me.cmdDQ0)
        Me.GroupBox5.Controls.Add(Me.cmdDQ1)
        Me.GroupBox5.Controls.Add(Me.cmdDQ2)
        Me.GroupBox5.Controls.Add(Me.cmdDQ3)
        Me.GroupBox5.Controls.Add(Me.cmdDQ4)
        Me.GroupBox5.Controls.Add(Me.cmdDQ5)
        Me.GroupBox5.Controls.Add(Me.cmdDQ6)
        Me.GroupBox5.Controls.Add(Me.cmdDQ7)
        Me.GroupBox5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox5.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(260, 370)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Q0 ~ Q7 "
        '
        'lblDQ7
        '
        Me.lblDQ7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ7.Location = New System.Drawing.Point(55, 324)
        Me.lblDQ7.Name = "lblDQ7"
        Me.lblDQ7.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ7.TabIndex = 47
        Me.lblDQ7.Text = "Q7"
        '
        'lblDQ6
        '
        Me.lblDQ6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ6.Location = New System.Drawing.Point(55, 283)
        Me.lblDQ6.Name = "lblDQ6"
        Me.lblDQ6.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ6.TabIndex = 46
        Me.lblDQ6.Text = "Q6"
        '
        'lblDQ5
        '
        Me.lblDQ5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ5.Location = New System.Drawing.Point(55, 242)
        Me.lblDQ5.Name = "lblDQ5"
        Me.lblDQ5.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ5.TabIndex = 45
        Me.lblDQ5.Text = "Q5"
        '
        'lblDQ4
        '
        Me.lblDQ4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ4.Location = New System.Drawing.Point(55, 201)
        Me.lblDQ4.Name = "lblDQ4"
        Me.lblDQ4.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ4.TabIndex = 44
        Me.lblDQ4.Text = "Q4"
        '
        'lblDQ3
        '
        Me.lblDQ3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ3.Location = New System.Drawing.Point(55, 160)
        Me.lblDQ3.Name = "lblDQ3"
        Me.lblDQ3.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ3.TabIndex = 43
        Me.lblDQ3.Text = "Q3"
        '
        'lblDQ2
        '
        Me.lblDQ2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ2.Location = New System.Drawing.Point(55, 119)
        Me.lblDQ2.Name = "lblDQ2"
        Me.lblDQ2.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ2.TabIndex = 42
        Me.lblDQ2.Text = "Q2"
        '
        'lblDQ1
        '
        Me.lblDQ1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ1.Location = New System.Drawing.Point(55, 78)
        Me.lblDQ1.Name = "lblDQ1"
        Me.lblDQ1.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ1.TabIndex = 41
        Me.lblDQ1.Text = "Q1"
        '
        'lblDQ0
        '
        Me.lblDQ0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDQ0.Location = New System.Drawing.Point(55, 37)
        Me.lblDQ0.Name = "lblDQ0"
        Me.lblDQ0.Size = New System.Drawing.Size(198, 20)
        Me.lblDQ0.TabIndex = 40
        Me.lblDQ0.Text = "Q0"
        '
        'cmdDQ0
        '
        Me.cmdDQ0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ0.Image = CType(resources.GetObject("cmdDQ0.Image"), System.Drawing.Image)
        Me.cmdDQ0.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ0.Location = New System.Drawing.Point(6, 27)
        Me.cmdDQ0.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ0.Name = "cmdDQ0"
        Me.cmdDQ0.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ0.TabIndex = 1
        Me.cmdDQ0.Text = "Q0"
        Me.cmdDQ0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ0.UseVisualStyleBackColor = True
        '
        'cmdDQ1
        '
        Me.cmdDQ1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ1.Image = CType(resources.GetObject("cmdDQ1.Image"), System.Drawing.Image)
        Me.cmdDQ1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ1.Location = New System.Drawing.Point(6, 68)
        Me.cmdDQ1.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ1.Name = "cmdDQ1"
        Me.cmdDQ1.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ1.TabIndex = 2
        Me.cmdDQ1.Text = "Q1"
        Me.cmdDQ1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ1.UseVisualStyleBackColor = True
        '
        'cmdDQ2
        '
        Me.cmdDQ2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ2.Image = CType(resources.GetObject("cmdDQ2.Image"), System.Drawing.Image)
        Me.cmdDQ2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ2.Location = New System.Drawing.Point(6, 109)
        Me.cmdDQ2.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ2.Name = "cmdDQ2"
        Me.cmdDQ2.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ2.TabIndex = 3
        Me.cmdDQ2.Text = "Q2"
        Me.cmdDQ2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ2.UseVisualStyleBackColor = True
        '
        'cmdDQ3
        '
        Me.cmdDQ3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ3.Image = CType(resources.GetObject("cmdDQ3.Image"), System.Drawing.Image)
        Me.cmdDQ3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ3.Location = New System.Drawing.Point(6, 150)
        Me.cmdDQ3.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ3.Name = "cmdDQ3"
        Me.cmdDQ3.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ3.TabIndex = 4
        Me.cmdDQ3.Text = "Q3"
        Me.cmdDQ3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ3.UseVisualStyleBackColor = True
        '
        'cmdDQ4
        '
        Me.cmdDQ4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ4.Image = CType(resources.GetObject("cmdDQ4.Image"), System.Drawing.Image)
        Me.cmdDQ4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ4.Location = New System.Drawing.Point(6, 191)
        Me.cmdDQ4.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ4.Name = "cmdDQ4"
        Me.cmdDQ4.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ4.TabIndex = 5
        Me.cmdDQ4.Text = "Q4"
        Me.cmdDQ4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ4.UseVisualStyleBackColor = True
        '
        'cmdDQ5
        '
        Me.cmdDQ5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ5.Image = CType(resources.GetObject("cmdDQ5.Image"), System.Drawing.Image)
        Me.cmdDQ5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ5.Location = New System.Drawing.Point(6, 232)
        Me.cmdDQ5.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ5.Name = "cmdDQ5"
        Me.cmdDQ5.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ5.TabIndex = 6
        Me.cmdDQ5.Text = "Q5"
        Me.cmdDQ5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ5.UseVisualStyleBackColor = True
        '
        'cmdDQ6
        '
        Me.cmdDQ6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ6.Image = CType(resources.GetObject("cmdDQ6.Image"), System.Drawing.Image)
        Me.cmdDQ6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ6.Location = New System.Drawing.Point(6, 273)
        Me.cmdDQ6.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ6.Name = "cmdDQ6"
        Me.cmdDQ6.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ6.TabIndex = 7
        Me.cmdDQ6.Text = "Q6"
        Me.cmdDQ6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ6.UseVisualStyleBackColor = True
        '
        'cmdDQ7
        '
        Me.cmdDQ7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDQ7.Image = CType(resources.GetObject("cmdDQ7.Image"), System.Drawing.Image)
        Me.cmdDQ7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDQ7.Location = New System.Drawing.Point(6, 314)
        Me.cmdDQ7.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDQ7.Name = "cmdDQ7"
        Me.cmdDQ7.Size = New System.Drawing.Size(45, 40)
        Me.cmdDQ7.TabIndex = 8
        Me.cmdDQ7.Text = "Q7"
        Me.cmdDQ7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDQ7.UseVisualStyleBackColor = True
        '
        'TabAI
        '
        Me.TabAI.BackColor = System.Drawing.SystemColors.Control
        Me.TabAI.Controls.Add(Me.GroupBox6)
        Me.TabAI.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAI.Location = New System.Drawing.Point(4, 21)
        Me.TabAI.Name = "TabAI"
        Me.TabAI.Size = New System.Drawing.Size(722, 425)
        Me.TabAI.TabIndex = 2
        Me.TabAI.Text = " Analog Input "
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblAI7)
        Me.GroupBox6.Controls.Add(Me.lblAI6)
        Me.GroupBox6.Controls.Add(Me.lblAI5)
        Me.GroupBox6.Controls.Add(Me.lblAI4)
        Me.GroupBox6.Controls.Add(Me.lblAI3)
        Me.GroupBox6.Controls.Add(Me.lblAI2)
        Me.GroupBox6.Controls.Add(Me.lblAI1)
        Me.GroupBox6.Controls.Add(Me.lblAI0)
        Me.GroupBox6.Controls.Add(Me.txtAI7)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.txtAI6)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.txtAI5)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.txtAI4)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.txtAI3)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.txtAI2)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.txtAI1)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.txtAI0)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(430, 360)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " AI0 ~ AI7 "
        '
        'lblAI7
        '
        Me.lblAI7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI7.Location = New System.Drawing.Point(119, 308)
        Me.lblAI7.Name = "lblAI7"
        Me.lblAI7.Size = New System.Drawing.Size(290, 20)
        Me.lblAI7.TabIndex = 64
        Me.lblAI7.Text = "AI7"
        Me.lblAI7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI6
        '
        Me.lblAI6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI6.Location = New System.Drawing.Point(119, 269)
        Me.lblAI6.Name = "lblAI6"
        Me.lblAI6.Size = New System.Drawing.Size(290, 20)
        Me.lblAI6.TabIndex = 63
        Me.lblAI6.Text = "AI6"
        Me.lblAI6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI5
        '
        Me.lblAI5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI5.Location = New System.Drawing.Point(119, 230)
        Me.lblAI5.Name = "lblAI5"
        Me.lblAI5.Size = New System.Drawing.Size(290, 20)
        Me.lblAI5.TabIndex = 62
        Me.lblAI5.Text = "AI5"
        Me.lblAI5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI4
        '
        Me.lblAI4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI4.Location = New System.Drawing.Point(119, 191)
        Me.lblAI4.Name = "lblAI4"
        Me.lblAI4.Size = New System.Drawing.Size(290, 20)
        Me.lblAI4.TabIndex = 61
        Me.lblAI4.Text = "AI4"
        Me.lblAI4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI3
        '
        Me.lblAI3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI3.Location = New System.Drawing.Point(119, 152)
        Me.lblAI3.Name = "lblAI3"
        Me.lblAI3.Size = New System.Drawing.Size(290, 20)
        Me.lblAI3.TabIndex = 60
        Me.lblAI3.Text = "AI3"
        Me.lblAI3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI2
        '
        Me.lblAI2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI2.Location = New System.Drawing.Point(119, 113)
        Me.lblAI2.Name = "lblAI2"
        Me.lblAI2.Size = New System.Drawing.Size(290, 20)
        Me.lblAI2.TabIndex = 59
        Me.lblAI2.Text = "AI2"
        Me.lblAI2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI1
        '
        Me.lblAI1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI1.Location = New System.Drawing.Point(119, 74)
        Me.lblAI1.Name = "lblAI1"
        Me.lblAI1.Size = New System.Drawing.Size(290, 20)
        Me.lblAI1.TabIndex = 58
        Me.lblAI1.Text = "AI1"
        Me.lblAI1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAI0
        '
        Me.lblAI0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAI0.Location = New System.Drawing.Point(119, 35)
        Me.lblAI0.Name = "lblAI0"
        Me.lblAI0.Size = New System.Drawing.Size(290, 20)
        Me.lblAI0.TabIndex = 57
        Me.lblAI0.Text = "AI0"
        Me.lblAI0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAI7
        '
        Me.txtAI7.ForeColor = System.Drawing.Color.Blue
        Me.txtAI7.Location = New System.Drawing.Point(59, 308)
        Me.txtAI7.MaxLength = 4
        Me.txtAI7.Name = "txtAI7"
        Me.txtAI7.Size = New System.Drawing.Size(54, 21)
        Me.txtAI7.TabIndex = 8
        Me.txtAI7.Text = "0"
        Me.txtAI7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(26, 309)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 18)
        Me.Label49.TabIndex = 56
        Me.Label49.Text = "AI7"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI6
        '
        Me.txtAI6.ForeColor = System.Drawing.Color.Blue
        Me.txtAI6.Location = New System.Drawing.Point(59, 269)
        Me.txtAI6.MaxLength = 4
        Me.txtAI6.Name = "txtAI6"
        Me.txtAI6.Size = New System.Drawing.Size(54, 21)
        Me.txtAI6.TabIndex = 7
        Me.txtAI6.Text = "0"
        Me.txtAI6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(26, 270)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 18)
        Me.Label50.TabIndex = 54
        Me.Label50.Text = "AI6"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI5
        '
        Me.txtAI5.ForeColor = System.Drawing.Color.Blue
        Me.txtAI5.Location = New System.Drawing.Point(59, 230)
        Me.txtAI5.MaxLength = 4
        Me.txtAI5.Name = "txtAI5"
        Me.txtAI5.Size = New System.Drawing.Size(54, 21)
        Me.txtAI5.TabIndex = 6
        Me.txtAI5.Text = "0"
        Me.txtAI5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(26, 231)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 18)
        Me.Label51.TabIndex = 52
        Me.Label51.Text = "AI5"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI4
        '
        Me.txtAI4.ForeColor = System.Drawing.Color.Blue
        Me.txtAI4.Location = New System.Drawing.Point(59, 191)
        Me.txtAI4.MaxLength = 4
        Me.txtAI4.Name = "txtAI4"
        Me.txtAI4.Size = New System.Drawing.Size(54, 21)
        Me.txtAI4.TabIndex = 5
        Me.txtAI4.Text = "0"
        Me.txtAI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(26, 192)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 18)
        Me.Label52.TabIndex = 50
        Me.Label52.Text = "AI4"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI3
        '
        Me.txtAI3.ForeColor = System.Drawing.Color.Blue
        Me.txtAI3.Location = New System.Drawing.Point(59, 152)
        Me.txtAI3.MaxLength = 4
        Me.txtAI3.Name = "txtAI3"
        Me.txtAI3.Size = New System.Drawing.Size(54, 21)
        Me.txtAI3.TabIndex = 4
        Me.txtAI3.Text = "0"
        Me.txtAI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(26, 153)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 18)
        Me.Label53.TabIndex = 48
        Me.Label53.Text = "AI3"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI2
        '
        Me.txtAI2.ForeColor = System.Drawing.Color.Blue
        Me.txtAI2.Location = New System.Drawing.Point(59, 113)
        Me.txtAI2.MaxLength = 4
        Me.txtAI2.Name = "txtAI2"
        Me.txtAI2.Size = New System.Drawing.Size(54, 21)
        Me.txtAI2.TabIndex = 3
        Me.txtAI2.Text = "0"
        Me.txtAI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(26, 114)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(30, 18)
        Me.Label54.TabIndex = 46
        Me.Label54.Text = "AI2"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI1
        '
        Me.txtAI1.ForeColor = System.Drawing.Color.Blue
        Me.txtAI1.Location = New System.Drawing.Point(59, 74)
        Me.txtAI1.MaxLength = 4
        Me.txtAI1.Name = "txtAI1"
        Me.txtAI1.Size = New System.Drawing.Size(54, 21)
        Me.txtAI1.TabIndex = 2
        Me.txtAI1.Text = "0"
        Me.txtAI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(26, 75)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(30, 18)
        Me.Label55.TabIndex = 44
        Me.Label55.Text = "AI1"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAI0
        '
        Me.txtAI0.ForeColor = System.Drawing.Color.Blue
        Me.txtAI0.Location = New System.Drawing.Point(59, 35)
        Me.txtAI0.MaxLength = 4
        Me.txtAI0.Name = "txtAI0"
        Me.txtAI0.Size = New System.Drawing.Size(54, 21)
        Me.txtAI0.TabIndex = 1
        Me.txtAI0.Text = "0"
        Me.txtAI0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(26, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 18)
        Me.Label56.TabIndex = 42
        Me.Label56.Text = "AI0"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabAQ
        '
        Me.TabAQ.BackColor = System.Drawing.SystemColors.Control
        Me.TabAQ.Controls.Add(Me.GroupBox7)
        Me.TabAQ.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAQ.Location = New System.Drawing.Point(4, 21)
        Me.TabAQ.Name = "TabAQ"
        Me.TabAQ.Size = New System.Drawing.Size(722, 425)
        Me.TabAQ.TabIndex = 3
        Me.TabAQ.Text = " Analog Output "
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblAQ3)
        Me.GroupBox7.Controls.Add(Me.lblAQ2)
        Me.GroupBox7.Controls.Add(Me.lblAQ1)
        Me.GroupBox7.Controls.Add(Me.lblAQ0)
        Me.GroupBox7.Controls.Add(Me.txtAQ3)
        Me.GroupBox7.Controls.Add(Me.txtAQ2)
        Me.GroupBox7.Controls.Add(Me.txtAQ1)
        Me.GroupBox7.Controls.Add(Me.txtAQ0)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(430, 200)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " AQ0 ~ AQ4 "
        '
        'lblAQ3
        '
        Me.lblAQ3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAQ3.Location = New System.Drawing.Point(119, 152)
        Me.lblAQ3.Name = "lblAQ3"
        Me.lblAQ3.Size = New System.Drawing.Size(290, 20)
        Me.lblAQ3.TabIndex = 67
        Me.lblAQ3.Text = "AQ3"
        Me.lblAQ3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAQ2
        '
        Me.lblAQ2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAQ2.Location = New System.Drawing.Point(119, 113)
        Me.lblAQ2.Name = "lblAQ2"
        Me.lblAQ2.Size = New System.Drawing.Size(290, 20)
        Me.lblAQ2.TabIndex = 66
        Me.lblAQ2.Text = "AQ2"
        Me.lblAQ2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAQ1
        '
        Me.lblAQ1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAQ1.Location = New System.Drawing.Point(119, 74)
        Me.lblAQ1.Name = "lblAQ1"
        Me.lblAQ1.Size = New System.Drawing.Size(290, 20)
        Me.lblAQ1.TabIndex = 65
        Me.lblAQ1.Text = "AQ1"
        Me.lblAQ1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAQ0
        '
        Me.lblAQ0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAQ0.Location = New System.Drawing.Point(119, 35)
        Me.lblAQ0.Name = "lblAQ0"
        Me.lblAQ0.Size = New System.Drawing.Size(290, 20)
        Me.lblAQ0.TabIndex = 64
        Me.lblAQ0.Text = "AQ0"
        Me.lblAQ0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAQ3
        '
        Me.txtAQ3.ForeColor = System.Drawing.Color.Blue
        Me.txtAQ3.Location = New System.Drawing.Point(59, 152)
        Me.txtAQ3.MaxLength = 4
        Me.txtAQ3.Name = "txtAQ3"
        Me.txtAQ3.Size = New System.Drawing.Size(54, 21)
        Me.txtAQ3.TabIndex = 4
        Me.txtAQ3.Text = "0"
        Me.txtAQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAQ2
        '
        Me.txtAQ2.ForeColor = System.Drawing.Color.Blue
        Me.txtAQ2.Location = New System.Drawing.Point(59, 113)
        Me.txtAQ2.MaxLength = 4
        Me.txtAQ2.Name = "txtAQ2"
        Me.txtAQ2.Size = New System.Drawing.Size(54, 21)
        Me.txtAQ2.TabIndex = 3
        Me.txtAQ2.Text = "0"
        Me.txtAQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAQ1
        '
        Me.txtAQ1.ForeColor = System.Drawing.Color.Blue
        Me.txtAQ1.Location = New System.Drawing.Point(59, 74)
        Me.txtAQ1.MaxLength = 4
        Me.txtAQ1.Name = "txtAQ1"
        Me.txtAQ1.Size = New System.Drawing.Size(54, 21)
        Me.txtAQ1.TabIndex = 2
        Me.txtAQ1.Text = "0"
        Me.txtAQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAQ0
        '
        Me.txtAQ0.ForeColor = System.Drawing.Color.Blue
        Me.txtAQ0.Location = New System.Drawing.Point(59, 35)
        Me.txtAQ0.MaxLength = 4
        Me.txtAQ0.Name = "txtAQ0"
        Me.txtAQ0.Size = New System.Drawing.Size(54, 21)
        Me.txtAQ0.TabIndex = 1
        Me.txtAQ0.Text = "0"
        Me.txtAQ0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(26, 153)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 18)
        Me.Label57.TabIndex = 63
        Me.Label57.Text = "AQ3"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(26, 114)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 18)
        Me.Label58.TabIndex = 62
        Me.Label58.Text = "AQ2"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(26, 75)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 18)
        Me.Label59.TabIndex = 61
        Me.Label59.Text = "AQ1"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(26, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 18)
        Me.Label60.TabIndex = 60
        Me.Label60.Text = "AQ0"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Bulb_Off.ico")
        Me.ImageList1.Images.SetKeyName(1, "Bulb_On.ico")
        '
        'TimerPolling
        '
        Me.TimerPolling.Interval = 1000
        '
        'frmStation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 460)
        Me.ControlBox = False
        Me.Controls.Add(Me.SSTabStation)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Station"
        Me.SSTabStation.ResumeLayout(False)
        Me.TabDI.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grpDI.ResumeLayout(False)
        Me.TabDQ.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabAI.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabAQ.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
