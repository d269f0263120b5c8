' Runs a child form with three tabs: a controller clock, editable aliases for the DI, DQ, AI and
' AQ points, and an About page. Load selects the tab and sub-tab named in g_sMiscPage and
' g_sMiscPageAlias, starts one of two timers when g_isUdpConnected is true, registers the alias
' textboxes in shared global arrays, and fills them from the DI, DQ, AI and AQ tables. The tab
' handlers write the chosen page names back to those globals, so the next load reopens the same
' page. Each alias edit sets a per-field flag on TextChanged, and the field is written through
' UpdateDatabase on LostFocus only while that flag is set. TimerPolling drives ReadServerInfo,
' which counts failed reads in g_iDisconnectedCount.
Partial Public Class frmMisc
	Inherits System.Windows.Forms.Form

Private Sub frmMisc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
Dim strCommand As String
Dim rsRecord As OleDb.OleDbDataReader
Dim cmdDatabase As OleDb.OleDbCommand
Dim iID As Integer
Dim iYear As Integer
Dim iMonth As Integer
Dim iDay As Integer
Dim i As Integer
Dim j As Integer
Dim k As Integer
Dim l As Integer
Dim m As Integer
Dim n As Integer
Dim o As Integer
Dim p As Integer

    ' The form is attached to frmMain as an MDI child and maximized before the tab sizes below are
    ' computed, so those sizes come from the maximized height and width.
    Me.MdiParent = frmMain
    Me.WindowState = FormWindowState.Maximized

    ' Any value other than the three known page names leaves the designer's tab, the title and
    ' both timers unchanged.
    If g_sMiscPage = "TabRTC" Then
        SSTabMisc.SelectedIndex = 0
        Me.Text = g_sMisc & " - RTC"
        If g_isUdpConnected Then
            ' m_i1188FocusOnWho is reset before ReadRTC(False). m_flgControllerRTCTextChanged is
            ' cleared only after that call, so the flag starts out false whatever the read
            ' changed.
            m_i1188FocusOnWho = 0
            Call ReadRTC(False)
            m_flgControllerRTCTextChanged = False

            ' At most one timer runs at a time: TimerRTC on the RTC tab and TimerPolling on the
            ' other two. Without a connection neither is started here, and the offline branch
            ' further down turns both off.
            TimerRTC.Enabled = True
            TimerPolling.Enabled = False
        End If
    ElseIf g_sMiscPage = "TabAlias" Then
        SSTabMisc.SelectedIndex = 1
        
        ' An unrecognised sub-tab name leaves SSTabAlias at its designer index and keeps the title
        ' set by the designer.
        If g_sMiscPageAlias = "TabDI" Then
            SSTabAlias.SelectedIndex = 0
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sDI
        ElseIf g_sMiscPageAlias = "TabDQ" Then
            SSTabAlias.SelectedIndex = 1
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sDQ
        ElseIf g_sMiscPageAlias = "TabAI" Then
            SSTabAlias.SelectedIndex = 2
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sAI
        ElseIf g_sMiscPageAlias = "TabAQ" Then
            SSTabAlias.SelectedIndex = 3
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sAQ
        End If

        If g_isUdpConnected Then
            TimerRTC.Enabled = False
            TimerPolling.Enabled = True
        End If
    ElseIf g_sMiscPage = "TabAbout" Then
        SSTabMisc.SelectedIndex = 2
        Me.Text = g_sMisc & " - " & g_sAbout
        If g_isUdpConnected Then
            TimerRTC.Enabled = False
            TimerPolling.Enabled = True
        End If
    End If

    ' Fixed margins are applied once, at load. For example, a form 800 high gives SSTabMisc a
    ' height of 758 and SSTabAlias a height of 722; later resizes do not change these values.
    SSTabMisc.Left = 6
    SSTabMisc.Top = 6
    SSTabMisc.Height = Me.Height - 42
    SSTabMisc.Width = Me.Width - 17
    
    SSTabAlias.Left = 6
    SSTabAlias.Top = 6
    SSTabAlias.Height = SSTabMisc.Height - 36
    SSTabAlias.Width = SSTabMisc.Width - 20

    ' The year combo gets 51 entries (2000 to 2050) and the day combo always gets 1 to 31,
    ' whatever the month. Restore and Update start disabled, and Sync keeps its designer state.
    If g_isUdpConnected Then
        For iYear = 2000 To 2050
            cboControllerRTCYear.Items.Add(iYear)
        Next
        
        For iMonth = 1 To 12
            cboControllerRTCMonth.Items.Add(iMonth)
        Next
        
        For iDay = 1 To 31
            cboControllerRTCDay.Items.Add(iDay)
        Next
        
        cmdControllerRestoreRTC.Enabled = False
        cmdControllerUpdateRTC.Enabled = False
    Else
        cboControllerRTCYear.Text = ""
        cboControllerRTCYear.Enabled = False
        cboControllerRTCMonth.Text = ""
        cboControllerRTCMonth.Enabled = False
        cboControllerRTCDay.Text = ""
        cboControllerRTCDay.Enabled = False
        txtControllerRTCHour.Text = ""
        txtControllerRTCHour.Enabled = False
        txtControllerRTCMin.Text = ""
        txtControllerRTCMin.Enabled = False
        txtControllerRTCSec.Text = ""
        txtControllerRTCSec.Enabled = False
        cmdControllerRestoreRTC.Enabled = False
        cmdControllerUpdateRTC.Enabled = False
        cmdControllerSyncRTC.Enabled = False
        TimerRTC.Enabled = False
        TimerPolling.Enabled = False
    End If

    ' Storing the designer textboxes in global arrays lets them be reached by index, so slot i
    ' holds txtDIi. There are 32 DI, 16 DQ, 8 AI and 4 AQ boxes, and the loops and handlers below
    ' use the same bounds.
    g_arrDITxt(0) = txtDI0
    g_arrDITxt(1) = txtDI1
    g_arrDITxt(2) = txtDI2
    g_arrDITxt(3) = txtDI3
    g_arrDITxt(4) = txtDI4
    g_arrDITxt(5) = txtDI5
    g_arrDITxt(6) = txtDI6
    g_arrDITxt(7) = txtDI7
    g_arrDITxt(8) = txtDI8
    g_arrDITxt(9) = txtDI9
    g_arrDITxt(10) = txtDI10
    g_arrDITxt(11) = txtDI11
    g_arrDITxt(12) = txtDI12
    g_arrDITxt(13) = txtDI13
    g_arrDITxt(14) = txtDI14
    g_arrDITxt(15) = txtDI15
    g_arrDITxt(16) = txtDI16
    g_arrDITxt(17) = txtDI17
    g_arrDITxt(18) = txtDI18
    g_arrDITxt(19) = txtDI19
    g_arrDITxt(20) = txtDI20
    g_arrDITxt(21) = txtDI21
    g_arrDITxt(22) = txtDI22
    g_arrDITxt(23) = txtDI23
    g_arrDITxt(24) = txtDI24
    g_arrDITxt(25) = txtDI25
    g_arrDITxt(26) = txtDI26
    g_arrDITxt(27) = txtDI27
    g_arrDITxt(28) = txtDI28
    g_arrDITxt(29) = txtDI29
    g_arrDITxt(30) = txtDI30
    g_arrDITxt(31) = txtDI31

    g_arrDQTxt(0) = txtDQ0
    g_arrDQTxt(1) = txtDQ1
    g_arrDQTxt(2) = txtDQ2
    g_arrDQTxt(3) = txtDQ3
    g_arrDQTxt(4) = txtDQ4
    g_arrDQTxt(5) = txtDQ5
    g_arrDQTxt(6) = txtDQ6
    g_arrDQTxt(7) = txtDQ7
    g_arrDQTxt(8) = txtDQ8
    g_arrDQTxt(9) = txtDQ9
    g_arrDQTxt(10) = txtDQ10
    g_arrDQTxt(11) = txtDQ11
    g_arrDQTxt(12) = txtDQ12
    g_arrDQTxt(13) = txtDQ13
    g_arrDQTxt(14) = txtDQ14
    g_arrDQTxt(15) = txtDQ15

    g_arrAITxt(0) = txtAI0
    g_arrAITxt(1) = txtAI1
    g_arrAITxt(2) = txtAI2
    g_arrAITxt(3) = txtAI3
    g_arrAITxt(4) = txtAI4
    g_arrAITxt(5) = txtAI5
    g_arrAITxt(6) = txtAI6
    g_arrAITxt(7) = txtAI7

    g_arrAQTxt(0) = txtAQ0
    g_arrAQTxt(1) = txtAQ1
    g_arrAQTxt(2) = txtAQ2
    g_arrAQTxt(3) = txtAQ3

    If g_isUdpConnected Then
        ' Rows are read in Index order and placed into consecutive textboxes starting at slot 0,
        ' whatever the Index values are. The table must not hold more rows than there are boxes.
        ' If it holds fewer, the remaining boxes keep their designer text and ReadOnly state.
        strCommand = "Select * From DI Order By Index"
        iID = -1
        ' The shared g_cnConnection must already be open, because ExecuteReader fails on a closed
        ' connection.
        cmdDatabase = New OleDb.OleDbCommand(strCommand, g_cnConnection)
        rsRecord = cmdDatabase.ExecuteReader()
        While (rsRecord.Read())
            iID = iID + 1
            ' Concatenating with an empty string turns a null Alias into an empty string instead
            ' of raising an error when it is assigned to Text.
            g_arrDITxt(iID).Text = rsRecord("Alias") & ""
            g_arrDITxt(iID).ReadOnly = False
        End While
        ' Each reader is closed before the next command runs on the same connection.
        rsRecord.Close()

        strCommand = "Select * From DQ Order By Index"
        iID = -1
        cmdDatabase = New OleDb.OleDbCommand(strCommand, g_cnConnection)
        rsRecord = cmdDatabase.ExecuteReader()
        While (rsRecord.Read())
            iID = iID + 1
            g_arrDQTxt(iID).Text = rsRecord("Alias") & ""
            g_arrDQTxt(iID).ReadOnly = False
        End While
        rsRecord.Close()

        strCommand = "Select * From AI Order By Index"
        iID = -1
        cmdDatabase = New OleDb.OleDbCommand(strCommand, g_cnConnection)
        rsRecord = cmdDatabase.ExecuteReader()
        While (rsRecord.Read())
            iID = iID + 1
            g_arrAITxt(iID).Text = rsRecord("Alias") & ""
            g_arrAITxt(iID).ReadOnly = False
        End While
        rsRecord.Close()

        strCommand = "Select * From AQ Order By Index"
        iID = -1
        cmdDatabase = New OleDb.OleDbCommand(strCommand, g_cnConnection)
        rsRecord = cmdDatabase.ExecuteReader()
        While (rsRecord.Read())
            iID = iID + 1
            g_arrAQTxt(iID).Text = rsRecord("Alias") & ""
            g_arrAQTxt(iID).ReadOnly = False
        End While
        rsRecord.Close()
    Else
        ' Offline, every alias box is emptied and made read-only, so no edit can be made that
        ' would later need to be written.
        For i = 0 To 31
            g_arrDITxt(i).Text = ""
            g_arrDITxt(i).ReadOnly = True
        Next
        For j = 0 To 15
            g_arrDQTxt(j).Text = ""
            g_arrDQTxt(j).ReadOnly = True
        Next
        For k = 0 To 7
            g_arrAITxt(k).Text = ""
            g_arrAITxt(k).ReadOnly = True
        Next
        For l = 0 To 3
            g_arrAQTxt(l).Text = ""
            g_arrAQTxt(l).ReadOnly = True
        Next
    End If

    ' The flags are reset only after the boxes are filled. Assigning Text above raised TextChanged
    ' and set each flag to True, so without this reset the first LostFocus would write an
    ' unchanged alias back.
    For m = 0 To 31
        g_arrflgDIChanged(m) = False
    Next

    For n = 0 To 15
        g_arrflgDQChanged(n) = False
    Next

    For o = 0 To 7
        g_arrflgAIChanged(o) = False
    Next

    For p = 0 To 3
        g_arrflgAQChanged(p) = False
    Next

    lblObvirexVersion.Text = "1.0.5"

    ' This is set only after all setup has finished.
    m_flgLoaded = True

    ' Captions are applied last so they replace the designer text on the controls configured
    ' above.
    Call SetLang

End Sub

''' <summary>
''' Replaces the tab, group, label and button captions with the loaded language strings. When
''' g_flgLoadOK is false, all designer captions stay as they are. Tab captions are padded with two
''' spaces on each side, and the group caption with one.
''' </summary>
Private Sub SetLang()

    If Not g_flgLoadOK Then
    Else

        TabAlias.Text = "  " & g_sAliasName & "  "
        TabAbout.Text = "  " & g_sAbout & "  "
        TabDI.Text = "  " & g_sDI & "  "
        TabDQ.Text = "  " & g_sDQ & "  "
        TabAI.Text = "  " & g_sAI & "  "
        TabAQ.Text = "  " & g_sAQ & "  "

        GroupBox1.Text = " " & LoadLangString("0073") & " "
        Label116.Text = LoadLangString("0074")
        Label117.Text = LoadLangString("0075")
        Label118.Text = LoadLangString("0076")
        Label114.Text = LoadLangString("0077")
        cmdControllerRestoreRTC.Text = LoadLangString("0078")
        cmdControllerUpdateRTC.Text = LoadLangString("0035")
        cmdControllerSyncRTC.Text = LoadLangString("0079")
        
    End If

End Sub

''' <summary>
''' The selected page name is saved to g_sMiscPage, so a later Load reopens this tab. Unlike Load,
''' entering the RTC tab here also disables Restore and Update again.
''' </summary>
Private Sub SSTabMisc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabMisc.SelectedIndexChanged

    ' sender is late-bound as Object, so TabPages and SelectedIndex are resolved at run time.
    g_sMiscPage = sender.TabPages(sender.SelectedIndex).Name

    If g_sMiscPage = "TabRTC" Then
        Me.Text = g_sMisc & " - RTC"
        If g_isUdpConnected Then
            m_i1188FocusOnWho = 0
            Call ReadRTC(False)
            m_flgControllerRTCTextChanged = False

            cmdControllerRestoreRTC.Enabled = False
            cmdControllerUpdateRTC.Enabled = False
            TimerRTC.Enabled = True
            TimerPolling.Enabled = False
        End If
    ElseIf g_sMiscPage = "TabAlias" Then
        If g_sMiscPageAlias = "TabDI" Then
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sDI
        ElseIf g_sMiscPageAlias = "TabDQ" Then
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sDQ
        ElseIf g_sMiscPageAlias = "TabAI" Then
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sAI
        ElseIf g_sMiscPageAlias = "TabAQ" Then
            Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sAQ
        End If
        ' Leaving the RTC tab swaps TimerRTC for TimerPolling, but only while connected. Offline,
        ' both timers stay as Load left them.
        If g_isUdpConnected Then
            TimerRTC.Enabled = False
            TimerPolling.Enabled = True
        End If
    ElseIf g_sMiscPage = "TabAbout" Then
        Me.Text = g_sMisc & " - " & g_sAbout
        If g_isUdpConnected Then
            TimerRTC.Enabled = False
            TimerPolling.Enabled = True
        End If
    End If

End Sub

''' <summary>
''' Only the title changes here. Both sub-tabs sit under the Alias page, so the timers are left
''' alone, and the name is saved to g_sMiscPageAlias so that Load can restore it.
''' </summary>
Private Sub SSTabAlias_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabAlias.SelectedIndexChanged
    g_sMiscPageAlias = sender.TabPages(sender.SelectedIndex).Name

    If g_sMiscPageAlias = "TabDI" Then
        Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sDI
    ElseIf g_sMiscPageAlias = "TabDQ" Then
        Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sDQ
    ElseIf g_sMiscPageAlias = "TabAI" Then
        Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sAI
    ElseIf g_sMiscPageAlias = "TabAQ" Then
        Me.Text = g_sMisc & " - " & g_sAliasName & " - " & g_sAQ
    End If
End Sub

' The About and Alias tabs poll through this timer, which keeps the lamp current.
Private Sub TimerPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPolling.Tick
    ' Each tick makes one read, so the timer interval sets how often the counter below can change.
    Call ReadServerInfo
End Sub

''' <summary>
''' Updates g_iDisconnectedCount from the outcome of one read. A success resets the count to 0, and
''' each failure adds 1.
''' </summary>
Private Sub ReadServerInfo()
Dim strResponse As String

    ' Only g_strErrMessage, set by this call, is used afterwards. The returned string is not read.
    strResponse = Modbus03H_RTU(g_iStationID, 210, 1, False)

    If g_strErrMessage <> "OK" Then
        g_iDisconnectedCount = g_iDisconnectedCount + 1
        ' The count is replaced only when it reaches exactly 1000. For example, after 999 failures
        ' the next failure makes it g_iDisconnectedLimit instead of 1000.
        If g_iDisconnectedCount = 1000 Then
            g_iDisconnectedCount = g_iDisconnectedLimit
        End If
    Else
        g_iDisconnectedCount = 0
    End If

End Sub

''' <summary>
''' Each alias box has its own handler, which marks only its own slot. The event also fires when
''' code assigns Text, which is why Load clears the flags after filling the boxes.
''' </summary>
Private Sub txtDI0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI0.TextChanged
    g_arrflgDIChanged(0) = True
End Sub

Private Sub txtDI1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI1.TextChanged
    g_arrflgDIChanged(1) = True
End Sub

Private Sub txtDI2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI2.TextChanged
    g_arrflgDIChanged(2) = True
End Sub

Private Sub txtDI3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI3.TextChanged
    g_arrflgDIChanged(3) = True
End Sub

Private Sub txtDI4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI4.TextChanged
    g_arrflgDIChanged(4) = True
End Sub

Private Sub txtDI5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI5.TextChanged
    g_arrflgDIChanged(5) = True
End Sub

Private Sub txtDI6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI6.TextChanged
    g_arrflgDIChanged(6) = True
End Sub

Private Sub txtDI7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI7.TextChanged
    g_arrflgDIChanged(7) = True
End Sub

Private Sub txtDI8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI8.TextChanged
    g_arrflgDIChanged(8) = True
End Sub

Private Sub txtDI9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI9.TextChanged
    g_arrflgDIChanged(9) = True
End Sub

Private Sub txtDI10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI10.TextChanged
    g_arrflgDIChanged(10) = True
End Sub

Private Sub txtDI11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI11.TextChanged
    g_arrflgDIChanged(11) = True
End Sub

Private Sub txtDI12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI12.TextChanged
    g_arrflgDIChanged(12) = True
End Sub

Private Sub txtDI13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI13.TextChanged
    g_arrflgDIChanged(13) = True
End Sub

Private Sub txtDI14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI14.TextChanged
    g_arrflgDIChanged(14) = True
End Sub

Private Sub txtDI15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI15.TextChanged
    g_arrflgDIChanged(15) = True
End Sub

Private Sub txtDI16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI16.TextChanged
    g_arrflgDIChanged(16) = True
End Sub

Private Sub txtDI17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI17.TextChanged
    g_arrflgDIChanged(17) = True
End Sub

Private Sub txtDI18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI18.TextChanged
    g_arrflgDIChanged(18) = True
End Sub

Private Sub txtDI19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI19.TextChanged
    g_arrflgDIChanged(19) = True
End Sub

Private Sub txtDI20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI20.TextChanged
    g_arrflgDIChanged(20) = True
End Sub

Private Sub txtDI21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI21.TextChanged
    g_arrflgDIChanged(21) = True
End Sub

Private Sub txtDI22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI22.TextChanged
    g_arrflgDIChanged(22) = True
End Sub

Private Sub txtDI23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI23.TextChanged
    g_arrflgDIChanged(23) = True
End Sub

Private Sub txtDI24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI24.TextChanged
    g_arrflgDIChanged(24) = True
End Sub

Private Sub txtDI25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI25.TextChanged
    g_arrflgDIChanged(25) = True
End Sub

Private Sub txtDI26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI26.TextChanged
    g_arrflgDIChanged(26) = True
End Sub

Private Sub txtDI27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI27.TextChanged
    g_arrflgDIChanged(27) = True
End Sub

Private Sub txtDI28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI28.TextChanged
    g_arrflgDIChanged(28) = True
End Sub

Private Sub txtDI29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI29.TextChanged
    g_arrflgDIChanged(29) = True
End Sub

Private Sub txtDI30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI30.TextChanged
    g_arrflgDIChanged(30) = True
End Sub

Private Sub txtDI31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI31.TextChanged
    g_arrflgDIChanged(31) = True
End Sub

''' <summary>
''' An alias is written once per edit: only when the flag is set, and the flag is then cleared, so
''' focusing in and out without typing makes no write. The table name and slot passed to
''' UpdateDatabase must match this box.
''' </summary>
Private Sub txtDI0_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI0.LostFocus
    If g_arrflgDIChanged(0) Then
        Call UpdateDatabase("DI", 0)
        g_arrflgDIChanged(0) = False
    End If
End Sub

''' <summary>
''' Same pattern for slot 1; the index used in the flag test, the UpdateDatabase call and the reset
''' must all be the same.
''' </summary>
Private Sub txtDI1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI1.LostFocus
    If g_arrflgDIChanged(1) Then
        Call UpdateDatabase("DI", 1)
        g_arrflgDIChanged(1) = False
    End If
End Sub

''' <summary>
''' Slot 2 follows the same write-then-clear order; clearing before the write would lose the pending
''' change if the write fails.
''' </summary>
Private Sub txtDI2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI2.LostFocus
    If g_arrflgDIChanged(2) Then
        Call UpdateDatabase("DI", 2)
        g_arrflgDIChanged(2) = False
    End If
End Sub

''' <summary>
''' Slot 3 uses the same DI table name and its own index.
''' </summary>
Private Sub txtDI3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI3.LostFocus
    If g_arrflgDIChanged(3) Then
        Call UpdateDatabase("DI", 3)
        g_arrflgDIChanged(3) = False
    End If
End Sub

''' <summary>
''' Slot 4 writes only after an edit since the last load or write.
''' </summary>
Private Sub txtDI4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI4.LostFocus
    If g_arrflgDIChanged(4) Then
        Call UpdateDatabase("DI", 4)
        g_arrflgDIChanged(4) = False
    End If
End Sub

''' <summary>
''' Slot 5 is the last DI box here that writes on LostFocus. Without a LostFocus handler, an edited
''' box keeps its flag set but is never written.
''' </summary>
Private Sub txtDI5_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDI5.LostFocus
    If g_arrflgDIChanged(5) Then
        Call UpdateDatabase("DI", 5)
        g_arrflgDIChanged(5) = False
    End If
End Sub

End Class
