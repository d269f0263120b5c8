' Partial Windows Forms form whose code here builds the form's controls when it is constructed
' and, on disposal, releases the designer's component container before the base form cleans up.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Data.OleDb


Imports WStationPro.modCOMM.CommunicationType
Imports WStationPro.modCOMM.CommunicationSetting
Imports WStationPro.modCOMM.CommunicationSetting.CommDialup
Imports WStationPro.modCOMM.CommunicationSetting.CommDialup.PhoneEntry
Imports WStationPro.modCOMM.CommunicationSetting.CommSerial
Imports WStationPro.modCOMM.CommunicationSetting.CommTCP
Imports WStationPro.modCOMM.CommWeb
Imports WStationPro.modCOMM.ModbusRead
Imports WStationPro.modGeneral.Unit
Imports WStationPro.modVariable
Imports WStationPro.modCOMM.ModbusWrite
Imports WStationPro.modCOMM.ModbusCommand



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmServer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Variable Declare"
    Private m_flgLoaded As Boolean = False
    Private m_sModule As String

#End Region

    ''' <summary>
    ''' InitializeComponent runs before anything else so the form's controls exist before any other
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' The components are disposed only on an explicit Dispose call (disposing is True),
            ' and the container may be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
