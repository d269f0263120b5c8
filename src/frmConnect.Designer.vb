<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnect))
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.lblAdapter = New System.Windows.Forms.Label()
        Me.cboAdapter = New System.Windows.Forms.ComboBox()
        Me.cmdConnect = New System.Windows.Forms.Button()
        Me.lblID = New System.Windows.Forms.Label()
        Me.cboID = New System.Windows.Forms.ComboBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Location = New System.Drawing.Point(320, 217)
        Me.cmdRefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(85, 33)
        Me.cmdRefresh.TabIndex = 3
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'lblAdapter
        '
        Me.lblAdapter.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdapter.ForeColor = System.Drawing.Color.Black
        Me.lblAdapter.Location = New System.Drawing.Point(51, 90)
        Me.lblAdapter.Name = "lblAdapter"
        Me.lblAdapter.Size = New System.Drawing.Size(136, 19)
        Me.lblAdapter.TabIndex = 205
        Me.lblAdapter.Text = "Adapter"
        Me.lblAdapter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboAdapter
        '
        Me.cboAdapter.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAdapter.ForeColor = System.Drawing.Color.Black
        Me.cboAdapter.FormattingEnabled = True
        Me.cboAdapter.Location = New System.Drawing.Point(195, 88)
        Me.cboAdapter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAdapter.Name = "cboAdapter"
        Me.cboAdapter.Size = New System.Drawing.Size(418, 23)
        Me.cboAdapter.TabIndex = 0
        Me.cboAdapter.Tag = "ByPass"
        '
        'cmdConnect
        '
        Me.cmdConnect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConnect.Location = New System.Drawing.Point(194, 217)
        Me.cmdConnect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.Size = New System.Drawing.Size(85, 33)
        Me.cmdConnect.TabIndex = 2
        Me.cmdConnect.Text = "Connect"
        Me.cmdConnect.UseVisualStyleBackColor = True
        '
        'lblID
        '
        Me.lblID.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.Black
        Me.lblID.Location = New System.Drawing.Point(86, 168)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(101, 19)
        Me.lblID.TabIndex = 202
        Me.lblID.Text = "ID"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboID
        '
        Me.cboID.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboID.ForeColor = System.Drawing.Color.Black
        Me.cboID.FormattingEnabled = True
        Me.cboID.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cboID.Location = New System.Drawing.Point(195, 167)
        Me.cboID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboID.Name = "cboID"
        Me.cboID.Size = New System.Drawing.Size(97, 23)
        Me.cboID.TabIndex = 1
        Me.cboID.Tag = "ByPass"
        Me.cboID.Text = "1"
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(446, 217)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(85, 33)
        Me.cmdExit.TabIndex = 4
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(51, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 19)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "IP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIP
        '
        Me.lblIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIP.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.ForeColor = System.Drawing.Color.Black
        Me.lblIP.Location = New System.Drawing.Point(195, 127)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(136, 23)
        Me.lblIP.TabIndex = 209
        Me.lblIP.Text = "0.0.0.0"
        Me.lblIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConnect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.lblAdapter)
        Me.Controls.Add(Me.cboAdapter)
        Me.Controls.Add(Me.cmdConnect)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.cboID)
        Me.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmConnect"
        Me.Text = "Connect"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents lblAdapter As System.Windows.Forms.Label
    Friend WithEvents cboAdapter As System.Windows.Forms.ComboBox
    Friend WithEvents cmdConnect As System.Windows.Forms.Button
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents cboID As System.Windows.Forms.ComboBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblIP As System.Windows.Forms.Label
End Class
