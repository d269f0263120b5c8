Partial Class frmServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmServer))
        Me.SSTabServer = New System.Windows.Forms.TabControl()
        Me.TabDigital = New System.Windows.Forms.TabPage()
        Me.SSTabDigital = New System.Windows.Forms.TabControl()
        Me.TabDI = New System.Windows.Forms.TabPage()
        Me.GridDI = New System.Windows.Forms.DataGridView()
        Me.C1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDQ = New System.Windows.Forms.TabPage()
        Me.GridDQ = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDFlag = New System.Windows.Forms.TabPage()
        Me.GridDFlag = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optDigitalFlagBottom = New System.Windows.Forms.RadioButton()
        Me.optDigitalFlagTop = New System.Windows.Forms.RadioButton()
        Me.TabAnalog = New System.Windows.Forms.TabPage()
        Me.SSTabAnalog = New System.Windows.Forms.TabControl()
        Me.TabAI = New System.Windows.Forms.TabPage()
        Me.GridAI = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabAQ = New System.Windows.Forms.TabPage()
        Me.GridAQ = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabAFlag = New System.Windows.Forms.TabPage()
        Me.GridAFlag = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optAnalogFlagBottom = New System.Windows.Forms.RadioButton()
        Me.optAnalogFlagTop = New System.Windows.Forms.RadioButton()
        Me.TabInfo = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblSerialNumber = New System.Windows.Forms.Label()
        Me.lblTitle3 = New System.Windows.Forms.Label()
        Me.TimerPolling = New System.Windows.Forms.Timer(Me.components)
        Me.SSTabServer.SuspendLayout()
        Me.TabDigital.SuspendLayout()
        Me.SSTabDigital.SuspendLayout()
        Me.TabDI.SuspendLayout()
        CType(Me.GridDI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDQ.SuspendLayout()
        CType(Me.GridDQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDFlag.SuspendLayout()
        CType(Me.GridDFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAnalog.SuspendLayout()
        Me.SSTabAnalog.SuspendLayout()
        Me.TabAI.SuspendLayout()
        CType(Me.GridAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAQ.SuspendLayout()
        CType(Me.GridAQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAFlag.SuspendLayout()
        CType(Me.GridAFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSTabServer
        '
        Me.SSTabServer.Controls.Add(Me.TabDigital)
        Me.SSTabServer.Controls.Add(Me.TabAnalog)
        Me.SSTabServer.Controls.Add(Me.TabInfo)
        Me.SSTabServer.Location = New System.Drawing.Point(6, 6)
        Me.SSTabServer.Name = "SSTabServer"
        Me.SSTabServer.SelectedIndex = 0
        Me.SSTabServer.Size = New System.Drawing.Size(921, 499)
        Me.SSTabServer.TabIndex = 0
        '
        'TabDigital
        '
        Me.TabDigital.BackColor = System.Drawing.SystemColors.Control
        Me.TabDigital.Controls.Add(Me.SSTabDigital)
        Me.TabDigital.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDigital.Location = New System.Drawing.Point(4, 21)
        Me.TabDigital.Name = "TabDigital"
        Me.TabDigital.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDigital.Size = New System.Drawing.Size(913, 474)
        Me.TabDigital.TabIndex = 0
        Me.TabDigital.Text = "   Digital   "
        '
        'SSTabDigital
        '
        Me.SSTabDigital.Controls.Add(Me.TabDI)
        Me.SSTabDigital.Controls.Add(Me.TabDQ)
        Me.SSTabDigital.Controls.Add(Me.TabDFlag)
        Me.SSTabDigital.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabDigital.Location = New System.Drawing.Point(6, 6)
        Me.SSTabDigital.Name = "SSTabDigital"
        Me.SSTabDigital.SelectedIndex = 0
        Me.SSTabDigital.Size = New System.Drawing.Size(825, 450)
        Me.SSTabDigital.TabIndex = 1
        '
        'TabDI
        '
        Me.TabDI.BackColor = System.Drawing.SystemColors.Control
        Me.TabDI.Controls.Add(Me.GridDI)
        Me.TabDI.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDI.Location = New System.Drawing.Point(4, 24)
        Me.TabDI.Name = "TabDI"
        Me.TabDI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDI.Size = New System.Drawing.Size(817, 422)
        Me.TabDI.TabIndex = 0
        Me.TabDI.Text = "  Input  "
        '
        'GridDI
        '
        Me.GridDI.AllowUserToAddRows = False
        Me.GridDI.AllowUserToDeleteRows = False
        Me.GridDI.AllowUserToResizeRows = False
        Me.GridDI.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridDI.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridDI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridDI.ColumnHeadersVisible = False
        Me.GridDI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.C16})
        Me.GridDI.Location = New System.Drawing.Point(13, 15)
        Me.GridDI.MultiSelect = False
        Me.GridDI.Name = "GridDI"
        Me.GridDI.ReadOnly = True
        Me.GridDI.RowHeadersVisible = False
        Me.GridDI.RowTemplate.Height = 20
        Me.GridDI.Size = New System.Drawing.Size(692, 83)
        Me.GridDI.TabIndex = 0
        '
        'C1
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure
        Me.C1.DefaultCellStyle = DataGridViewCellStyle2
        Me.C1.HeaderText = "Tag"
        Me.C1.Name = "C1"
        Me.C1.ReadOnly = True
        Me.C1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C1.Width = 43
        '
        'C2
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        Me.C2.DefaultCellStyle = DataGridViewCellStyle3
        Me.C2.HeaderText = "Value"
        Me.C2.Name = "C2"
        Me.C2.ReadOnly = True
        Me.C2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C2.Width = 43
        '
        'C3
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Azure
        Me.C3.DefaultCellStyle = DataGridViewCellStyle4
        Me.C3.HeaderText = "Tag"
        Me.C3.Name = "C3"
        Me.C3.ReadOnly = True
        Me.C3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C3.Width = 43
        '
        'C4
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        Me.C4.DefaultCellStyle = DataGridViewCellStyle5
        Me.C4.HeaderText = "Value"
        Me.C4.Name = "C4"
        Me.C4.ReadOnly = True
        Me.C4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C4.Width = 43
        '
        'C5
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Azure
        Me.C5.DefaultCellStyle = DataGridViewCellStyle6
        Me.C5.HeaderText = "Tag"
        Me.C5.Name = "C5"
        Me.C5.ReadOnly = True
        Me.C5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C5.Width = 43
        '
        'C6
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        Me.C6.DefaultCellStyle = DataGridViewCellStyle7
        Me.C6.HeaderText = "Value"
        Me.C6.Name = "C6"
        Me.C6.ReadOnly = True
        Me.C6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C6.Width = 43
        '
        'C7
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Azure
        Me.C7.DefaultCellStyle = DataGridViewCellStyle8
        Me.C7.HeaderText = "Tag"
        Me.C7.Name = "C7"
        Me.C7.ReadOnly = True
        Me.C7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C7.Width = 43
        '
        'C8
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        Me.C8.DefaultCellStyle = DataGridViewCellStyle9
        Me.C8.HeaderText = "Value"
        Me.C8.Name = "C8"
        Me.C8.ReadOnly = True
        Me.C8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C8.Width = 43
        '
        'C9
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Azure
        Me.C9.DefaultCellStyle = DataGridViewCellStyle10
        Me.C9.HeaderText = "Tag"
        Me.C9.Name = "C9"
        Me.C9.ReadOnly = True
        Me.C9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C9.Width = 43
        '
        'C10
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Blue
        Me.C10.DefaultCellStyle = DataGridViewCellStyle11
        Me.C10.HeaderText = "Value"
        Me.C10.Name = "C10"
        Me.C10.ReadOnly = True
        Me.C10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C10.Width = 43
        '
        'C11
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Azure
        Me.C11.DefaultCellStyle = DataGridViewCellStyle12
        Me.C11.HeaderText = "Tag"
        Me.C11.Name = "C11"
        Me.C11.ReadOnly = True
        Me.C11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C11.Width = 43
        '
        'C12
        '
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Blue
        Me.C12.DefaultCellStyle = DataGridViewCellStyle13
        Me.C12.HeaderText = "Value"
        Me.C12.Name = "C12"
        Me.C12.ReadOnly = True
        Me.C12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C12.Width = 43
        '
        'C13
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Azure
        Me.C13.DefaultCellStyle = DataGridViewCellStyle14
        Me.C13.HeaderText = "Tag"
        Me.C13.Name = "C13"
        Me.C13.ReadOnly = True
        Me.C13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C13.Width = 43
        '
        'C14
        '
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Blue
        Me.C14.DefaultCellStyle = DataGridViewCellStyle15
        Me.C14.HeaderText = "Value"
        Me.C14.Name = "C14"
        Me.C14.ReadOnly = True
        Me.C14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C14.Width = 43
        '
        'C15
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Azure
        Me.C15.DefaultCellStyle = DataGridViewCellStyle16
        Me.C15.HeaderText = "Tag"
        Me.C15.Name = "C15"
        Me.C15.ReadOnly = True
        Me.C15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C15.Width = 43
        '
        'C16
        '
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Blue
        Me.C16.DefaultCellStyle = DataGridViewCellStyle17
        Me.C16.HeaderText = "Value"
        Me.C16.Name = "C16"
        Me.C16.ReadOnly = True
        Me.C16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C16.Width = 44
        '
        'TabDQ
        '
        Me.TabDQ.BackColor = System.Drawing.SystemColors.Control
        Me.TabDQ.Controls.Add(Me.GridDQ)
        Me.TabDQ.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDQ.Location = New System.Drawing.Point(4, 24)
        Me.TabDQ.Name = "TabDQ"
        Me.TabDQ.Size = New System.Drawing.Size(817, 422)
        Me.TabDQ.TabIndex = 2
        Me.TabDQ.Text = "  Output  "
        '
        'GridDQ
        '
        Me.GridDQ.AllowUserToAddRows = False
        Me.GridDQ.AllowUserToDeleteRows = False
        Me.GridDQ.AllowUserToResizeRows = False
        Me.GridDQ.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridDQ.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridDQ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridDQ.ColumnHeadersVisible = False
        Me.GridDQ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.GridDQ.Location = New System.Drawing.Point(13, 15)
        Me.GridDQ.MultiSelect = False
        Me.GridDQ.Name = "GridDQ"
        Me.GridDQ.ReadOnly = True
        Me.GridDQ.RowHeadersVisible = False
        Me.GridDQ.RowTemplate.Height = 20
        Me.GridDQ.Size = New System.Drawing.Size(692, 43)
        Me.GridDQ.TabIndex = 1
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn17.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Width = 43
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn18.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 43
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn19.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 43
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn20.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 43
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn21.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 43
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn22.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 43
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Width = 43
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn24.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Width = 43
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn25.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Width = 43
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn26.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Width = 43
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn27.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.Width = 43
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn28.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn28.Width = 43
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn29.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn29.Width = 43
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn30.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn30.Width = 43
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn31.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn31.Width = 43
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn32.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn32.Width = 44
        '
        'TabDFlag
        '
        Me.TabDFlag.BackColor = System.Drawing.SystemColors.Control
        Me.TabDFlag.Controls.Add(Me.GridDFlag)
        Me.TabDFlag.Controls.Add(Me.optDigitalFlagBottom)
        Me.TabDFlag.Controls.Add(Me.optDigitalFlagTop)
        Me.TabDFlag.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDFlag.Location = New System.Drawing.Point(4, 24)
        Me.TabDFlag.Name = "TabDFlag"
        Me.TabDFlag.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDFlag.Size = New System.Drawing.Size(817, 422)
        Me.TabDFlag.TabIndex = 1
        Me.TabDFlag.Text = "    Flag    "
        '
        'GridDFlag
        '
        Me.GridDFlag.AllowUserToAddRows = False
        Me.GridDFlag.AllowUserToDeleteRows = False
        Me.GridDFlag.AllowUserToResizeRows = False
        Me.GridDFlag.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridDFlag.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.GridDFlag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridDFlag.ColumnHeadersVisible = False
        Me.GridDFlag.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.GridDFlag.Location = New System.Drawing.Point(13, 40)
        Me.GridDFlag.MultiSelect = False
        Me.GridDFlag.Name = "GridDFlag"
        Me.GridDFlag.ReadOnly = True
        Me.GridDFlag.RowHeadersVisible = False
        Me.GridDFlag.RowTemplate.Height = 20
        Me.GridDFlag.Size = New System.Drawing.Size(692, 343)
        Me.GridDFlag.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 43
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn2.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 41
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 43
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn4.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 41
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn5.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 43
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn6.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 41
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn7.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 43
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn8.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 41
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn9.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 43
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn10.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 41
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn11.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 43
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn12.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 41
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 43
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn14.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 41
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn15.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 43
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn16.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 41
        '
        'optDigitalFlagBottom
        '
        Me.optDigitalFlagBottom.AutoSize = True
        Me.optDigitalFlagBottom.Location = New System.Drawing.Point(120, 12)
        Me.optDigitalFlagBottom.Name = "optDigitalFlagBottom"
        Me.optDigitalFlagBottom.Size = New System.Drawing.Size(102, 19)
        Me.optDigitalFlagBottom.TabIndex = 8
        Me.optDigitalFlagBottom.Text = "M256 ~ M511"
        Me.optDigitalFlagBottom.UseVisualStyleBackColor = True
        '
        'optDigitalFlagTop
        '
        Me.optDigitalFlagTop.AutoSize = True
        Me.optDigitalFlagTop.Checked = True
        Me.optDigitalFlagTop.Location = New System.Drawing.Point(13, 12)
        Me.optDigitalFlagTop.Name = "optDigitalFlagTop"
        Me.optDigitalFlagTop.Size = New System.Drawing.Size(88, 19)
        Me.optDigitalFlagTop.TabIndex = 7
        Me.optDigitalFlagTop.TabStop = True
        Me.optDigitalFlagTop.Text = "M0 ~ M255"
        Me.optDigitalFlagTop.UseVisualStyleBackColor = True
        '
        'TabAnalog
        '
        Me.TabAnalog.BackColor = System.Drawing.SystemColors.Control
        Me.TabAnalog.Controls.Add(Me.SSTabAnalog)
        Me.TabAnalog.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAnalog.Location = New System.Drawing.Point(4, 21)
        Me.TabAnalog.Name = "TabAnalog"
        Me.TabAnalog.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAnalog.Size = New System.Drawing.Size(913, 474)
        Me.TabAnalog.TabIndex = 1
        Me.TabAnalog.Text = "   Analog   "
        '
        'SSTabAnalog
        '
        Me.SSTabAnalog.Controls.Add(Me.TabAI)
        Me.SSTabAnalog.Controls.Add(Me.TabAQ)
        Me.SSTabAnalog.Controls.Add(Me.TabAFlag)
        Me.SSTabAnalog.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabAnalog.Location = New System.Drawing.Point(6, 6)
        Me.SSTabAnalog.Name = "SSTabAnalog"
        Me.SSTabAnalog.SelectedIndex = 0
        Me.SSTabAnalog.Size = New System.Drawing.Size(825, 446)
        Me.SSTabAnalog.TabIndex = 2
        '
        'TabAI
        '
        Me.TabAI.BackColor = System.Drawing.SystemColors.Control
        Me.TabAI.Controls.Add(Me.GridAI)
        Me.TabAI.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAI.Location = New System.Drawing.Point(4, 24)
        Me.TabAI.Name = "TabAI"
        Me.TabAI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAI.Size = New System.Drawing.Size(817, 418)
        Me.TabAI.TabIndex = 0
        Me.TabAI.Text = "  Input  "
        '
        'GridAI
        '
        Me.GridAI.AllowUserToAddRows = False
        Me.GridAI.AllowUserToDeleteRows = False
        Me.GridAI.AllowUserToResizeRows = False
        Me.GridAI.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridAI.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.GridAI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridAI.ColumnHeadersVisible = False
        Me.GridAI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48})
        Me.GridAI.Location = New System.Drawing.Point(13, 15)
        Me.GridAI.MultiSelect = False
        Me.GridAI.Name = "GridAI"
        Me.GridAI.ReadOnly = True
        Me.GridAI.RowHeadersVisible = False
        Me.GridAI.RowTemplate.Height = 20
        Me.GridAI.Size = New System.Drawing.Size(692, 23)
        Me.GridAI.TabIndex = 0
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn33.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn33.Width = 43
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewTextBoxColumn34.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn34.Width = 43
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewTextBoxColumn35.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn35.Width = 43
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewTextBoxColumn36.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn36.Width = 43
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn37.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn37.Width = 43
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn38.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn38.Width = 43
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn39.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn39.Width = 43
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn40.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn40.Width = 43
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn41.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn41.Width = 43
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn42.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn42.Width = 43
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn43.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn43.Width = 43
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewCellStyle64.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn44.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn44.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn44.Width = 43
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn45.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn45.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn45.Width = 43
        '
        'DataGridViewTextBoxColumn46
        '
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn46.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn46.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn46.Width = 43
        '
        'DataGridViewTextBoxColumn47
        '
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn47.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn47.Width = 43
        '
        'DataGridViewTextBoxColumn48
        '
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridViewTextBoxColumn48.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn48.Width = 44
        '
        'TabAQ
        '
        Me.TabAQ.BackColor = System.Drawing.SystemColors.Control
        Me.TabAQ.Controls.Add(Me.GridAQ)
        Me.TabAQ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAQ.Location = New System.Drawing.Point(4, 24)
        Me.TabAQ.Name = "TabAQ"
        Me.TabAQ.Size = New System.Drawing.Size(817, 418)
        Me.TabAQ.TabIndex = 2
        Me.TabAQ.Text = "  Output  "
        '
        'GridAQ
        '
        Me.GridAQ.AllowUserToAddRows = False
        Me.GridAQ.AllowUserToDeleteRows = False
        Me.GridAQ.AllowUserToResizeRows = False
        Me.GridAQ.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridAQ.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle69
        Me.GridAQ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridAQ.ColumnHeadersVisible = False
        Me.GridAQ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56})
        Me.GridAQ.Location = New System.Drawing.Point(13, 15)
        Me.GridAQ.MultiSelect = False
        Me.GridAQ.Name = "GridAQ"
        Me.GridAQ.ReadOnly = True
        Me.GridAQ.RowHeadersVisible = False
        Me.GridAQ.RowTemplate.Height = 20
        Me.GridAQ.Size = New System.Drawing.Size(347, 23)
        Me.GridAQ.TabIndex = 1
        '
        'DataGridViewTextBoxColumn49
        '
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn49.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn49.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn49.Width = 43
        '
        'DataGridViewTextBoxColumn50
        '
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn50.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn50.Width = 43
        '
        'DataGridViewTextBoxColumn51
        '
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn51.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn51.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn51.Width = 43
        '
        'DataGridViewTextBoxColumn52
        '
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn52.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn52.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn52.Width = 43
        '
        'DataGridViewTextBoxColumn53
        '
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewTextBoxColumn53.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn53.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn53.Width = 43
        '
        'DataGridViewTextBoxColumn54
        '
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridViewTextBoxColumn54.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn54.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn54.Width = 43
        '
        'DataGridViewTextBoxColumn55
        '
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridViewTextBoxColumn55.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn55.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn55.Width = 43
        '
        'DataGridViewTextBoxColumn56
        '
        DataGridViewCellStyle77.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridViewTextBoxColumn56.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn56.Width = 43
        '
        'TabAFlag
        '
        Me.TabAFlag.BackColor = System.Drawing.SystemColors.Control
        Me.TabAFlag.Controls.Add(Me.GridAFlag)
        Me.TabAFlag.Controls.Add(Me.optAnalogFlagBottom)
        Me.TabAFlag.Controls.Add(Me.optAnalogFlagTop)
        Me.TabAFlag.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAFlag.Location = New System.Drawing.Point(4, 24)
        Me.TabAFlag.Name = "TabAFlag"
        Me.TabAFlag.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAFlag.Size = New System.Drawing.Size(817, 418)
        Me.TabAFlag.TabIndex = 1
        Me.TabAFlag.Text = "    Flag    "
        '
        'GridAFlag
        '
        Me.GridAFlag.AllowUserToAddRows = False
        Me.GridAFlag.AllowUserToDeleteRows = False
        Me.GridAFlag.AllowUserToResizeRows = False
        Me.GridAFlag.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle78.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridAFlag.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle78
        Me.GridAFlag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridAFlag.ColumnHeadersVisible = False
        Me.GridAFlag.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72})
        Me.GridAFlag.Location = New System.Drawing.Point(13, 40)
        Me.GridAFlag.MultiSelect = False
        Me.GridAFlag.Name = "GridAFlag"
        Me.GridAFlag.ReadOnly = True
        Me.GridAFlag.RowHeadersVisible = False
        Me.GridAFlag.RowTemplate.Height = 20
        Me.GridAFlag.Size = New System.Drawing.Size(692, 343)
        Me.GridAFlag.TabIndex = 9
        '
        'DataGridViewTextBoxColumn57
        '
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridViewTextBoxColumn57.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn57.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn57.Width = 43
        '
        'DataGridViewTextBoxColumn58
        '
        DataGridViewCellStyle80.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridViewTextBoxColumn58.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn58.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn58.Width = 41
        '
        'DataGridViewTextBoxColumn59
        '
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridViewTextBoxColumn59.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn59.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn59.Width = 43
        '
        'DataGridViewTextBoxColumn60
        '
        DataGridViewCellStyle82.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridViewTextBoxColumn60.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn60.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn60.Width = 41
        '
        'DataGridViewTextBoxColumn61
        '
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridViewTextBoxColumn61.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn61.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn61.Width = 43
        '
        'DataGridViewTextBoxColumn62
        '
        DataGridViewCellStyle84.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridViewTextBoxColumn62.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn62.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn62.Width = 41
        '
        'DataGridViewTextBoxColumn63
        '
        DataGridViewCellStyle85.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridViewTextBoxColumn63.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn63.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn63.Width = 43
        '
        'DataGridViewTextBoxColumn64
        '
        DataGridViewCellStyle86.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridViewTextBoxColumn64.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn64.Width = 41
        '
        'DataGridViewTextBoxColumn65
        '
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridViewTextBoxColumn65.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn65.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn65.Width = 43
        '
        'DataGridViewTextBoxColumn66
        '
        DataGridViewCellStyle88.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridViewTextBoxColumn66.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn66.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn66.Width = 41
        '
        'DataGridViewTextBoxColumn67
        '
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridViewTextBoxColumn67.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn67.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn67.Width = 43
        '
        'DataGridViewTextBoxColumn68
        '
        DataGridViewCellStyle90.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridViewTextBoxColumn68.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn68.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn68.Width = 41
        '
        'DataGridViewTextBoxColumn69
        '
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridViewTextBoxColumn69.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn69.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn69.Width = 43
        '
        'DataGridViewTextBoxColumn70
        '
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridViewTextBoxColumn70.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn70.Width = 41
        '
        'DataGridViewTextBoxColumn71
        '
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridViewTextBoxColumn71.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn71.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn71.Width = 43
        '
        'DataGridViewTextBoxColumn72
        '
        DataGridViewCellStyle94.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridViewTextBoxColumn72.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn72.Width = 41
        '
        'optAnalogFlagBottom
        '
        Me.optAnalogFlagBottom.AutoSize = True
        Me.optAnalogFlagBottom.Location = New System.Drawing.Point(120, 12)
        Me.optAnalogFlagBottom.Name = "optAnalogFlagBottom"
        Me.optAnalogFlagBottom.Size = New System.Drawing.Size(102, 19)
        Me.optAnalogFlagBottom.TabIndex = 8
        Me.optAnalogFlagBottom.Text = "M256 ~ M511"
        Me.optAnalogFlagBottom.UseVisualStyleBackColor = True
        '
        'optAnalogFlagTop
        '
        Me.optAnalogFlagTop.AutoSize = True
        Me.optAnalogFlagTop.Checked = True
        Me.optAnalogFlagTop.Location = New System.Drawing.Point(13, 12)
        Me.optAnalogFlagTop.Name = "optAnalogFlagTop"
        Me.optAnalogFlagTop.Size = New System.Drawing.Size(88, 19)
        Me.optAnalogFlagTop.TabIndex = 7
        Me.optAnalogFlagTop.TabStop = True
        Me.optAnalogFlagTop.Text = "M0 ~ M255"
        Me.optAnalogFlagTop.UseVisualStyleBackColor = True
        '
        'TabInfo
        '
        Me.TabInfo.BackColor = System.Drawing.SystemColors.Control
        Me.TabInfo.Controls.Add(Me.GroupBox1)
        Me.TabInfo.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabInfo.Location = New System.Drawing.Point(4, 21)
        Me.TabInfo.Name = "TabInfo"
        Me.TabInfo.Size = New System.Drawing.Size(913, 474)
        Me.TabInfo.TabIndex = 2
        Me.TabInfo.Text = " Information "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblVersion)
        Me.GroupBox1.Controls.Add(Me.lblTitle2)
        Me.GroupBox1.Controls.Add(Me.lblType)
        Me.GroupBox1.Controls.Add(Me.lblTitle1)
        Me.GroupBox1.Controls.Add(Me.lblSerialNumber)
        Me.GroupBox1.Controls.Add(Me.lblTitle3)
        Me.GroupBox1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(55, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 167)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Server Information"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.White
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersion.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblVersion.Location = New System.Drawing.Point(114, 79)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(90, 16)
        Me.lblVersion.TabIndex = 78
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(24, 80)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(87, 15)
        Me.lblTitle2.TabIndex = 79
        Me.lblTitle2.Text = "Version :"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.Color.White
        Me.lblType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblType.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.Blue
        Me.lblType.Location = New System.Drawing.Point(114, 47)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(90, 16)
        Me.lblType.TabIndex = 76
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(24, 48)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(87, 15)
        Me.lblTitle1.TabIndex = 77
        Me.lblTitle1.Text = "Type :"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.BackColor = System.Drawing.Color.White
        Me.lblSerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSerialNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblSerialNumber.Location = New System.Drawing.Point(114, 111)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(190, 16)
        Me.lblSerialNumber.TabIndex = 74
        Me.lblSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(24, 112)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(87, 15)
        Me.lblTitle3.TabIndex = 75
        Me.lblTitle3.Text = "SN :"
        Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimerPolling
        '
        Me.TimerPolling.Interval = 1000
        '
        'frmServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 523)
        Me.ControlBox = False
        Me.Controls.Add(Me.SSTabServer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmServer"
        Me.Text = "Server"
        Me.SSTabServer.ResumeLayout(False)
        Me.TabDigital.ResumeLayout(False)
        Me.SSTabDigital.ResumeLayout(False)
        Me.TabDI.ResumeLayout(False)
        CType(Me.GridDI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDQ.ResumeLayout(False)
        CType(Me.GridDQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDFlag.ResumeLayout(False)
        Me.TabDFlag.PerformLayout()
        CType(Me.GridDFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAnalog.ResumeLayout(False)
        Me.SSTabAnalog.ResumeLayout(False)
        Me.TabAI.ResumeLayout(False)
        CType(Me.GridAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAQ.ResumeLayout(False)
        CType(Me.GridAQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAFlag.ResumeLayout(False)
        Me.TabAFlag.PerformLayout()
        CType(Me.GridAFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabInfo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
