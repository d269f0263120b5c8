<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Status1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Status2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Status3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Image16 = New System.Windows.Forms.ImageList(Me.components)
        Me.TimerDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPolling = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuItemConnect = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemStation = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemServer = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemLanguage = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemEng = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemCHS = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemCHT = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemMisc = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status1, Me.Status2, Me.Status3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 498)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(759, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Status1
        '
        Me.Status1.AutoSize = False
        Me.Status1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Status1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.Status1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status1.Name = "Status1"
        Me.Status1.Size = New System.Drawing.Size(200, 17)
        Me.Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Status2
        '
        Me.Status2.AutoSize = False
        Me.Status2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Status2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.Status2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status2.Image = CType(resources.GetObject("Status2.Image"), System.Drawing.Image)
        Me.Status2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Status2.Name = "Status2"
        Me.Status2.Size = New System.Drawing.Size(270, 17)
        Me.Status2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Status3
        '
        Me.Status3.AutoSize = False
        Me.Status3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Status3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.Status3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status3.Name = "Status3"
        Me.Status3.Size = New System.Drawing.Size(309, 17)
        Me.Status3.Spring = True
        Me.Status3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Image16
        '
        Me.Image16.ImageStream = CType(resources.GetObject("Image16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Image16.TransparentColor = System.Drawing.Color.Transparent
        Me.Image16.Images.SetKeyName(0, "Bulb_LG.ico")
        Me.Image16.Images.SetKeyName(1, "Bulb_DG.ico")
        Me.Image16.Images.SetKeyName(2, "Bulb_LR.ico")
        Me.Image16.Images.SetKeyName(3, "Bulb_DR.ico")
        Me.Image16.Images.SetKeyName(4, "Bulb_On.ico")
        Me.Image16.Images.SetKeyName(5, "Bulb_Off.ico")
        '
        'TimerDisplay
        '
        Me.TimerDisplay.Interval = 500
        '
        'TimerPolling
        '
        Me.TimerPolling.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemConnect, Me.MenuItemStation, Me.MenuItemServer, Me.MenuItemLanguage, Me.MenuItemMisc})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(759, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuItemConnect
        '
        Me.MenuItemConnect.Name = "MenuItemConnect"
        Me.MenuItemConnect.Size = New System.Drawing.Size(62, 20)
        Me.MenuItemConnect.Text = " Connect "
        '
        'MenuItemStation
        '
        Me.MenuItemStation.Name = "MenuItemStation"
        Me.MenuItemStation.Size = New System.Drawing.Size(55, 20)
        Me.MenuItemStation.Text = " Station "
        '
        'MenuItemServer
        '
        Me.MenuItemServer.Name = "MenuItemServer"
        Me.MenuItemServer.Size = New System.Drawing.Size(53, 20)
        Me.MenuItemServer.Text = " Server "
        '
        'MenuItemLanguage
        '
        Me.MenuItemLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemEng, Me.MenuItemCHS, Me.MenuItemCHT})
        Me.MenuItemLanguage.Name = "MenuItemLanguage"
        Me.MenuItemLanguage.Size = New System.Drawing.Size(63, 20)
        Me.MenuItemLanguage.Text = "Language"
        '
        'MenuItemEng
        '
        Me.MenuItemEng.Name = "MenuItemEng"
        Me.MenuItemEng.Size = New System.Drawing.Size(161, 22)
        Me.MenuItemEng.Text = "English"
        '
        'MenuItemCHS
        '
        Me.MenuItemCHS.Name = "MenuItemCHS"
        Me.MenuItemCHS.Size = New System.Drawing.Size(161, 22)
        Me.MenuItemCHS.Text = "Simplified Chinese"
        '
        'MenuItemCHT
        '
        Me.MenuItemCHT.Name = "MenuItemCHT"
        Me.MenuItemCHT.Size = New System.Drawing.Size(161, 22)
        Me.MenuItemCHT.Text = "Traditional Chinese"
        '
        'MenuItemMisc
        '
        Me.MenuItemMisc.Name = "MenuItemMisc"
        Me.MenuItemMisc.Size = New System.Drawing.Size(45, 20)
        Me.MenuItemMisc.Text = " Misc "
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 520)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WStation-Pro"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Status1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Status2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Status3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Image16 As System.Windows.Forms.ImageList
    Friend WithEvents TimerDisplay As System.Windows.Forms.Timer
    Friend WithEvents TimerPolling As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuItemConnect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemStation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemMisc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemLanguage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemEng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemCHS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemCHT As System.Windows.Forms.ToolStripMenuItem
End Class
