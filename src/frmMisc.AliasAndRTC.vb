' Saves user-edited aliases for four groups of numbered text boxes (DI, DQ, AI, AQ) to database
' tables, and reads and writes a controller's real-time clock over Modbus. For the aliases,
' TextChanged handlers raise a per-index flag in shared global arrays. The matching LostFocus
' handler sees the flag, calls UpdateDatabase and then lowers it, so the database is written once
' per edit rather than once per keystroke. For the clock, TimerRTC polls ReadRTC, which decodes a
' hex reply into the date and time controls, unless m_flgControllerRTCTextChanged is set. The two
' buttons either re-read the clock, or validate the edited fields with CDate and write them back
' in the same hex layout. Both clear that flag and disable themselves only when they succeed.
Partial Public Class frmMisc
    Inherits System.Windows.Forms.Form

#Region "DI"

    ''' <summary>
    ''' Commits DI alias box 6 when it loses focus, but only if its changed flag is set, so leaving
    ''' the box without editing costs no database round trip. The handlers below, up to index 31,
    ''' differ only in that index.
    ''' </summary>
    Private Sub txtDI6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI6.LostFocus
        If g_arrflgDIChanged(6) Then
            UpdateDatabase("DI", 6)
            ' The flag is lowered after UpdateDatabase returns, not before. If g_arrDITxt(6) is
            ' this box, the trimmed or default text written back there can raise TextChanged and
            ' set the flag again, and lowering it last cancels that. It is also lowered after a
            ' failed update, because UpdateDatabase only shows the error, so that alias is not
            ' retried until the text changes again.
            g_arrflgDIChanged(6) = False
        End If
    End Sub

    Private Sub txtDI7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI7.LostFocus
        If g_arrflgDIChanged(7) Then
            UpdateDatabase("DI", 7)
            g_arrflgDIChanged(7) = False
        End If
    End Sub

    Private Sub txtDI8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI8.LostFocus
        If g_arrflgDIChanged(8) Then
            UpdateDatabase("DI", 8)
            g_arrflgDIChanged(8) = False
        End If
    End Sub

    Private Sub txtDI9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI9.LostFocus
        If g_arrflgDIChanged(9) Then
            UpdateDatabase("DI", 9)
            g_arrflgDIChanged(9) = False
        End If
    End Sub

    Private Sub txtDI10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI10.LostFocus
        If g_arrflgDIChanged(10) Then
            UpdateDatabase("DI", 10)
            g_arrflgDIChanged(10) = False
        End If
    End Sub

    Private Sub txtDI11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI11.LostFocus
        If g_arrflgDIChanged(11) Then
            UpdateDatabase("DI", 11)
            g_arrflgDIChanged(11) = False
        End If
    End Sub

    Private Sub txtDI12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI12.LostFocus
        If g_arrflgDIChanged(12) Then
            UpdateDatabase("DI", 12)
            g_arrflgDIChanged(12) = False
        End If
    End Sub

    Private Sub txtDI13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI13.LostFocus
        If g_arrflgDIChanged(13) Then
            UpdateDatabase("DI", 13)
            g_arrflgDIChanged(13) = False
        End If
    End Sub

    Private Sub txtDI14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI14.LostFocus
        If g_arrflgDIChanged(14) Then
            UpdateDatabase("DI", 14)
            g_arrflgDIChanged(14) = False
        End If
    End Sub

    Private Sub txtDI15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI15.LostFocus
        If g_arrflgDIChanged(15) Then
            UpdateDatabase("DI", 15)
            g_arrflgDIChanged(15) = False
        End If
    End Sub

    Private Sub txtDI16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI16.LostFocus
        If g_arrflgDIChanged(16) Then
            UpdateDatabase("DI", 16)
            g_arrflgDIChanged(16) = False
        End If
    End Sub

    Private Sub txtDI17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI17.LostFocus
        If g_arrflgDIChanged(17) Then
            UpdateDatabase("DI", 17)
            g_arrflgDIChanged(17) = False
        End If
    End Sub

    Private Sub txtDI18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI18.LostFocus
        If g_arrflgDIChanged(18) Then
            UpdateDatabase("DI", 18)
            g_arrflgDIChanged(18) = False
        End If
    End Sub

    Private Sub txtDI19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI19.LostFocus
        If g_arrflgDIChanged(19) Then
            UpdateDatabase("DI", 19)
            g_arrflgDIChanged(19) = False
        End If
    End Sub

    Private Sub txtDI20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI20.LostFocus
        If g_arrflgDIChanged(20) Then
            UpdateDatabase("DI", 20)
            g_arrflgDIChanged(20) = False
        End If
    End Sub

    Private Sub txtDI21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI21.LostFocus
        If g_arrflgDIChanged(21) Then
            UpdateDatabase("DI", 21)
            g_arrflgDIChanged(21) = False
        End If
    End Sub

    Private Sub txtDI22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI22.LostFocus
        If g_arrflgDIChanged(22) Then
            UpdateDatabase("DI", 22)
            g_arrflgDIChanged(22) = False
        End If
    End Sub

    Private Sub txtDI23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI23.LostFocus
        If g_arrflgDIChanged(23) Then
            UpdateDatabase("DI", 23)
            g_arrflgDIChanged(23) = False
        End If
    End Sub

    Private Sub txtDI24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI24.LostFocus
        If g_arrflgDIChanged(24) Then
            UpdateDatabase("DI", 24)
            g_arrflgDIChanged(24) = False
        End If
    End Sub

    Private Sub txtDI25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI25.LostFocus
        If g_arrflgDIChanged(25) Then
            UpdateDatabase("DI", 25)
            g_arrflgDIChanged(25) = False
        End If
    End Sub

    Private Sub txtDI26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI26.LostFocus
        If g_arrflgDIChanged(26) Then
            UpdateDatabase("DI", 26)
            g_arrflgDIChanged(26) = False
        End If
    End Sub

    Private Sub txtDI27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI27.LostFocus
        If g_arrflgDIChanged(27) Then
            UpdateDatabase("DI", 27)
            g_arrflgDIChanged(27) = False
        End If
    End Sub

    Private Sub txtDI28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI28.LostFocus
        If g_arrflgDIChanged(28) Then
            UpdateDatabase("DI", 28)
            g_arrflgDIChanged(28) = False
        End If
    End Sub

    Private Sub txtDI29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI29.LostFocus
        If g_arrflgDIChanged(29) Then
            UpdateDatabase("DI", 29)
            g_arrflgDIChanged(29) = False
        End If
    End Sub

    Private Sub txtDI30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI30.LostFocus
        If g_arrflgDIChanged(30) Then
            UpdateDatabase("DI", 30)
            g_arrflgDIChanged(30) = False
        End If
    End Sub

    Private Sub txtDI31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDI31.LostFocus
        If g_arrflgDIChanged(31) Then
            UpdateDatabase("DI", 31)
            g_arrflgDIChanged(31) = False
        End If
    End Sub

#End Region

#Region "DQ"

    ''' <summary>
    ''' Any change to the text, whether typed or set by code, marks DQ entry 0 as dirty. Nothing is
    ''' saved here, so rapid typing causes no database work. Entries 1 to 15 follow the same
    ''' pattern.
    ''' </summary>
    Private Sub txtDQ0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ0.TextChanged
        g_arrflgDQChanged(0) = True
    End Sub

    Private Sub txtDQ1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ1.TextChanged
        g_arrflgDQChanged(1) = True
    End Sub

    Private Sub txtDQ2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ2.TextChanged
        g_arrflgDQChanged(2) = True
    End Sub

    Private Sub txtDQ3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ3.TextChanged
        g_arrflgDQChanged(3) = True
    End Sub

    Private Sub txtDQ4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ4.TextChanged
        g_arrflgDQChanged(4) = True
    End Sub

    Private Sub txtDQ5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ5.TextChanged
        g_arrflgDQChanged(5) = True
    End Sub

    Private Sub txtDQ6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ6.TextChanged
        g_arrflgDQChanged(6) = True
    End Sub

    Private Sub txtDQ7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ7.TextChanged
        g_arrflgDQChanged(7) = True
    End Sub

    Private Sub txtDQ8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ8.TextChanged
        g_arrflgDQChanged(8) = True
    End Sub

    Private Sub txtDQ9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ9.TextChanged
        g_arrflgDQChanged(9) = True
    End Sub

    Private Sub txtDQ10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ10.TextChanged
        g_arrflgDQChanged(10) = True
    End Sub

    Private Sub txtDQ11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ11.TextChanged
        g_arrflgDQChanged(11) = True
    End Sub

    Private Sub txtDQ12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ12.TextChanged
        g_arrflgDQChanged(12) = True
    End Sub

    Private Sub txtDQ13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ13.TextChanged
        g_arrflgDQChanged(13) = True
    End Sub

    Private Sub txtDQ14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ14.TextChanged
        g_arrflgDQChanged(14) = True
    End Sub

    Private Sub txtDQ15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ15.TextChanged
        g_arrflgDQChanged(15) = True
    End Sub

    ''' <summary>
    ''' Each DQ box has both a TextChanged and a LostFocus handler, paired by the same constant
    ''' index. A new box needs both handlers, using the same index in the flag array and in the
    ''' UpdateDatabase call.
    ''' </summary>
    Private Sub txtDQ0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ0.LostFocus
        If g_arrflgDQChanged(0) Then
            UpdateDatabase("DQ", 0)
            g_arrflgDQChanged(0) = False
        End If
    End Sub

    Private Sub txtDQ1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ1.LostFocus
        If g_arrflgDQChanged(1) Then
            UpdateDatabase("DQ", 1)
            g_arrflgDQChanged(1) = False
        End If
    End Sub

    Private Sub txtDQ2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ2.LostFocus
        If g_arrflgDQChanged(2) Then
            UpdateDatabase("DQ", 2)
            g_arrflgDQChanged(2) = False
        End If
    End Sub

    Private Sub txtDQ3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ3.LostFocus
        If g_arrflgDQChanged(3) Then
            UpdateDatabase("DQ", 3)
            g_arrflgDQChanged(3) = False
        End If
    End Sub

    Private Sub txtDQ4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ4.LostFocus
        If g_arrflgDQChanged(4) Then
            UpdateDatabase("DQ", 4)
            g_arrflgDQChanged(4) = False
        End If
    End Sub

    Private Sub txtDQ5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ5.LostFocus
        If g_arrflgDQChanged(5) Then
            UpdateDatabase("DQ", 5)
            g_arrflgDQChanged(5) = False
        End If
    End Sub

    Private Sub txtDQ6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ6.LostFocus
        If g_arrflgDQChanged(6) Then
            UpdateDatabase("DQ", 6)
            g_arrflgDQChanged(6) = False
        End If
    End Sub

    Private Sub txtDQ7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ7.LostFocus
        If g_arrflgDQChanged(7) Then
            UpdateDatabase("DQ", 7)
            g_arrflgDQChanged(7) = False
        End If
    End Sub

    Private Sub txtDQ8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ8.LostFocus
        If g_arrflgDQChanged(8) Then
            UpdateDatabase("DQ", 8)
            g_arrflgDQChanged(8) = False
        End If
    End Sub

    Private Sub txtDQ9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ9.LostFocus
        If g_arrflgDQChanged(9) Then
            UpdateDatabase("DQ", 9)
            g_arrflgDQChanged(9) = False
        End If
    End Sub

    Private Sub txtDQ10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ10.LostFocus
        If g_arrflgDQChanged(10) Then
            UpdateDatabase("DQ", 10)
            g_arrflgDQChanged(10) = False
        End If
    End Sub

    Private Sub txtDQ11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ11.LostFocus
        If g_arrflgDQChanged(11) Then
            UpdateDatabase("DQ", 11)
            g_arrflgDQChanged(11) = False
        End If
    End Sub

    Private Sub txtDQ12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ12.LostFocus
        If g_arrflgDQChanged(12) Then
            UpdateDatabase("DQ", 12)
            g_arrflgDQChanged(12) = False
        End If
    End Sub

    Private Sub txtDQ13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ13.LostFocus
        If g_arrflgDQChanged(13) Then
            UpdateDatabase("DQ", 13)
            g_arrflgDQChanged(13) = False
        End If
    End Sub

    Private Sub txtDQ14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ14.LostFocus
        If g_arrflgDQChanged(14) Then
            UpdateDatabase("DQ", 14)
            g_arrflgDQChanged(14) = False
        End If
    End Sub

    Private Sub txtDQ15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDQ15.LostFocus
        If g_arrflgDQChanged(15) Then
            UpdateDatabase("DQ", 15)
            g_arrflgDQChanged(15) = False
        End If
    End Sub

#End Region

#Region "AI"

    ''' <summary>
    ''' AI entries 0 to 7 use the same pair of handlers. The constant in each handler is the only
    ''' link between a box and its slot in g_arrflgAIChanged and g_arrAITxt.
    ''' </summary>
    Private Sub txtAI0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI0.TextChanged
        g_arrflgAIChanged(0) = True
    End Sub

    Private Sub txtAI1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI1.TextChanged
        g_arrflgAIChanged(1) = True
    End Sub

    Private Sub txtAI2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI2.TextChanged
        g_arrflgAIChanged(2) = True
    End Sub

    Private Sub txtAI3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI3.TextChanged
        g_arrflgAIChanged(3) = True
    End Sub

    Private Sub txtAI4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI4.TextChanged
        g_arrflgAIChanged(4) = True
    End Sub

    Private Sub txtAI5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI5.TextChanged
        g_arrflgAIChanged(5) = True
    End Sub

    Private Sub txtAI6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI6.TextChanged
        g_arrflgAIChanged(6) = True
    End Sub

    Private Sub txtAI7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI7.TextChanged
        g_arrflgAIChanged(7) = True
    End Sub

    ''' <summary>
    ''' The string "AI" selects both the text array and the table that UpdateDatabase writes, so it
    ''' must be one of the four names its Select Case handles.
    ''' </summary>
    Private Sub txtAI0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI0.LostFocus
        If g_arrflgAIChanged(0) Then
            UpdateDatabase("AI", 0)
            g_arrflgAIChanged(0) = False
        End If
    End Sub

    Private Sub txtAI1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI1.LostFocus
        If g_arrflgAIChanged(1) Then
            UpdateDatabase("AI", 1)
            g_arrflgAIChanged(1) = False
        End If
    End Sub

    Private Sub txtAI2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI2.LostFocus
        If g_arrflgAIChanged(2) Then
            UpdateDatabase("AI", 2)
            g_arrflgAIChanged(2) = False
        End If
    End Sub

    Private Sub txtAI3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI3.LostFocus
        If g_arrflgAIChanged(3) Then
            UpdateDatabase("AI", 3)
            g_arrflgAIChanged(3) = False
        End If
    End Sub

    Private Sub txtAI4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI4.LostFocus
        If g_arrflgAIChanged(4) Then
            UpdateDatabase("AI", 4)
            g_arrflgAIChanged(4) = False
        End If
    End Sub

    Private Sub txtAI5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI5.LostFocus
        If g_arrflgAIChanged(5) Then
            UpdateDatabase("AI", 5)
            g_arrflgAIChanged(5) = False
        End If
    End Sub

    Private Sub txtAI6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI6.LostFocus
        If g_arrflgAIChanged(6) Then
            UpdateDatabase("AI", 6)
            g_arrflgAIChanged(6) = False
        End If
    End Sub

    Private Sub txtAI7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI7.LostFocus
        If g_arrflgAIChanged(7) Then
            UpdateDatabase("AI", 7)
            g_arrflgAIChanged(7) = False
        End If
    End Sub

#End Region

#Region "AQ"

    ''' <summary>
    ''' AQ has four entries, 0 to 3, flagged the same way.
    ''' </summary>
    Private Sub txtAQ0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ0.TextChanged
        g_arrflgAQChanged(0) = True
    End Sub

    Private Sub txtAQ1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ1.TextChanged
        g_arrflgAQChanged(1) = True
    End Sub

    Private Sub txtAQ2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ2.TextChanged
        g_arrflgAQChanged(2) = True
    End Sub

    Private Sub txtAQ3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ3.TextChanged
        g_arrflgAQChanged(3) = True
    End Sub

    ''' <summary>
    ''' Example: clearing AQ box 0 and tabbing away makes UpdateDatabase fill the box with "AQ0" and
    ''' store that as the alias for row 0.
    ''' </summary>
    Private Sub txtAQ0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ0.LostFocus
        If g_arrflgAQChanged(0) Then
            UpdateDatabase("AQ", 0)
            g_arrflgAQChanged(0) = False
        End If
    End Sub

    Private Sub txtAQ1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ1.LostFocus
        If g_arrflgAQChanged(1) Then
            UpdateDatabase("AQ", 1)
            g_arrflgAQChanged(1) = False
        End If
    End Sub

    Private Sub txtAQ2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ2.LostFocus
        If g_arrflgAQChanged(2) Then
            UpdateDatabase("AQ", 2)
            g_arrflgAQChanged(2) = False
        End If
    End Sub

    Private Sub txtAQ3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAQ3.LostFocus
        If g_arrflgAQChanged(3) Then
            UpdateDatabase("AQ", 3)
            g_arrflgAQChanged(3) = False
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Saves one alias: it normalizes the box text, then runs a parameterized UPDATE against the
    ''' table named by sTable for the row whose Index equals iIndex. Example: DQ entry 3 holding "
    ''' Pump  " becomes "Pump" in the box, and "Update DQ Set Alias = ? Where Index =3" runs with ?
    ''' bound to "Pump". Errors are reported in a message box and are not rethrown.
    ''' </summary>
    Private Sub UpdateDatabase(ByVal sTable As String, ByVal iIndex As Integer)
        Dim strSQL As String = ""
        Dim sAlias As String = ""
        Dim objCmd As OleDb.OleDbCommand
        Dim iNoRecords As Integer

        ' Each case trims the box text and writes it back, so the box shows exactly what is
        ' stored. An empty result is replaced by a prefix plus the index, such as "I12" for DI
        ' entry 12, so none of the four cases saves a blank alias. Only these four names build a
        ' statement.
        Select Case sTable
            Case "DI"
                g_arrDITxt(iIndex).Text = Trim(g_arrDITxt(iIndex).Text)
                If g_arrDITxt(iIndex).Text = "" Then g_arrDITxt(iIndex).Text = "I" & iIndex
                sAlias = g_arrDITxt(iIndex).Text
                ' Only the alias goes through a parameter. The index is appended as text, and
                ' since iIndex is an Integer it can only add digits or a minus sign to the
                ' statement.
                strSQL = "Update DI Set Alias = ? Where Index =" & iIndex
            Case "DQ"
                g_arrDQTxt(iIndex).Text = Trim(g_arrDQTxt(iIndex).Text)
                If g_arrDQTxt(iIndex).Text = "" Then g_arrDQTxt(iIndex).Text = "Q" & iIndex
                sAlias = g_arrDQTxt(iIndex).Text
                strSQL = "Update DQ Set Alias = ? Where Index =" & iIndex
            Case "AI"
                g_arrAITxt(iIndex).Text = Trim(g_arrAITxt(iIndex).Text)
                If g_arrAITxt(iIndex).Text = "" Then g_arrAITxt(iIndex).Text = "AI" & iIndex
                sAlias = g_arrAITxt(iIndex).Text
                strSQL = "Update AI Set Alias = ? Where Index =" & iIndex
            Case "AQ"
                g_arrAQTxt(iIndex).Text = Trim(g_arrAQTxt(iIndex).Text)
                If g_arrAQTxt(iIndex).Text = "" Then g_arrAQTxt(iIndex).Text = "AQ" & iIndex
                sAlias = g_arrAQTxt(iIndex).Text
                strSQL = "Update AQ Set Alias = ? Where Index =" & iIndex
        End Select

        ' The command uses g_cnConnection as given. This method neither opens nor closes it, so
        ' the connection has to be open before any LostFocus commit runs.
        objCmd = New OleDb.OleDbCommand(strSQL, g_cnConnection)
        ' OleDb binds parameters by position, not by name, so "@Alias" only labels the value that
        ' fills the single ? placeholder. Adding another ? would require adding its parameter in
        ' the same order.
        objCmd.Parameters.AddWithValue("@Alias", sAlias)
        Try
            iNoRecords = objCmd.ExecuteNonQuery
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
        Finally
            ' Disposes the command after success and failure alike; the shared connection is left
            ' as it was.
            objCmd.Dispose()
        End Try

    End Sub


#Region "RTC"

    ''' <summary>
    ''' Polls the controller clock on each tick unless the user has pending edits in the clock
    ''' fields. Skipping the poll then keeps ReadRTC from overwriting values that the update button
    ''' has not yet written back.
    ''' </summary>
    Private Sub TimerRTC_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRTC.Tick
        If m_flgControllerRTCTextChanged Then Exit Sub

        ' Passing False means a failed read shows no message and returns True with the last known
        ' values, so a lost link does not pop up a box on every tick.
        Call ReadRTC(False)
    End Sub

    ' Get system clock
    Private Function ReadRTC(ByVal flgMsg As Boolean) As Boolean
        ' Reads the clock into the date and time controls and keeps the reply in m_sRTC. The reply
        ' is read as seven four-digit hex fields. The first is skipped, the second to fourth give
        ' year, month and day, and only the last two digits of the fifth to seventh give hour,
        ' minute and second. With flgMsg True, a failed read shows the error and returns False
        ' before any control changes; otherwise the function returns True.
        Dim sRet As String
        Dim sTmp As String

        ' Success or failure is judged afterwards from g_strErrMessage, not from the returned
        ' string.
        sRet = Modbus03H_RTU(g_iStationID, 300, 7, False)
        If g_strErrMessage <> "OK" Then
            ' Each failed read adds to the shared disconnect count. When the count reaches exactly
            ' 1000 it is replaced by g_iDisconnectedLimit, and a successful read resets it to
            ' zero.
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then g_iDisconnectedCount = g_iDisconnectedLimit
            If flgMsg Then
                MsgBox(g_strErrMessage & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
                Return False
            Else
                ' no msgbox, use previous rtc value
                sRet = m_sRTC
                ' With no earlier reply to fall back on, 28 zeros take its place. They have the
                ' same seven-field layout, so the parsing below still finds every field and shows
                ' zeros.
                If sRet = "" Then sRet = "0000000000000000000000000000"
            End If

        Else

            g_iDisconnectedCount = 0

        End If

        ' Year
        cboControllerRTCYear.Text = Val("&H" & Mid(sRet, 5, 4))
        ' Month
        cboControllerRTCMonth.Text = Val("&H" & Mid(sRet, 9, 4))
        ' Day
        cboControllerRTCDay.Text = Val("&H" & Mid(sRet, 13, 4))
        ' Hour
        sTmp = Mid(sRet, 19, 2)
        ' Val of "&H" plus two hex digits yields the number, which becomes decimal text when
        ' assigned back to the string. Example: "0A" gives "10", kept as is, while "05" gives "5",
        ' which the next line pads to "05".
        sTmp = Val("&H" & sTmp)
        txtControllerRTCHour.Text = IIf(Len(sTmp) = 2, sTmp, "0" & sTmp)

        ' Minute
        sTmp = Mid(sRet, 23, 2)
        sTmp = Val("&H" & sTmp)
        txtControllerRTCMin.Text = IIf(Len(sTmp) = 2, sTmp, "0" & sTmp)

        ' Second
        sTmp = Mid(sRet, 27, 2)
        sTmp = Val("&H" & sTmp)
        txtControllerRTCSec.Text = IIf(Len(sTmp) = 2, sTmp, "0" & sTmp)

        ' The displayed reply is kept, so a later silent failure redisplays it instead of blanking
        ' the fields. When the fallback was used, this stores the same value again.
        m_sRTC = sRet

        Return True

    End Function

    ''' <summary>
    ''' Discards pending clock edits by re-reading the clock with error messages on. Only on success
    ''' is the edit flag cleared, letting TimerRTC resume polling, and both buttons disabled. After
    ''' a failed read, the fields, the flag and the buttons stay as they were.
    ''' </summary>
    Private Sub cmdControllerRestoreRTC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdControllerRestoreRTC.Click
        Dim flgRet As Boolean

        flgRet = ReadRTC(True)
        If Not flgRet Then Exit Sub

        m_flgControllerRTCTextChanged = False
        cmdControllerRestoreRTC.Enabled = False
        cmdControllerUpdateRTC.Enabled = False

        MsgBox(g_sOK & Space(8), MsgBoxStyle.Information, "WStation-Pro")
    End Sub

    ''' <summary>
    ''' Validates the edited date and time, encodes them as hex and writes them to the controller,
    ''' then clears the edit state only if the write reports OK.
    ''' </summary>
    Private Sub cmdControllerUpdateRTC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdControllerUpdateRTC.Click
        Dim dt As Date
        Dim sMonth As String
        Dim sDay As String
        Dim sYear As String
        Dim sRet As String
        Dim sTmp As String
        Dim sTmp1 As String

        ' The month number becomes an English name so CDate can check "Month d, yyyy". Any other
        ' value, such as 0 or 13, stays a number, which CDate refuses.
        Select Case cboControllerRTCMonth.Text
            Case 1
                sMonth = "January"
            Case 2
                sMonth = "February"
            Case 3
                sMonth = "March"
            Case 4
                sMonth = "April"
            Case 5
                sMonth = "May"
            Case 6
                sMonth = "June"
            Case 7
                sMonth = "July"
            Case 8
                sMonth = "August"
            Case 9
                sMonth = "September"
            Case 10
                sMonth = "October"
            Case 11
                sMonth = "November"
            Case 12
                sMonth = "December"
            Case Else
                sMonth = cboControllerRTCMonth.Text
        End Select

        ' Day and year go in as typed; CDate decides whether they form a real date, for example by
        ' refusing day 31 in April.
        sDay = cboControllerRTCDay.Text
        sYear = cboControllerRTCYear.Text
        ' Example: month 2, day 30, year 2024 and time 10:05:00 give "February 30, 2024 10:05:00",
        ' which CDate refuses, so nothing is written.
        sRet = sMonth & " " & sDay & ", " & sYear & " " & txtControllerRTCHour.Text & ":" & txtControllerRTCMin.Text & ":" & txtControllerRTCSec.Text
        ' On Error Resume Next lets the check below read Err. It is turned off after the check, so
        ' no later statement that fails is skipped.
        On Error Resume Next
        ' The date and the time are checked together, so an hour of 25 or non-numeric text is
        ' refused before anything is sent.
        dt = CDate(sRet)
        If Err.Number > 0 Then
            MsgBox("""" & sRet & """" & "  is not a valid date" & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
            Exit Sub
        End If
        On Error GoTo 0

        sRet = ""
        sTmp = ""

        sTmp1 = ""

        sYear = cboControllerRTCYear.Text
        ' Each field is encoded as exactly four hex digits: Hex converts the decimal text, "000"
        ' pads short results and Right keeps the last four. Example: year 2024 gives "7E8", then
        ' "0007E8", then "07E8", and hour 9 gives "0009". The values have already passed CDate, so
        ' each fits in four digits.
        sTmp1 = Microsoft.VisualBasic.Right("000" & Hex(sYear), 4)

        ' The month is re-read from the combo box because sMonth still holds the English name
        ' built for CDate, and Hex needs the number.
        sMonth = cboControllerRTCMonth.Text
        sTmp1 &= Microsoft.VisualBasic.Right("000" & Hex(sMonth), 4)

        sDay = cboControllerRTCDay.Text
        sTmp1 &= Microsoft.VisualBasic.Right("000" & Hex(sDay), 4)

        sTmp1 &= Microsoft.VisualBasic.Right("000" & Hex(txtControllerRTCHour.Text), 4)

        sTmp1 &= Microsoft.VisualBasic.Right("000" & Hex(txtControllerRTCMin.Text), 4)

        sTmp1 &= Microsoft.VisualBasic.Right("000" & Hex(txtControllerRTCSec.Text), 4)

        ' The "0000" prefix makes seven four-digit fields, the same layout that ReadRTC parses,
        ' with a zero first field. Example: 2024-02-29 10:05:00 sends
        ' "000007E80002001D000A00050000".
        sRet = ModbusDCH5188_RTU(g_iStationID, 301, 7, "0000" & sTmp1)

        ' A failed write leaves the edit flag set and both buttons enabled, so the timer still
        ' does not overwrite the fields and the user can retry. A successful write resets the
        ' disconnect count, as a successful read does.
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then g_iDisconnectedCount = g_iDisconnectedLimit
            MsgBox(g_strErrMessage & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
            Exit Sub
        End If

        g_iDisconnectedCount = 0

        ' Success clears the flag so that TimerRTC resumes polling, and disables both clock
        ' buttons.
        m_flgControllerRTCTextChanged = False
        cmdControllerRestoreRTC.Enabled = False
        cmdControllerUpdateRTC.Enabled = False

        MsgBox(g_sOK & Space(8), MsgBoxStyle.Information, "WStation-Pro")

    End Sub

#End Region

End Class
