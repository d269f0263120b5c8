' Main window of the program: it loads the station ID and the localized strings, then hosts one
' child view at a time and shows the polling status. Load opens the station database, reads the
' station ID, fills g_arrLang through HandleLanguage and only then calls SetLang, because
' LoadLangString needs g_arrLang to be filled. The menu handlers swap the child views, and
' g_frmActiveForm records which view is current. TimerPolling runs a Modbus poll and counts
' failures in g_iDisconnectedCount, and TimerDisplay turns that count into a blinking status icon.
' The language menu only rewrites the stored language code, which HandleLanguage reads again on
' the next load.
Imports System.Data.OleDb
Public Class frmMain

    ' == start of variables for communication ==
    Public Structure Adapter
        Public sName As String
        Public sIP As String
    End Structure

    ' == end of variables for communication ==

    Public f_sLanguage As String
    ''' <summary>
    ''' Connection to the language database, opened by HandleLanguage and kept open so the language
    ''' menu handlers can update it; it is closed when the form closes.
    ''' </summary>
    Private m_cnLang As OleDbConnection

    ''' <summary>
    ''' Localized status texts set by SetLang and shown by TimerDisplay_Tick.
    ''' </summary>
    Private m_sPolling As String
    Private m_sDisconnected As String

    ''' <summary>
    ''' DisplayController polls only while this is "RTU".
    ''' </summary>
    Private m_sProtocol As String

    ''' <summary>
    ''' Receives the reply of each poll; success is judged from g_strErrMessage, not from this
    ''' value.
    ''' </summary>
    Private m_sModule As String

    ''' <summary>
    ''' Flipped on every display tick so the status icon alternates between two images.
    ''' </summary>
    Private m_flgImage As Boolean
    Private arrAdapter() As Adapter

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' [RS232/Ethernet]
        g_iLimitPolling = 3
        g_iTimeout = 200
        ' 0.2 second

        m_sProtocol = "RTU"
        ' The number of consecutive failed polls after which the status strip switches to the
        ' disconnected display.
        g_iDisconnectedLimit = 5

        ' [StatusStrip]
        Status2.Image = Image16.Images(1)
        ' Image 1 is one of the two images of the polling blink.
        Status2.Text = ""

        ' [About]
        g_sStationPage = "TabDI"

        g_sServerPage = "TabDigital"
        g_sServerPageDigital = "TabDI"
        g_sServerPageAnalog = "TabAI"
        g_sMiscPage = "TabRTC"
        g_sMiscPageAlias = "TabDI"

        ' [DB]
        Try
            Dim strCmd As String
            Dim cmdCommand As OleDbCommand
            Dim drReader As OleDbDataReader

            ' Jet OLE DB provider; the database file must sit in the application's startup folder.
            Dim strDB As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\WStationPro.mdb"
            g_cnConnection = New OleDbConnection(strDB)
            g_cnConnection.Open()

            strCmd = "Select iID From StationID"
            cmdCommand = New OleDbCommand(strCmd, g_cnConnection)
            drReader = cmdCommand.ExecuteReader()
            ' Only the first row is used; if the table is empty, Read returns False, Item throws,
            ' and the Catch below ends the program.
            drReader.Read()
            g_iStationID = drReader.Item("iID")
            drReader.Close()

            ' Set only after the station ID is read; SetLang does nothing while this flag is
            ' False.
            g_flgLoadOK = True

            HandleLanguage()

        Catch ex As Exception
            ' End stops the whole application at once, so any failure while opening a database or
            ' reading it is fatal.
            MsgBox(ex.Message & Space(8), MsgBoxStyle.Critical, "WStation-Pro")
            End
        End Try

        ' [frmConnect]
        frmConnect.cboID.Text = g_iStationID
        ' [StatusStrip]
        Status1.Text = LoadLangString("0014") & " = " & g_iStationID

        ' Must come after HandleLanguage, since every LoadLangString call depends on g_arrLang.
        SetLang()

        frmConnect.Show()
        ' Recording the connect view as active lets the menu handlers decide what to hide or
        ' dispose.
        g_frmActiveForm = frmConnect
    End Sub

    ''' <summary>
    ''' Copies the localized strings into the menu captions, the status texts and the globals that
    ''' the child views use for their tab captions; one key can serve both a menu caption and a tab
    ''' caption.
    ''' </summary>
    Private Sub SetLang()
        If g_flgLoadOK = False Then Exit Sub

        ' [Menu]
        MenuItemConnect.Text = LoadLangString("0010")
        MenuItemStation.Text = LoadLangString("0011")
        MenuItemServer.Text = LoadLangString("0012")
        MenuItemMisc.Text = LoadLangString("0013")

        MenuItemLanguage.Text = LoadLangString("0001")
        MenuItemEng.Text = LoadLangString("0002")
        MenuItemCHS.Text = LoadLangString("0003")
        MenuItemCHT.Text = LoadLangString("0004")

        ' [StatusStrip]
        m_sPolling = LoadLangString("0015")
        m_sDisconnected = LoadLangString("0016")

        ' [TabControl]
        g_sStation = LoadLangString("0011")

        g_sDI = LoadLangString("0030")
        g_sDQ = LoadLangString("0031")
        g_sAI = LoadLangString("0032")
        g_sAQ = LoadLangString("0033")

        g_sServer = LoadLangString("0012")
        g_sDigital = LoadLangString("0050")
        g_sAnalog = LoadLangString("0051")
        g_sInformation = LoadLangString("0052")
        g_sInput = LoadLangString("0053")
        g_sOutput = LoadLangString("0054")
        g_sFlag = LoadLangString("0055")

        g_sMisc = LoadLangString("0070")
        g_sAliasName = LoadLangString("0071")

        g_sAbout = LoadLangString("0072")

        ' [frmOperation]
        g_sOK = LoadLangString("0080")

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No cancels the close; answering Yes closes both database connections before
        ' the form goes away.
        If MsgBox(LoadLangString("0090") & Space(8), MsgBoxStyle.YesNo + MsgBoxStyle.Question, "WStation-Pro") = MsgBoxResult.No Then
            e.Cancel = True
        Else
            m_cnLang.Close()
            m_cnLang = Nothing

            g_cnConnection.Close()
            g_cnConnection = Nothing
        End If
    End Sub

    Private Sub MenuItemConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConnect.Click
        ' Each view switch follows the same steps: the window is frozen with LockWindowUpdate, the
        ' new view is shown before the old one is removed, and then the window is unfrozen, so the
        ' swap does not flicker.
        If g_frmActiveForm Is My.Forms.m_frmConnect Then
            Exit Sub
        ElseIf g_frmActiveForm Is My.Forms.m_frmStation Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmConnect.Show()
            ' The connect view is only ever hidden by the other handlers, so it keeps its state;
            ' the station, server and misc views are disposed when left.
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmServer Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmConnect.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmMisc Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmConnect.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        End If

        ' Also reached when the active form matches none of the branches.
        g_frmActiveForm = frmConnect

    End Sub

    Private Sub MenuItemStation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStation.Click
        ' The new view gets its MDI parent before it is shown: Mono hangs when Load sets the parent
        ' of a view shown into a visible main window.
        If g_frmActiveForm IsNot My.Forms.m_frmStation Then frmStation.MdiParent = Me
        If g_frmActiveForm Is My.Forms.m_frmConnect Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmStation.Show()
            ' The connect view is hidden rather than disposed, so returning to it reuses the same
            ' instance.
            g_frmActiveForm.Hide()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmStation Then
            Exit Sub
        ElseIf g_frmActiveForm Is My.Forms.m_frmServer Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmStation.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmMisc Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmStation.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        End If

        g_frmActiveForm = frmStation
    End Sub

    Private Sub MenuItemServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemServer.Click
        ' Same pattern as the station handler, with the server view as the target.
        If g_frmActiveForm IsNot My.Forms.m_frmServer Then frmServer.MdiParent = Me
        If g_frmActiveForm Is My.Forms.m_frmConnect Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmServer.Show()
            g_frmActiveForm.Hide()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmStation Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmServer.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmServer Then
            Exit Sub
        ElseIf g_frmActiveForm Is My.Forms.m_frmMisc Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmServer.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        End If

        g_frmActiveForm = frmServer
    End Sub

    Private Sub MenuItemMisc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMisc.Click
        ' Same pattern as the station handler, with the misc view as the target.
        If g_frmActiveForm IsNot My.Forms.m_frmMisc Then frmMisc.MdiParent = Me
        If g_frmActiveForm Is My.Forms.m_frmConnect Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmMisc.Show()
            g_frmActiveForm.Hide()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmStation Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmMisc.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmServer Then
            LockWindowUpdate(Me.Handle.ToInt64)
            frmMisc.Show()
            g_frmActiveForm.Dispose()
            LockWindowUpdate(0)
        ElseIf g_frmActiveForm Is My.Forms.m_frmMisc Then
            Exit Sub
        End If

        g_frmActiveForm = frmMisc
    End Sub

    Private Sub TimerPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPolling.Tick
        DisplayController()
    End Sub

    Private Sub TimerDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDisplay.Tick
        ' When the last poll succeeded, the icon alternates between images 0 and 1; on failure,
        ' the status changes only once the failure count has reached the limit.
        m_flgImage = Not m_flgImage
        If g_strErrMessage = "OK" Then
            If m_flgImage = True Then
                Status2.Image = Image16.Images(0)
            ElseIf m_flgImage = False Then
                Status2.Image = Image16.Images(1)
            End If
            Status2.Text = m_sPolling
        Else
            ' For example, with a limit of 5, the fifth consecutive failed poll starts the
            ' alternation between images 2 and 3; fewer failures leave the last display unchanged.
            If g_iDisconnectedCount >= g_iDisconnectedLimit Then
                If m_flgImage = True Then
                    Status2.Image = Image16.Images(2)
                Else
                    Status2.Image = Image16.Images(3)
                End If
                Status2.Text = m_sDisconnected
            End If
        End If
    End Sub

    Private Sub DisplayController()
        If m_sProtocol = "RTU" Then
            ' The poll stores its reply in m_sModule and reports success by setting
            ' g_strErrMessage to "OK".
            m_sModule = Modbus03H_RTU(g_iStationID, 210, 1, False)
        End If

        ' If the protocol is not RTU, no poll runs and the previous g_strErrMessage is counted
        ' again.
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            ' The count is capped: on reaching 1000, it drops back to the limit, so it stays at or
            ' above the limit and keeps showing the disconnected state. For example, with a limit
            ' of 5 the count goes 999, then 1000, which is reset to 5, then 6.
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
        Else
            ' A single successful poll clears the failure run.
            g_iDisconnectedCount = 0
        End If
    End Sub

    ''' <summary>
    ''' Row '0000' of MultiLanguage keeps the selected language code in its English column; this
    ''' reads that code, checks the matching menu item and loads every row's text for that language
    ''' into g_arrLang.
    ''' </summary>
    Private Sub HandleLanguage()
        ' [Language]
        Dim iCount As Integer
        Dim cmdCommand As OleDbCommand
        Dim drReader As OleDbDataReader
        Dim strCmd As String

        Dim strDB As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ARLanguage.mdb"
        m_cnLang = New OleDbConnection(strDB)
        m_cnLang.Open()

        strCmd = "Select index, English From MultiLanguage Where Index='0000'"
        cmdCommand = New OleDbCommand(strCmd, m_cnLang)
        drReader = cmdCommand.ExecuteReader()
        drReader.Read()
        f_sLanguage = Convert.ToString(drReader.Item("English"))
        drReader.Close()

        ' Any code other than TChi or SChi falls back to English, and f_sLanguage is rewritten to
        ' "Eng".
        If f_sLanguage = "TChi" Then
            ' The alias lets the reading loop fetch the column by the same name as the language
            ' code.
            strCmd = "Select index, [Traditional Chinese] as TChi From MultiLanguage Order By index"

            MenuItemEng.Checked = False
            MenuItemCHS.Checked = False
            MenuItemCHT.Checked = True
        ElseIf f_sLanguage = "SChi" Then
            strCmd = "Select index, [Simplified Chinese] as SChi From MultiLanguage Order By index"

            MenuItemEng.Checked = False
            MenuItemCHS.Checked = True
            MenuItemCHT.Checked = False
        Else
            f_sLanguage = "Eng"
            strCmd = "Select index, English From MultiLanguage Order By index"

            MenuItemEng.Checked = True
            MenuItemCHS.Checked = False
            MenuItemCHT.Checked = False
        End If

        cmdCommand = New OleDbCommand(strCmd, m_cnLang)
        drReader = cmdCommand.ExecuteReader()

        ' Starting at -1 makes the first row land at index 0; ReDim Preserve grows the array by
        ' one element per row, in index order.
        iCount = -1
        While drReader.Read()
            iCount += 1
            ReDim Preserve g_arrLang(iCount)
            g_arrLang(iCount).sIndex = drReader.Item("index")
            If f_sLanguage = "TChi" Then
                ' A null text leaves sLang at its default, so that entry has no text.
                If IsDBNull(drReader.Item("TChi")) = False Then
                    g_arrLang(iCount).sLang = drReader.Item("TChi")
                End If
            ElseIf f_sLanguage = "SChi" Then
                If IsDBNull(drReader.Item("SChi")) = False Then
                    g_arrLang(iCount).sLang = drReader.Item("SChi")
                End If
            Else
                If IsDBNull(drReader.Item("English")) = False Then
                    g_arrLang(iCount).sLang = drReader.Item("English")
                End If
            End If
        End While

        drReader.Close()
        ' Only the reader is released; m_cnLang stays open for the menu handlers.
        drReader = Nothing
    End Sub

    Private Sub MenuItemEng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEng.Click
        ' Clicking the language that is already selected does nothing.
        If MenuItemEng.Checked Then Exit Sub

        Dim iCount As Integer
        Dim cmdCommand As OleDbCommand

        ' The new code only updates the stored row; g_arrLang is not reloaded here, so the
        ' displayed text changes only when HandleLanguage runs again at the next load.
        Dim strCmd As String = "Update MultiLanguage Set English = 'Eng' Where Index = '0000'"
        cmdCommand = New OleDbCommand(strCmd, m_cnLang)
        Try
            iCount = cmdCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' The cursor is reset before the error box; the menu checks are left unchanged on
            ' failure.
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "WStation-Pro")
            Exit Sub
        End Try

        MsgBox(LoadLangString("0005") & Space(8), MsgBoxStyle.Information, "WStation-Pro")

        MenuItemEng.Checked = True
        MenuItemCHS.Checked = False
        MenuItemCHT.Checked = False

    End Sub

    Private Sub MenuItemCHS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemCHS.Click
        ' Same steps as the English handler, storing "SChi".
        If MenuItemCHS.Checked Then Exit Sub

        Dim iCount As Integer
        Dim cmdCommand As OleDbCommand

        Dim strCmd As String = "Update MultiLanguage Set English = 'SChi' Where Index = '0000'"
        cmdCommand = New OleDbCommand(strCmd, m_cnLang)
        Try
            iCount = cmdCommand.ExecuteNonQuery()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "WStation-Pro")
            Exit Sub
        End Try

        MsgBox(LoadLangString("0005") & Space(8), MsgBoxStyle.Information, "WStation-Pro")

        MenuItemEng.Checked = False
        MenuItemCHS.Checked = True
        MenuItemCHT.Checked = False

    End Sub

    Private Sub MenuItemCHT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemCHT.Click
        ' Same steps as the English handler, storing "TChi".
        If MenuItemCHT.Checked Then Exit Sub

        Dim iCount As Integer
        Dim cmdCommand As OleDbCommand

        Dim strCmd As String = "Update MultiLanguage Set English = 'TChi' Where Index = '0000'"
        cmdCommand = New OleDbCommand(strCmd, m_cnLang)
        Try
            iCount = cmdCommand.ExecuteNonQuery()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "WStation-Pro")
            Exit Sub
        End Try

        MsgBox(LoadLangString("0005") & Space(8), MsgBoxStyle.Information, "WStation-Pro")

        MenuItemEng.Checked = False
        MenuItemCHS.Checked = False
        MenuItemCHT.Checked = True

    End Sub
End Class
