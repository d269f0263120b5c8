Imports System.Data.OleDb
Imports System.Net
Imports System.Net.Sockets

' Values shared by the forms and the communication module.
Module modVariable

    ''' <summary>
    ''' Pairs a string code with its text; LoadLangString returns sLang for the first entry whose
    ''' sIndex matches.
    ''' </summary>
    Public Structure LangString
        Public sIndex As String
        Public sLang As String
    End Structure

    ' [DB]
    Public g_cnConnection As OleDbConnection
    Public g_flgLoadOK As Boolean
    Public g_iStationID As Integer
    ' One entry per MultiLanguage row, in index order, holding the chosen language's text.
    Public g_arrLang() As LangString

    ' [Communication]
    Public g_UdpSendClient As UdpClient
    ''' <summary>
    ''' Transact empties this client of waiting datagrams before each send, then polls it for the
    ''' answer.
    ''' </summary>
    Public g_UdpReceClient As UdpClient
    ''' <summary>
    ''' Transact copies this into a local that Receive overwrites with each sender, so the field
    ''' itself keeps its value.
    ''' </summary>
    Public g_ReceEndPoint As IPEndPoint
    Public g_isUdpConnected As Boolean
    ''' <summary>
    ''' The number of sends per request; at zero or less nothing is sent and the message stays "No
    ''' answer from station n".
    ''' </summary>
    Public g_iLimitPolling As Integer
    ''' <summary>
    ''' In milliseconds: Transact multiplies it by 1000 for Poll, which takes microseconds, so 500
    ''' waits 500000 µs.
    ''' </summary>
    Public g_iTimeout As Integer
    ''' <summary>
    ''' Only "OK" means success; otherwise it holds the failure from the last try.
    ''' </summary>
    Public g_strErrMessage As String
    Public g_iDisconnectedCount As Integer
    Public g_iDisconnectedLimit As Integer

    ' [Server]
    Public g_strServerType As String
    Public g_strServerVer As String
    Public g_strServerSN As String
    Public g_iDigitalHead As Integer
    Public g_iAnalogHead As Integer

    ' [Views]
    Public g_frmActiveForm As Form
    Public g_sStationPage As String
    Public g_sServerPage As String
    Public g_sServerPageDigital As String
    Public g_sServerPageAnalog As String
    Public g_sMiscPage As String
    Public g_sMiscPageAlias As String

    ' [Captions]
    Public g_sStation As String
    Public g_sDI As String
    Public g_sDQ As String
    Public g_sAI As String
    Public g_sAQ As String
    Public g_sServer As String
    Public g_sDigital As String
    Public g_sAnalog As String
    Public g_sInformation As String
    Public g_sInput As String
    Public g_sOutput As String
    Public g_sFlag As String
    Public g_sMisc As String
    Public g_sAliasName As String
    Public g_sAbout As String
    Public g_sOK As String

    ' [Misc alias boxes]
    Public g_arrDITxt(31) As TextBox
    Public g_arrDQTxt(15) As TextBox
    Public g_arrAITxt(7) As TextBox
    Public g_arrAQTxt(3) As TextBox
    Public g_arrflgDIChanged(31) As Boolean
    Public g_arrflgDQChanged(15) As Boolean
    Public g_arrflgAIChanged(7) As Boolean
    Public g_arrflgAQChanged(3) As Boolean

End Module
