' Declares a Windows Forms form with labels, a polling timer and private state fields; it builds
' its controls in the constructor and frees its component container on disposal.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMisc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), and is
            ' skipped while it is still Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblObvirexVersion As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblAllRights As System.Windows.Forms.Label
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents TimerPolling As System.Windows.Forms.Timer

    Private m_flgLoaded As Boolean = False

    Private m_sRTC As String

    Private m_sControllerRTCYear As String
    Private m_sControllerRTCMonth As String
    Private m_sControllerRTCDay As String
    Private m_flgControllerRTCTextChanged As Boolean

    Private m_sPreCboTextYear As String
    Private m_flgPressDelYear As Boolean
    Private m_sPreCboTextMonth As String
    Private m_flgPressDelMonth As Boolean
    Private m_sPreCboTextDay As String
    Private m_flgPressDelDay As Boolean
    Private m_i1188FocusOnWho As Integer

    ''' <summary>
    ''' The WithEvents controls stay Nothing until InitializeComponent runs, so nothing may touch
    ''' them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
