' Keeps eight AI text boxes and four AQ text boxes in step with the station's registers. ReadAI
' and ReadAQ read a block of registers starting at m_iAIAddr or m_iAQAddr and show each one as a
' decimal number. Pressing Enter in txtAI5 to txtAI7 caps the typed value, and SetAI writes that
' single register back. Once the form is loaded and the UDP link is up, any change to an AI box
' turns TimerPolling off, and SetAI or ReadAI turns it on again. Failed reads raise
' g_iDisconnectedCount and show zeros, and AQ boxes refuse all typing.
Partial Public Class frmStation
    Inherits System.Windows.Forms.Form

    Private Sub txtAI5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI5.KeyPress
        ' Enter (13) commits the value. Val keeps only the leading number, or 0 if there is none.
        ' Anything above 1000 is capped, so typing "1500" sends 1000, and the register at offset 5
        ' is then written. Any other key except Backspace (8) is dropped unless it is a digit
        ' 48-57, so a sign or decimal point can never be typed.
        If Asc(e.KeyChar) = 13 Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then sender.Text = 1000
            SetAI(5)
        ElseIf Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules as txtAI5, writing offset 6.
    ''' </summary>
    Private Sub txtAI6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI6.KeyPress
        If Asc(e.KeyChar) = 13 Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then sender.Text = 1000
            SetAI(6)
        ElseIf Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules as txtAI5, writing offset 7.
    ''' </summary>
    Private Sub txtAI7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI7.KeyPress
        If Asc(e.KeyChar) = 13 Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then sender.Text = 1000
            SetAI(7)
        ElseIf Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub ReadAI()
        Dim strRetn As String
        Dim intI As Integer
        Dim strTemp As String

        ' Reads eight registers from m_iAIAddr. The reply is read as four hex digits per register,
        ' in register order.
        strRetn = Modbus03H_RTU(g_iStationID, m_iAIAddr, 8, False)
        ' On failure the counter goes up, and at exactly 1000 it jumps to g_iDisconnectedLimit.
        ' Eight "0000" groups are also appended, so an empty reply still gives the loop below 32
        ' characters and every box shows 0.
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then g_iDisconnectedCount = g_iDisconnectedLimit
            For intI = 0 To 7
                strRetn = strRetn & "0000"
            Next
        Else
            g_iDisconnectedCount = 0
        End If

        For intI = 0 To 7
            ' Mid is 1-based, so field i starts at character i*4+1; for example, i=2 reads
            ' characters 9 to 12. The "&H" prefix makes Val read the field as hex, so "03E8" shows
            ' as 1000.
            strTemp = Mid(strRetn, intI * 4 + 1, 4)
            arrAI(intI).Text = Val("&H" & strTemp)
        Next
        ' A new value raises TextChanged, which stops polling as for a typed value; this poll goes on.
        TimerPolling.Enabled = True
    End Sub
    Private Sub txtAI0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI0.TextChanged
        ' Text set while the form is still loading, or with no UDP link, leaves polling alone. Any
        ' other change stops TimerPolling until SetAI or ReadAI enables it again.
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI1.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI2.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI3.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI4.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI5.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI6.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub txtAI7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI7.TextChanged
        If m_flgLoaded = False Then Exit Sub
        If g_isUdpConnected = False Then Exit Sub
        TimerPolling.Enabled = False
    End Sub
    Private Sub SetAI(ByVal iIndex As Integer)
        ' With no UDP link nothing is sent and TimerPolling is left as it was.
        If g_isUdpConnected = False Then Exit Sub
        Dim strRetn As String

        ' Polling stays off during the write and the 100 ms pause after it. The value written is
        ' the box's current text, sent to register m_iAIAddr plus the index.
        TimerPolling.Enabled = False
        strRetn = Modbus06H_RTU(g_iStationID, m_iAIAddr + iIndex, arrAI(iIndex).Text)
        Threading.Thread.Sleep(100)
        TimerPolling.Enabled = True
    End Sub
    Private Sub lblAQ0_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAQ0.DoubleClick
        ' Passes "AQ" as both the first and second argument, plus the channel number.
        UpdateDB("AQ", "AQ", 0)
    End Sub
    Private Sub lblAQ1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAQ1.DoubleClick
        UpdateDB("AQ", "AQ", 1)
    End Sub
    Private Sub lblAQ2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAQ2.DoubleClick
        UpdateDB("AQ", "AQ", 2)
    End Sub
    Private Sub lblAQ3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAQ3.DoubleClick
        UpdateDB("AQ", "AQ", 3)
    End Sub
    Private Sub txtAQ0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAQ0.KeyPress
        ' Every key is cancelled and message 0037 is shown, so nothing typed ever reaches an AQ
        ' box.
        e.KeyChar = Chr(0)
        MsgBox(LoadLangString("0037") & Space(8), , "WStation-Pro")
    End Sub
    Private Sub txtAQ1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAQ1.KeyPress
        e.KeyChar = Chr(0)
        MsgBox(LoadLangString("0037") & Space(8), , "WStation-Pro")
    End Sub
    Private Sub txtAQ2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAQ2.KeyPress
        e.KeyChar = Chr(0)
        MsgBox(LoadLangString("0037") & Space(8), , "WStation-Pro")
    End Sub
    Private Sub txtAQ3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAQ3.KeyPress
        e.KeyChar = Chr(0)
        MsgBox(LoadLangString("0037") & Space(8), , "WStation-Pro")
    End Sub
    Private Sub ReadAQ()
        Dim strRetn As String
        Dim intI As Integer
        Dim strTemp As String

        ' Reads four registers from m_iAQAddr and parses them the same way as ReadAI. Unlike
        ' ReadAI, it does not set TimerPolling at the end.
        strRetn = Modbus03H_RTU(g_iStationID, m_iAQAddr, 4, False)
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then g_iDisconnectedCount = g_iDisconnectedLimit
            For intI = 0 To 3
                strRetn = strRetn & "0000"
            Next
        Else
            g_iDisconnectedCount = 0
        End If

        For intI = 0 To 3
            strTemp = Mid(strRetn, intI * 4 + 1, 4)
            arrAQ(intI).Text = Val("&H" & strTemp)
        Next
    End Sub
End Class
