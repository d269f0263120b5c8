' Lets the user choose a local network adapter and a station ID, then opens or closes a UDP link
' to the controller at My.Settings.ControllerIP. ScanIP fills arrAdapter and the adapter combo box
' from WMI, and GetIP maps a chosen adapter name back to its address, which ConnectUdpClient uses
' to build g_ReceEndPoint. cmdConnect_Click works as a toggle. On connect it stores the ID, opens
' the shared UDP clients, reads module registers through Modbus03H_RTU and starts frmMain's
' timers. On disconnect it releases the clients and clears the server globals.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Data.OleDb
Imports System.Management

Public Class frmConnect
    Dim m_sProtocol As String
    Dim m_sModule As String

    ''' <summary>
    ''' Stays False until Load finishes, so cboID_TextChanged ignores text changes made while the
    ''' form is being set up.
    ''' </summary>
    Dim m_flgLoaded As Boolean = False

    Structure Adapter
        Dim sName As String
        Dim sIP As String
    End Structure

    ''' <summary>
    ''' Entry i holds the name shown in cboAdapter and that adapter's first IP address; ScanIP fills
    ''' it and GetIP searches it, and it stays Nothing until a scan finds an adapter.
    ''' </summary>
    Dim arrAdapter() As Adapter

#Region "Form frmConnect"
    Private Sub frmConnect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized

        g_iLimitPolling = 3
        g_iTimeout = 200

        m_sProtocol = "RTU"

        ' The scan runs before SetLang and before m_flgLoaded is set; passing False suppresses the
        ' success message box.
        ScanIP(False)
        SetLang()

        m_flgLoaded = True
    End Sub

    Private Sub SetLang()
        ' When the language data failed to load, the designer texts are kept.
        If g_flgLoadOK = False Then
            Exit Sub
        End If

        Me.Text = LoadLangString("0010")
        lblAdapter.Text = LoadLangString("0020")
        cmdConnect.Text = LoadLangString("0010") 'Connect
        cmdRefresh.Text = LoadLangString("0021") 'Refresh
        cmdExit.Text = LoadLangString("0022") 'Exit
    End Sub
#End Region

#Region "Subroutine"
    Private Sub cmdConnect_Click(ByVal sender As Object, _
           ByVal e As System.EventArgs) Handles cmdConnect.Click

        Dim sRes As String
        Dim sBuff As String

        ' The button caption selects the branch: the Connect text means connect, and any other
        ' caption, such as text 0023 set after connecting, means disconnect.
        If sender.Text = LoadLangString("0010") Then
            Me.Cursor = Cursors.WaitCursor

            ' The ID is saved before the sockets open; a database error is only shown, and the
            ' connection attempt still goes ahead.
            UpdateID()

            sRes = ConnectUdpClient()

            If sRes <> "OK" Then
                Me.Cursor = Cursors.Default
                MsgBox(sRes & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
                Exit Sub
            End If

            If m_sProtocol = "RTU" Then
                ' This first read also serves as the connection test: success is judged by
                ' g_strErrMessage below, not by the returned value.
                m_sModule = Modbus03H_RTU(cboID.Text, 210, 1, False) 'iAddress=210, Quantity=1
            Else

            End If


            ' On failure both clients are closed and set to Nothing, so the next Connect click
            ' creates them afresh.
            If g_strErrMessage <> "OK" Then
                g_UdpSendClient.Close()
                g_UdpReceClient.Close()
                g_UdpSendClient = Nothing
                g_UdpReceClient = Nothing

                Me.Cursor = Cursors.Default
                MsgBox(LoadLangString("0024") & vbNewLine & LoadLangString("0025") & Space(8), MsgBoxStyle.Critical, "WStation-Pro")
                Exit Sub
            End If

            g_isUdpConnected = True

            cmdRefresh.Enabled = False
            sender.Text = LoadLangString("0023")

            cboAdapter.Enabled = False
            lblIP.Enabled = False
            cboID.Enabled = False

            frmMain.TimerPolling.Enabled = True
            frmMain.TimerDisplay.Enabled = True

            g_strServerType = m_sModule & ".0000"

            ' Short pauses separate the three consecutive register reads.
            Thread.Sleep(10) 'milisec

            sBuff = Modbus03H_RTU(g_iStationID, 212, 1, False) 'iAddress=212, Quantity=1
            g_strServerVer = sBuff & ".0000"

            Thread.Sleep(10)

            sBuff = Modbus03H_RTU(g_iStationID, 214, 6, False) 'iAddress=214, Quantity=6
            g_strServerSN = sBuff

            ' The reads of registers 212 and 214 use g_iStationID as it was before this line.
            ' cboID_TextChanged also sets it once the form has loaded.
            g_iStationID = cboID.Text

            Me.Cursor = Cursors.Default
        Else
            ' Disconnect mirrors the connect branch: sockets and endpoint are released, the inputs
            ' are unlocked, the timers are stopped, and the server type, version and serial are
            ' emptied.
            g_UdpSendClient.Close()
            g_UdpReceClient.Close()

            g_ReceEndPoint = Nothing
            g_UdpSendClient = Nothing
            g_UdpReceClient = Nothing

            g_isUdpConnected = False

            cmdRefresh.Enabled = True
            sender.Text = LoadLangString("0010")

            cboAdapter.Enabled = True
            lblIP.Enabled = True
            cboID.Enabled = True

            frmMain.TimerPolling.Enabled = False
            frmMain.TimerDisplay.Enabled = False

            frmMain.Status2.Image = frmMain.Image16.Images(1)
            frmMain.Status2.Text = ""

            g_strServerType = ""
            g_strServerVer = ""
            g_strServerSN = ""
        End If
    End Sub

    Private Sub UpdateID()
        Dim sSQL As String = ""
        Dim cmdSQL As OleDbCommand
        Dim iCount As Integer

        ' With no WHERE clause, every row of StationID gets the chosen ID; OleDb parameters are
        ' positional, so the name @iID is only a label.
        sSQL = "Update StationID Set iID=?"
        cmdSQL = New OleDbCommand(sSQL, g_cnConnection)
        cmdSQL.Parameters.AddWithValue("@iID", cboID.Text)
        Try
            iCount = cmdSQL.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
        End Try
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles cmdRefresh.Click
        ScanIP(True)
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim iAns As Integer

        iAns = MsgBox(LoadLangString("0090") & Space(8), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "WStation-Pro")
        If iAns = vbYes Then
            ' End terminates the whole application once the database connection is closed.
            g_cnConnection.Close()
            g_cnConnection = Nothing
            End
        End If
    End Sub

    Private Sub cboAdapter_KeyPress(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboAdapter.KeyPress
        ' Each typed character is replaced with Chr(0), so the text can only change by choosing
        ' from the list.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub cboAdapter_TextChanged(ByVal sender As Object, _
           ByVal e As System.EventArgs) Handles cboAdapter.TextChanged

        lblIP.Text = GetIP(sender.Text)
    End Sub

    Private Sub cboID_KeyPress(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboID.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub cboID_TextChanged(ByVal sender As Object, _
           ByVal e As System.EventArgs) Handles cboID.TextChanged
        If m_flgLoaded = False Then
            Exit Sub
        End If

        ' After loading, the station ID used for later polling follows the combo box directly.
        g_iStationID = sender.Text
        frmMain.Status1.Text = LoadLangString("0014") & " = " & g_iStationID
    End Sub

#End Region
#Region "Function"
    Private Function ConnectUdpClient() As String
        Dim sIP As String
        Dim sRemoteIP As String
        ' Sends go to the controller on port 502, and replies arrive on local port 2000, which
        ' g_ReceEndPoint pairs with the chosen adapter's address.
        Dim iRemotePort As Integer = 502
        Dim iLocalPort As Integer = 2000

        sIP = GetIP(cboAdapter.Text)
        sRemoteIP = My.Settings.ControllerIP

        g_ReceEndPoint = Nothing
        g_ReceEndPoint = New IPEndPoint(IPAddress.Parse(sIP), iLocalPort)
        ' Any exception is turned into its message instead of OK; the caller shows that message
        ' and stays disconnected.
        Try
            g_UdpSendClient = New UdpClient(sRemoteIP, iRemotePort)
            g_UdpReceClient = New UdpClient(iLocalPort)
            Thread.Sleep(100)
        Catch ex As System.Threading.ThreadAbortException
            Return ex.Message
        Catch ex As System.ArgumentOutOfRangeException
            Return ex.Message
        Catch ex As System.Net.Sockets.SocketException
            ' A taken port 2000 fails after the send client is open; it is closed again.
            If g_UdpSendClient IsNot Nothing Then g_UdpSendClient.Close()
            Return ex.Message
        Catch ex As System.Exception
            Return ex.Message
        End Try

        Return "OK"
    End Function

    Public Sub ScanIP(ByVal flgMsgBox As Boolean)
        Dim query As New ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration")
        Dim queryCollection As ManagementObjectCollection
        Dim sDesc() As String
        Dim iDimension As Integer
        Dim flgScanOK As Boolean
        Dim iChoice As Integer

        cboAdapter.Items.Clear()
        cboAdapter.Text = ""
        lblIP.Text = "0.0.0.0"

        queryCollection = query.Get

        For Each managementObject As ManagementObject In queryCollection
            If CBool(managementObject("IPEnabled")) AndAlso managementObject("IPAddress")(0) <> "0.0.0.0" Then
                ' Keeps the trimmed description text before "- Packet", e.g. "LAN Card - Packet
                ' Scheduler Miniport" becomes "LAN Card"; a description without it is kept whole.
                sDesc = Split(managementObject("Description"), "- Packet")

                ReDim Preserve arrAdapter(iDimension)
                arrAdapter(iDimension).sName = Trim(sDesc(0))
                arrAdapter(iDimension).sIP = managementObject("IPAddress")(0)

                ' The first qualifying adapter becomes the default selection.
                If flgScanOK = False Then
                    cboAdapter.Text = arrAdapter(iDimension).sName
                    lblIP.Text = GetIP(cboAdapter.Text)
                    flgScanOK = True
                End If

                cboAdapter.Items.Add(arrAdapter(iDimension).sName)
                iDimension = iDimension + 1
            End If
        Next

        If cboAdapter.Items.Count = 0 Then
            Exit Sub
        End If

        ' A second pass replaces that default with the first adapter whose address contains
        ' "192.169"; if none matches, the first adapter stays selected.
        For iChoice = 0 To UBound(arrAdapter)
            If InStr(GetIP(cboAdapter.Items(iChoice).ToString), "192.169") > 0 Then
                cboAdapter.Text = arrAdapter(iChoice).sName
                lblIP.Text = GetIP(cboAdapter.Text)
                Exit For
            End If
        Next

        ' Only a manual refresh passes True, so the confirmation appears for cmdRefresh and not at
        ' load.
        If flgMsgBox = True Then
            MsgBox(g_sOK & Space(8), MsgBoxStyle.Information, "WStation-Pro")
        End If
    End Sub

    ''' <summary>
    ''' Linear search by name: with duplicate names the first entry's address wins, and an unknown
    ''' name or an empty scan gives 0.0.0.0.
    ''' </summary>
    Private Function GetIP(ByVal sAdapter As String) As String
        Dim iIndex As Integer

        If arrAdapter Is Nothing Then
            Return "0.0.0.0"
        End If

        For iIndex = 0 To UBound(arrAdapter)
            If sAdapter = arrAdapter(iIndex).sName Then
                Return arrAdapter(iIndex).sIP
            End If
        Next

        Return "0.0.0.0"
    End Function
#End Region

End Class
