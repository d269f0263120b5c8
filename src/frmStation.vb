' Holds the designer half of a Windows Forms station form: it declares the labels, buttons and
' group boxes named for DI and DQ channels, and the arrays and fields that the rest of the class
' fills in. New calls InitializeComponent so the designer-created controls exist before the form
' is used. Dispose releases the designer's component container before the base form tears itself
' down.
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the component container throws.
        Try
            ' Components are released only on an explicit Dispose, when disposing is True. The
            ' field can be Nothing if the designer created no non-control components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new control to a field
    ''' moves its handlers to that control.
    ''' </summary>
    Friend WithEvents lblDI22 As System.Windows.Forms.Label
    Friend WithEvents lblDI21 As System.Windows.Forms.Label
    Friend WithEvents lblDI20 As System.Windows.Forms.Label
    Friend WithEvents lblDI19 As System.Windows.Forms.Label
    Friend WithEvents lblDI18 As System.Windows.Forms.Label
    Friend WithEvents lblDI17 As System.Windows.Forms.Label
    Friend WithEvents lblDI16 As System.Windows.Forms.Label
    Friend WithEvents lblDI15 As System.Windows.Forms.Label
    Friend WithEvents lblDI14 As System.Windows.Forms.Label
    Friend WithEvents lblDI13 As System.Windows.Forms.Label
    Friend WithEvents lblDI12 As System.Windows.Forms.Label
    Friend WithEvents lblDI11 As System.Windows.Forms.Label
    Friend WithEvents lblDI10 As System.Windows.Forms.Label
    Friend WithEvents lblDI9 As System.Windows.Forms.Label
    Friend WithEvents lblDI8 As System.Windows.Forms.Label
    Friend WithEvents lblDI31 As System.Windows.Forms.Label
    Friend WithEvents lblDI30 As System.Windows.Forms.Label
    Friend WithEvents lblDI29 As System.Windows.Forms.Label
    Friend WithEvents lblDI28 As System.Windows.Forms.Label
    Friend WithEvents lblDI27 As System.Windows.Forms.Label
    Friend WithEvents lblDI26 As System.Windows.Forms.Label
    Friend WithEvents lblDI25 As System.Windows.Forms.Label
    Friend WithEvents lblDI24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDQ15 As System.Windows.Forms.Label
    Friend WithEvents lblDQ14 As System.Windows.Forms.Label
    Friend WithEvents lblDQ13 As System.Windows.Forms.Label
    Friend WithEvents lblDQ12 As System.Windows.Forms.Label
    Friend WithEvents lblDQ11 As System.Windows.Forms.Label
    Friend WithEvents lblDQ10 As System.Windows.Forms.Label
    Friend WithEvents lblDQ9 As System.Windows.Forms.Label
    Friend WithEvents lblDQ8 As System.Windows.Forms.Label
    Friend WithEvents cmdDQ8 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ9 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ10 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ11 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ12 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ13 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ14 As System.Windows.Forms.Button
    Friend WithEvents cmdDQ15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDQ7 As System.Windows.Forms.Label
    Friend WithEvents lblDQ6 As System.Windows.Forms.Label
    Friend WithEvents lblDQ5 As System.Windows.Forms.Label
    Friend WithEvents lblDQ4 As System.Windows.Forms.Label
    Friend WithEvents lblDQ3 As System.Windows.Forms.Label
    Friend WithEvents lblDQ2 As System.Windows.Forms.Label
    Friend WithEvents lblDQ1 As System.Windows.Forms.Label

    '状态是否已经改变
    Public g_flgDataChanged As Boolean
    '改变的状态对应的变量名
    Public f_strChangedItem As String

    '定义按钮和label数组
    Private arrDILbl(31) As Label
    ''' <summary>
    ''' In VB an upper bound of 31 gives 32 elements, indexed 0 to 31. The label, button and data
    ''' arrays share this bound, so one index can address all three.
    ''' </summary>
    Private arrDIBtn(31) As Button
    Private arrDIData(31) As Integer
    '定义按钮和label数组
    Private arrDQLbl(15) As Label
    Private arrDQBtn(15) As Button
    ''' <summary>
    ''' Upper bound 15 gives 16 elements, indexed 0 to 15, matching arrDQLbl and arrDQBtn.
    ''' </summary>
    Private arrDQBtnData(15) As Integer

    ''' <summary>
    ''' The AI arrays hold 8 elements (0 to 7) and the AQ arrays hold 4 (0 to 3).
    ''' </summary>
    Private arrAILbl(7) As Label
    Private arrAI(7) As TextBox
    Private arrAQLbl(3) As Label
    Private arrAQ(3) As TextBox


    ''' <summary>
    ''' These integers start at 0 until other code assigns them.
    ''' </summary>
    Private m_iDIAddr As Integer
    Private m_iDQAddr As Integer
    Private m_iAIAddr As Integer
    Private m_iAQAddr As Integer

    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Private m_flgLoaded As Boolean = False

    Private m_sAIChangedIndex As String

    ''' <summary>
    ''' InitializeComponent must run first so the Friend control fields are non-Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
