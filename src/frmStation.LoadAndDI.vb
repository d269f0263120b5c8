' Shows one station's inputs and outputs on four tabs, loading each channel's alias from an OLE DB
' table and polling the station through the Modbus-named routines while g_isUdpConnected is set.
' Load picks the station's four start addresses from g_iStationID, binds the numbered designer
' controls into index arrays, fills the captions and takes over polling from frmMain and
' frmServer. The tick handler reads only the tab named in the shared g_sStationPage, which Load
' and the tab-change handler keep in step. Double-clicking a label opens frmUpdateDB to edit that
' alias, and clicking a DI button toggles that bit by writing it and reading the whole block back.
Imports System.Data.OleDb
Imports System.Threading

Partial Public Class frmStation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every per-station address field and control array that the timer and the click handlers
    ''' later index into, so it has to finish before any tick or click uses them.
    ''' </summary>
    Private Sub frmStation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized

        ' When user double click on treeview node at Explorer 
        If g_sStationPage = "TabDI" Then
            ' The indexes 0 to 3 assume the tab pages sit in DI, DQ, AI, AQ order; any other value
            ' in g_sStationPage leaves the selected tab and the form title unchanged.
            SSTabStation.SelectedIndex = 0
            Me.Text = g_sStation & " - " & g_sDI
        ElseIf g_sStationPage = "TabDQ" Then
            SSTabStation.SelectedIndex = 1
            Me.Text = g_sStation & " - " & g_sDQ
        ElseIf g_sStationPage = "TabAI" Then
            SSTabStation.SelectedIndex = 2
            Me.Text = g_sStation & " - " & g_sAI
        ElseIf g_sStationPage = "TabAQ" Then
            SSTabStation.SelectedIndex = 3
            Me.Text = g_sStation & " - " & g_sAQ
        End If

        ' Set position of tabstrip and size
        SSTabStation.Left = 6
        SSTabStation.Top = 6
        ' Size comes from the form's outer size minus fixed margins, e.g. a form 600 high and 800
        ' wide gives a tab control 558 high and 783 wide.
        SSTabStation.Height = Me.Height - 42
        SSTabStation.Width = Me.Width - 17

        ' Each station's block starts a fixed stride after the previous one: DI by 32, DQ by 16,
        ' AI by 8 and AQ by 4, the same as the channel counts below, e.g. station 3 DI = 7032 + 2
        ' × 32 = 7096. An ID outside 1 to 7 matches no case and leaves all four addresses at their
        ' earlier values.
        Select Case g_iStationID
            Case 1
                m_iDIAddr = 7032
                m_iDQAddr = 7272

                m_iAIAddr = 7008
                m_iAQAddr = 7068
            Case 2
                m_iDIAddr = 7064
                m_iDQAddr = 7288

                m_iAIAddr = 7016
                m_iAQAddr = 7072
            Case 3
                m_iDIAddr = 7096
                m_iDQAddr = 7304

                m_iAIAddr = 7024
                m_iAQAddr = 7076
            Case 4
                m_iDIAddr = 7128
                m_iDQAddr = 7320

                m_iAIAddr = 7032
                m_iAQAddr = 7080
            Case 5
                m_iDIAddr = 7160
                m_iDQAddr = 7336

                m_iAIAddr = 7040
                m_iAQAddr = 7084
            Case 6
                m_iDIAddr = 7192
                m_iDQAddr = 7352

                m_iAIAddr = 7048
                m_iAQAddr = 7088
            Case 7
                m_iDIAddr = 7224
                m_iDQAddr = 7368

                m_iAIAddr = 7056
                m_iAQAddr = 7092
        End Select

        ' Position n must hold the control with suffix n, because ReadDI, SetDI and UpdateDB reach
        ' channel n only through these arrays; DI has 32 labels and 32 buttons.
        arrDILbl(0) = lblDI0
        arrDILbl(1) = lblDI1
        arrDILbl(2) = lblDI2
        arrDILbl(3) = lblDI3
        arrDILbl(4) = lblDI4
        arrDILbl(5) = lblDI5
        arrDILbl(6) = lblDI6
        arrDILbl(7) = lblDI7
        arrDILbl(8) = lblDI8
        arrDILbl(9) = lblDI9
        arrDILbl(10) = lblDI10
        arrDILbl(11) = lblDI11
        arrDILbl(12) = lblDI12
        arrDILbl(13) = lblDI13
        arrDILbl(14) = lblDI14
        arrDILbl(15) = lblDI15
        arrDILbl(16) = lblDI16
        arrDILbl(17) = lblDI17
        arrDILbl(18) = lblDI18
        arrDILbl(19) = lblDI19
        arrDILbl(20) = lblDI20
        arrDILbl(21) = lblDI21
        arrDILbl(22) = lblDI22
        arrDILbl(23) = lblDI23
        arrDILbl(24) = lblDI24
        arrDILbl(25) = lblDI25
        arrDILbl(26) = lblDI26
        arrDILbl(27) = lblDI27
        arrDILbl(28) = lblDI28
        arrDILbl(29) = lblDI29
        arrDILbl(30) = lblDI30
        arrDILbl(31) = lblDI31

        arrDIBtn(0) = cmdDI0
        arrDIBtn(1) = cmdDI1
        arrDIBtn(2) = cmdDI2
        arrDIBtn(3) = cmdDI3
        arrDIBtn(4) = cmdDI4
        arrDIBtn(5) = cmdDI5
        arrDIBtn(6) = cmdDI6
        arrDIBtn(7) = cmdDI7
        arrDIBtn(8) = cmdDI8
        arrDIBtn(9) = cmdDI9
        arrDIBtn(10) = cmdDI10
        arrDIBtn(11) = cmdDI11
        arrDIBtn(12) = cmdDI12
        arrDIBtn(13) = cmdDI13
        arrDIBtn(14) = cmdDI14
        arrDIBtn(15) = cmdDI15
        arrDIBtn(16) = cmdDI16
        arrDIBtn(17) = cmdDI17
        arrDIBtn(18) = cmdDI18
        arrDIBtn(19) = cmdDI19
        arrDIBtn(20) = cmdDI20
        arrDIBtn(21) = cmdDI21
        arrDIBtn(22) = cmdDI22
        arrDIBtn(23) = cmdDI23
        arrDIBtn(24) = cmdDI24
        arrDIBtn(25) = cmdDI25
        arrDIBtn(26) = cmdDI26
        arrDIBtn(27) = cmdDI27
        arrDIBtn(28) = cmdDI28
        arrDIBtn(29) = cmdDI29
        arrDIBtn(30) = cmdDI30
        arrDIBtn(31) = cmdDI31

        ' DQ has 16 labels and 16 buttons, so its index range is 0 to 15.
        arrDQLbl(0) = lblDQ0
        arrDQLbl(1) = lblDQ1
        arrDQLbl(2) = lblDQ2
        arrDQLbl(3) = lblDQ3
        arrDQLbl(4) = lblDQ4
        arrDQLbl(5) = lblDQ5
        arrDQLbl(6) = lblDQ6
        arrDQLbl(7) = lblDQ7
        arrDQLbl(8) = lblDQ8
        arrDQLbl(9) = lblDQ9
        arrDQLbl(10) = lblDQ10
        arrDQLbl(11) = lblDQ11
        arrDQLbl(12) = lblDQ12
        arrDQLbl(13) = lblDQ13
        arrDQLbl(14) = lblDQ14
        arrDQLbl(15) = lblDQ15

        arrDQBtn(0) = cmdDQ0
        arrDQBtn(1) = cmdDQ1
        arrDQBtn(2) = cmdDQ2
        arrDQBtn(3) = cmdDQ3
        arrDQBtn(4) = cmdDQ4
        arrDQBtn(5) = cmdDQ5
        arrDQBtn(6) = cmdDQ6
        arrDQBtn(7) = cmdDQ7
        arrDQBtn(8) = cmdDQ8
        arrDQBtn(9) = cmdDQ9
        arrDQBtn(10) = cmdDQ10
        arrDQBtn(11) = cmdDQ11
        arrDQBtn(12) = cmdDQ12
        arrDQBtn(13) = cmdDQ13
        arrDQBtn(14) = cmdDQ14
        arrDQBtn(15) = cmdDQ15

        ' Each of the 8 AI labels is paired by index with a text box, which the two branches below
        ' enable or disable together.
        arrAILbl(0) = lblAI0
        arrAILbl(1) = lblAI1
        arrAILbl(2) = lblAI2
        arrAILbl(3) = lblAI3
        arrAILbl(4) = lblAI4
        arrAILbl(5) = lblAI5
        arrAILbl(6) = lblAI6
        arrAILbl(7) = lblAI7

        arrAI(0) = txtAI0
        arrAI(1) = txtAI1
        arrAI(2) = txtAI2
        arrAI(3) = txtAI3
        arrAI(4) = txtAI4
        arrAI(5) = txtAI5
        arrAI(6) = txtAI6
        arrAI(7) = txtAI7

        ' AQ has only four channels, each a label and a text box.
        arrAQLbl(0) = lblAQ0
        arrAQLbl(1) = lblAQ1
        arrAQLbl(2) = lblAQ2
        arrAQLbl(3) = lblAQ3
        arrAQ(0) = txtAQ0
        arrAQ(1) = txtAQ1
        arrAQ(2) = txtAQ2
        arrAQ(3) = txtAQ3

        If g_isUdpConnected Then

            Dim iIndex As Integer
            Dim strSQL As String
            Dim objCmd As OleDbCommand
            Dim drItem As OleDbDataReader

            ' Rows go to labels in Index order, so row k fills label k; each table must hold no
            ' more rows than its array (32, 16, 8, 4). With fewer rows, the remaining labels keep
            ' their designer text. Appending an empty string turns a null Alias into an empty
            ' caption.
            strSQL = "Select * From DI Order By Index"
            iIndex = -1
            ' Runs on the shared g_cnConnection, which has to be open already for ExecuteReader to
            ' succeed.
            objCmd = New OleDbCommand(strSQL, g_cnConnection)
            drItem = objCmd.ExecuteReader()

            Do While drItem.Read()
                iIndex += 1
                arrDILbl(iIndex).Text = drItem("Alias") & ""
            Loop

            ' The reader is closed before the next query because an ADO.NET connection cannot run
            ' another command while a reader is still open on it.
            drItem.Close()

            strSQL = "Select * From DQ Order By Index"
            iIndex = -1
            objCmd = New OleDbCommand(strSQL, g_cnConnection)
            drItem = objCmd.ExecuteReader()

            Do While drItem.Read()
                iIndex += 1
                arrDQLbl(iIndex).Text = drItem("Alias") & ""
            Loop

            drItem.Close()

            strSQL = "Select * From AI Order By Index"
            iIndex = -1
            objCmd = New OleDbCommand(strSQL, g_cnConnection)
            drItem = objCmd.ExecuteReader()

            Do While drItem.Read()
                iIndex += 1
                arrAILbl(iIndex).Text = drItem("Alias") & ""
            Loop

            drItem.Close()

            ' Same pattern as the DI, DQ and AI queries; only the first four rows have a label to
            ' fill.
            strSQL = "Select * From AQ Order By Index"
            iIndex = -1
            objCmd = New OleDbCommand(strSQL, g_cnConnection)
            drItem = objCmd.ExecuteReader()

            Do While drItem.Read()
                iIndex += 1
                arrAQLbl(iIndex).Text = drItem("Alias") & ""
            Loop

            drItem.Close()

            ' Brown captions with the "0034" tooltip go only on labels that can be edited, since
            ' UpdateDB returns at once when there is no connection.
            For i As Integer = 0 To 31
                arrDILbl(i).ForeColor = Color.Brown
                ToolTip1.SetToolTip(arrDILbl(i), LoadLangString("0034"))
            Next i

            For i As Integer = 0 To 15
                arrDQLbl(i).ForeColor = Color.Brown
                ToolTip1.SetToolTip(arrDQLbl(i), LoadLangString("0034"))
            Next i

            ' Analog boxes are usable only while connected; the offline branch disables the same
            ' boxes.
            For i As Integer = 0 To 7
                arrAI(i).Enabled = True
                arrAILbl(i).ForeColor = Color.Brown
                ToolTip1.SetToolTip(arrAILbl(i), LoadLangString("0034"))
            Next i

            For i As Integer = 0 To 3
                arrAQ(i).Enabled = True
                arrAQLbl(i).ForeColor = Color.Brown
                ToolTip1.SetToolTip(arrAQLbl(i), LoadLangString("0034"))
            Next i

            ' Disable Timer at frmMain, This form is able to polling by it self
            frmMain.TimerPolling.Enabled = False
            ' From here only this form's TimerPolling polls the station; nothing in this file
            ' turns the other two timers back on.
            frmServer.TimerPolling.Enabled = False
            TimerPolling.Enabled = True
        Else
            ' Offline captions are built from the channel index, e.g. DI 5 shows "I5" and AQ 2
            ' shows "AQ2"; this branch does not enable TimerPolling.
            For i As Integer = 0 To 31
                arrDILbl(i).Text = "I" & i
            Next i

            For i As Integer = 0 To 15
                arrDQLbl(i).Text = "Q" & i
            Next i

            For i As Integer = 0 To 7
                arrAI(i).Enabled = False
                arrAILbl(i).Text = "AI" & i
            Next i

            For i As Integer = 0 To 3
                arrAQ(i).Enabled = False
                arrAQLbl(i).Text = "AQ" & i
            Next i
        End If

        ' Set only after every array is filled and every caption written.
        m_flgLoaded = True
        SetLang()
    End Sub

    ''' <summary>
    ''' Returns without change while g_flgLoadOK is false, leaving the designer captions; otherwise
    ''' it uses the same g_sDI..g_sAQ strings as the title, with two spaces of padding on each side.
    ''' </summary>
    Private Sub SetLang()
        If Not g_flgLoadOK Then
            Exit Sub
        End If

        TabDI.Text = "  " & g_sDI & "  "
        TabDQ.Text = "  " & g_sDQ & "  "
        TabAI.Text = "  " & g_sAI & "  "
        TabAQ.Text = "  " & g_sAQ & "  "
    End Sub

    ''' <summary>
    ''' Stores the newly selected page's Name in the shared g_sStationPage, which TimerPolling_Tick
    ''' reads to choose what to poll and Load reads to reopen on the same tab; sender is used
    ''' late-bound as the tab control.
    ''' </summary>
    Private Sub SSTabStation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabStation.SelectedIndexChanged
        g_sStationPage = sender.TabPages(sender.SelectedIndex).Name

        ' Builds the same title strings as Load, so the title follows the tab whether it was
        ' chosen at load or by the user.
        If g_sStationPage = "TabDI" Then
            Me.Text = g_sStation & " - " & g_sDI
        ElseIf g_sStationPage = "TabDQ" Then
            Me.Text = g_sStation & " - " & g_sDQ
        ElseIf g_sStationPage = "TabAI" Then
            Me.Text = g_sStation & " - " & g_sAI
        ElseIf g_sStationPage = "TabAQ" Then
            Me.Text = g_sStation & " - " & g_sAQ
        End If
    End Sub

#Region "Tab DI"

    ''' <summary>
    ''' Polls only the visible tab, so hidden tabs keep their last shown state until they are
    ''' selected; an unrecognised page name reads nothing.
    ''' </summary>
    Private Sub TimerPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPolling.Tick
        If g_sStationPage = "TabDI" Then
            ReadDI()
        ElseIf g_sStationPage = "TabDQ" Then
            ReadDQ()
        ElseIf g_sStationPage = "TabAI" Then
            ReadAI()
        ElseIf g_sStationPage = "TabAQ" Then
            ReadAQ()
        End If
    End Sub

    ''' <summary>
    ''' sTable picks the control array and the dialog title, sHead is only passed on as f_strHead,
    ''' and iIndex must lie inside the chosen array. The public fields of frmUpdateDB are filled
    ''' first and the dialog is then shown modally.
    ''' </summary>
    Private Sub UpdateDB(ByVal sTable As String, ByVal sHead As String, ByVal iIndex As Integer)

        Dim sMessage As String
        Dim sTitle As String

        ' No link means no editing; the caption stays as it is.
        If Not g_isUdpConnected Then
            Exit Sub
        End If

        ' An sTable other than the four names leaves sTitle empty and does not set the title,
        ' alias or label fields on frmUpdateDB.
        sMessage = ""
        sTitle = ""

        If sTable = "DI" Then

            ' Config frmUpdateDB then call it
            frmUpdateDB.f_strTitle = g_sDI

            ' The title uses the same scheme as the offline captions, e.g. DI index 7 gives "I7".
            sTitle = "I" & iIndex
            frmUpdateDB.f_strAlias = arrDILbl(iIndex).Text
            ' The label control itself is handed to the dialog along with its current text.
            frmUpdateDB.f_lblPass = arrDILbl(iIndex)
        ElseIf sTable = "DQ" Then

            frmUpdateDB.f_strTitle = g_sDQ

            sTitle = "Q" & iIndex
            frmUpdateDB.f_strAlias = arrDQLbl(iIndex).Text
            frmUpdateDB.f_lblPass = arrDQLbl(iIndex)
        ElseIf sTable = "AI" Then

            frmUpdateDB.f_strTitle = g_sAI

            sTitle = "AI" & iIndex
            frmUpdateDB.f_strAlias = arrAILbl(iIndex).Text
            frmUpdateDB.f_lblPass = arrAILbl(iIndex)
        ElseIf sTable = "AQ" Then

            frmUpdateDB.f_strTitle = g_sAQ

            sTitle = "AQ" & iIndex
            frmUpdateDB.f_strAlias = arrAQLbl(iIndex).Text
            frmUpdateDB.f_lblPass = arrAQLbl(iIndex)
        End If

        ' Word order depends on the language: for "Eng" it is the "0036" string, a space, then
        ' e.g. "I7"; for any other language "I7" comes first.
        If frmMain.f_sLanguage = "Eng" Then
            sMessage = LoadLangString("0036") & " " & sTitle
        Else
            sMessage = sTitle & " " & LoadLangString("0036")
        End If

        frmUpdateDB.f_strDescription = sMessage
        frmUpdateDB.f_strTable = sTable
        frmUpdateDB.f_strHead = sHead
        frmUpdateDB.f_iIndex = iIndex

        ' ShowDialog blocks until the dialog closes, so the flag and text read below are whatever
        ' it left behind.
        frmUpdateDB.ShowDialog()

        ' The edited alias is copied back only when g_flgDataChanged is set, and into the same
        ' array slot that was opened.
        If g_flgDataChanged Then
            If sTable = "DI" Then
                arrDILbl(iIndex).Text = f_strChangedItem
            ElseIf sTable = "DQ" Then
                arrDQLbl(iIndex).Text = f_strChangedItem
            ElseIf sTable = "AI" Then
                arrAILbl(iIndex).Text = f_strChangedItem
            ElseIf sTable = "AQ" Then
                arrAQLbl(iIndex).Text = f_strChangedItem
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads all 32 DI bits in one request and redraws every DI button from them; arrDIData keeps
    ''' the bits for SetDI.
    ''' </summary>
    Private Sub ReadDI()
        Dim strBin_4, strBin_3, strBin_2, strBin_1 As String
        Dim strResult As String      'Step 01
        Dim i As Integer

        ' Read 32 bits starting at the station's DI address
        strResult = Modbus01H_RTU(g_iStationID, m_iDIAddr, 32, False)

        ' Any message other than "OK" counts as a failed read. The counter rises by one per
        ' failure and, on reaching exactly 1000, is replaced by g_iDisconnectedLimit; one good
        ' read resets it to 0.
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If

            ' On failure the reply is replaced by eight "0" characters, so the decoding below
            ' still runs on a full-length string.
            strResult = "00000000"
        Else
            g_iDisconnectedCount = 0
        End If

        ' The binary string is cut into four 8-character groups starting at positions 1, 9, 17 and
        ' 25. Each group goes through Reverse, and the groups are joined back in their original
        ' order, so character n + 1 of the joined string drives button n.
        strResult = HexToBin(strResult)
        strBin_4 = Mid(strResult, 1, 8)
        strBin_4 = Reverse(strBin_4)
        strBin_3 = Mid(strResult, 9, 8)
        strBin_3 = Reverse(strBin_3)
        strBin_2 = Mid(strResult, 17, 8)
        strBin_2 = Reverse(strBin_2)
        strBin_1 = Mid(strResult, 25, 8)
        strBin_1 = Reverse(strBin_1)

        'Step 04
        strResult = strBin_4 & strBin_3 & strBin_2 & strBin_1

        ' A "0" shows image 0 and a "1" shows image 1; any other value leaves that button's image
        ' as it was.
        For i = 0 To 31
            'Step 05
            arrDIData(i) = CInt(Mid(strResult, i + 1, 1))
            'Step 06
            If arrDIData(i) = "0" Then
                arrDIBtn(i).Image = ImageList1.Images(0)
            ElseIf arrDIData(i) = "1" Then
                arrDIBtn(i).Image = ImageList1.Images(1)
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Chooses the value to write from the last read bit, "FF" when it was 0 and "00" when it was
    ''' 1, so each click inverts the bit; if arrDIData holds neither, an empty strTmp is sent.
    ''' </summary>
    Private Sub SetDI(ByVal iIndex As Integer)
        Dim strTmp As String
        Dim strResult As String

        If Not g_isUdpConnected Then
            Exit Sub
        End If

        'Step 01
        strTmp = ""

        'Step 02
        If arrDIData(iIndex) = "0" Then
            strTmp = "FF"
        ElseIf arrDIData(iIndex) = "1" Then
            strTmp = "00"
        End If

        ' The timer stays off so a tick cannot poll between the write and the readback. The write
        ' goes to m_iDIAddr + iIndex, e.g. station 1 bit 5 gives 7037. After a 1 ms sleep ReadDI
        ' redraws the buttons from what the station reports, and the timer is re-enabled after
        ' another 1 ms.
        TimerPolling.Enabled = False

        'Step 03
        strResult = Modbus05H_RTU(g_iStationID, m_iDIAddr + iIndex, strTmp)

        ' Short delay
        Thread.Sleep(1)

        'Step 04
        ReadDI()

        'Step 05
        Thread.Sleep(1)

        'Step 06
        TimerPolling.Enabled = True
    End Sub

    ''' <summary>
    ''' Each label handler passes its own suffix as the index and "I" as the head, so a new label
    ''' needs both a handler and an arrDILbl entry at that index.
    ''' </summary>
    Private Sub lblDI0_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI0.DoubleClick
        UpdateDB("DI", "I", 0)
    End Sub

    Private Sub lblDI1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI1.DoubleClick
        UpdateDB("DI", "I", 1)
    End Sub

    Private Sub lblDI2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI2.DoubleClick
        UpdateDB("DI", "I", 2)
    End Sub

    Private Sub lblDI3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI3.DoubleClick
        UpdateDB("DI", "I", 3)
    End Sub

    Private Sub lblDI4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI4.DoubleClick
        UpdateDB("DI", "I", 4)
    End Sub

    Private Sub lblDI5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI5.DoubleClick
        UpdateDB("DI", "I", 5)
    End Sub

    Private Sub lblDI6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI6.DoubleClick
        UpdateDB("DI", "I", 6)
    End Sub

    Private Sub lblDI7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI7.DoubleClick
        UpdateDB("DI", "I", 7)
    End Sub

    Private Sub lblDI8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI8.DoubleClick
        UpdateDB("DI", "I", 8)
    End Sub

    Private Sub lblDI9_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI9.DoubleClick
        UpdateDB("DI", "I", 9)
    End Sub

    Private Sub lblDI10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI10.DoubleClick
        UpdateDB("DI", "I", 10)
    End Sub

    Private Sub lblDI11_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI11.DoubleClick
        UpdateDB("DI", "I", 11)
    End Sub

    Private Sub lblDI12_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI12.DoubleClick
        UpdateDB("DI", "I", 12)
    End Sub

    Private Sub lblDI13_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI13.DoubleClick
        UpdateDB("DI", "I", 13)
    End Sub

    Private Sub lblDI14_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI14.DoubleClick
        UpdateDB("DI", "I", 14)
    End Sub

    Private Sub lblDI15_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI15.DoubleClick
        UpdateDB("DI", "I", 15)
    End Sub

    Private Sub lblDI16_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI16.DoubleClick
        UpdateDB("DI", "I", 16)
    End Sub

    Private Sub lblDI17_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI17.DoubleClick
        UpdateDB("DI", "I", 17)
    End Sub

    Private Sub lblDI18_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI18.DoubleClick
        UpdateDB("DI", "I", 18)
    End Sub

    Private Sub lblDI19_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI19.DoubleClick
        UpdateDB("DI", "I", 19)
    End Sub

    Private Sub lblDI20_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI20.DoubleClick
        UpdateDB("DI", "I", 20)
    End Sub

    Private Sub lblDI21_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI21.DoubleClick
        UpdateDB("DI", "I", 21)
    End Sub

    Private Sub lblDI22_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI22.DoubleClick
        UpdateDB("DI", "I", 22)
    End Sub

    Private Sub lblDI23_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI23.DoubleClick
        UpdateDB("DI", "I", 23)
    End Sub

    Private Sub lblDI24_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI24.DoubleClick
        UpdateDB("DI", "I", 24)
    End Sub

    Private Sub lblDI25_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI25.DoubleClick
        UpdateDB("DI", "I", 25)
    End Sub

    Private Sub lblDI26_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI26.DoubleClick
        UpdateDB("DI", "I", 26)
    End Sub

    Private Sub lblDI27_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI27.DoubleClick
        UpdateDB("DI", "I", 27)
    End Sub

    Private Sub lblDI28_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI28.DoubleClick
        UpdateDB("DI", "I", 28)
    End Sub

    Private Sub lblDI29_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI29.DoubleClick
        UpdateDB("DI", "I", 29)
    End Sub

    Private Sub lblDI30_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI30.DoubleClick
        UpdateDB("DI", "I", 30)
    End Sub

    ''' <summary>
    ''' Index 31 is the top of arrDILbl's range, the last slot Load fills.
    ''' </summary>
    Private Sub lblDI31_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDI31.DoubleClick
        UpdateDB("DI", "I", 31)
    End Sub

    ''' <summary>
    ''' cmdDIn maps to SetDI(n); without a link, SetDI returns before writing anything.
    ''' </summary>
    Private Sub cmdDI0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI0.Click
        SetDI(0)
    End Sub

    Private Sub cmdDI1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI1.Click
        SetDI(1)
    End Sub

    Private Sub cmdDI2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI2.Click
        SetDI(2)
    End Sub

    Private Sub cmdDI3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI3.Click
        SetDI(3)
    End Sub

    Private Sub cmdDI4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI4.Click
        SetDI(4)
    End Sub

    Private Sub cmdDI5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI5.Click
        SetDI(5)
    End Sub

    Private Sub cmdDI6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI6.Click
        SetDI(6)
    End Sub

    Private Sub cmdDI7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI7.Click
        SetDI(7)
    End Sub

    Private Sub cmdDI8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI8.Click
        SetDI(8)
    End Sub

    Private Sub cmdDI9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI9.Click
        SetDI(9)
    End Sub

    Private Sub cmdDI10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI10.Click
        SetDI(10)
    End Sub

    Private Sub cmdDI11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI11.Click
        SetDI(11)
    End Sub

    Private Sub cmdDI12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI12.Click
        SetDI(12)
    End Sub

    Private Sub cmdDI13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI13.Click
        SetDI(13)
    End Sub

    Private Sub cmdDI14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI14.Click
        SetDI(14)
    End Sub

    Private Sub cmdDI15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI15.Click
        SetDI(15)
    End Sub

    Private Sub cmdDI16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI16.Click
        SetDI(16)
    End Sub

    Private Sub cmdDI17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI17.Click
        SetDI(17)
    End Sub

    Private Sub cmdDI18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI18.Click
        SetDI(18)
    End Sub

    Private Sub cmdDI19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI19.Click
        SetDI(19)
    End Sub

    Private Sub cmdDI20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI20.Click
        SetDI(20)
    End Sub

    Private Sub cmdDI21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI21.Click
        SetDI(21)
    End Sub

    Private Sub cmdDI22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI22.Click
        SetDI(22)
    End Sub

    Private Sub cmdDI23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI23.Click
        SetDI(23)
    End Sub

    Private Sub cmdDI24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI24.Click
        SetDI(24)
    End Sub

    Private Sub cmdDI25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI25.Click
        SetDI(25)
    End Sub

    Private Sub cmdDI26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI26.Click
        SetDI(26)
    End Sub

    Private Sub cmdDI27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI27.Click
        SetDI(27)
    End Sub

    Private Sub cmdDI28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI28.Click
        SetDI(28)
    End Sub

    Private Sub cmdDI29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI29.Click
        SetDI(29)
    End Sub

    Private Sub cmdDI30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI30.Click
        SetDI(30)
    End Sub

    ''' <summary>
    ''' Index 31 is the last slot of arrDIBtn and the last bit ReadDI decodes.
    ''' </summary>
    Private Sub cmdDI31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDI31.Click
        SetDI(31)
    End Sub

#End Region

End Class
