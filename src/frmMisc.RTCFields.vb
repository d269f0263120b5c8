' Lets the user edit a controller real-time clock in year, month and day combo boxes and hour,
' minute and second text boxes, and sends the PC's current date and time to the controller over
' the Modbus helper. Each edit handler sets m_i1188FocusOnWho to a nonzero value before the edit
' lands, and the matching TextChanged handler acts only while that value is nonzero and the form
' is loaded, so text set by code is not counted as a user change. A real change sets
' m_flgControllerRTCTextChanged and enables the restore and update buttons. A successful sync
' clears that flag and disables the buttons again.
Option Strict Off
Option Explicit On
Partial Public Class frmMisc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds seven fields, each four uppercase hex digits, and sends them with the count 7. The
    ''' fields are day of week, year, month, day, hour, minute and second. For example, Wednesday
    ''' 2024-12-05 14:30:09 gives "0003" "07E8" "000C" "0005" "000E" "001E" "0009", 28 characters in
    ''' all. The time comes from the PC clock, not from the edit fields on this form.
    ''' </summary>
    Private Sub cmdControllerSyncRTC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdControllerSyncRTC.Click
        Dim strResponse As String = ""
        Dim strCommand As String = ""
        Dim strData As String = ""
        
        Dim strType As String = ""
        ' strType is a String, so under Option Strict Off the number is stored as text here and
        ' Hex converts it back to a number.
        strType = Now.DayOfWeek
        ' Padding with "000" and keeping the right four characters gives a fixed width of four. A
        ' one-digit hex value such as "3" becomes "0003".
        strData = Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        strType = Year(Now)
        strData = strData & Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        strType = Month(Now)
        strData = strData & Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        strType = Microsoft.VisualBasic.Day(Now)
        strData = strData & Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        strType = Hour(Now)
        strData = strData & Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        strType = Minute(Now)
        strData = strData & Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        strType = Second(Now)
        strData = strData & Microsoft.VisualBasic.Right("000" & Hex(strType), 4)

        ' The helper reports its outcome through g_strErrMessage, not through its return value, so
        ' the check below reads that global.
        strResponse = ModbusDCH5188_RTU(g_iStationID, 301, 7, strData)
        If g_strErrMessage <> "OK" Then   ''001
            ' Each failed sync adds to the shared disconnect counter. When the count reaches
            ' exactly 1000 it is replaced by g_iDisconnectedLimit.
            g_iDisconnectedCount = g_iDisconnectedCount + 1
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
            MsgBox(g_strErrMessage & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
        Else
            ' On success the counter resets and the form is treated as unedited, so restore and
            ' update are greyed out until the next user change.
            g_iDisconnectedCount = 0
            m_flgControllerRTCTextChanged = False
            cmdControllerRestoreRTC.Enabled = False
            cmdControllerUpdateRTC.Enabled = False
            MsgBox(g_sOK & Space(8), MsgBoxStyle.Information, "WStation-Pro")
        End If

    End Sub

    ''' <summary>
    ''' The year is marked as edited only if it now differs from the snapshot taken at DropDown.
    ''' Resetting m_i1188FocusOnWho to 0 at the end means only the first TextChanged after an arming
    ''' event is judged.
    ''' </summary>
    Private Sub cboControllerRTCYear_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCYear.TextChanged

        ' Skips events raised while the form is still loading or while code, rather than a
        ' dropdown or arrow key, changes the text.
        If m_flgLoaded = False Then Exit Sub
        If m_i1188FocusOnWho = 0 Then Exit Sub

        If m_sControllerRTCYear = cboControllerRTCYear.Text Then
            m_flgControllerRTCTextChanged = False
        Else
            m_flgControllerRTCTextChanged = True

            cmdControllerRestoreRTC.Enabled = True
            cmdControllerUpdateRTC.Enabled = True

        End If
        m_i1188FocusOnWho = 0
    End Sub

    ''' <summary>
    ''' Arms the year box: the flag and focus marker are set before the list opens, so the
    ''' TextChanged that follows a selection is evaluated.
    ''' </summary>
    Private Sub cboControllerRTCYear_DropDown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCYear.DropDown
        m_flgControllerRTCTextChanged = True
        m_i1188FocusOnWho = 1
        
        ' This snapshot is the baseline that TextChanged and DropDownClosed compare against.
        m_sControllerRTCYear = cboControllerRTCYear.Text

    End Sub

    Private Sub cboControllerRTCYear_DropDownClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCYear.DropDownClosed
        
        ' Closing the list on the same value clears the changed flag. It does not disable the
        ' buttons, so any earlier real edit keeps them enabled.
        If cboControllerRTCYear.Text = m_sControllerRTCYear Then m_flgControllerRTCTextChanged = False

    End Sub

    ''' <summary>
    ''' Delete saves the current text so that KeyUp can put it back, which keeps the field from
    ''' being blanked. Only Up and Down arm the change tracking.
    ''' </summary>
    Private Sub cboControllerRTCYear_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboControllerRTCYear.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Delete Then
            m_sPreCboTextYear = cboControllerRTCYear.Text
            m_flgPressDelYear = True
        Else
            m_flgPressDelYear = False
            If eventArgs.KeyCode <> Keys.Up And eventArgs.KeyCode <> Keys.Down Then Exit Sub
            ' At "2000" with Up, or "2050" with Down, the key is treated as producing no change,
            ' so tracking is not armed.
            If cboControllerRTCYear.Text = "2000" And eventArgs.KeyCode = Keys.Up Then Exit Sub
            If cboControllerRTCYear.Text = "2050" And eventArgs.KeyCode = Keys.Down Then Exit Sub
            m_flgControllerRTCTextChanged = True
            m_i1188FocusOnWho = 1
        End If
    End Sub
    
    Private Sub cboControllerRTCYear_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboControllerRTCYear.KeyUp
        
        ' Puts back the text saved on Delete, whatever the key removed.
        If m_flgPressDelYear Then
            cboControllerRTCYear.Text = m_sPreCboTextYear
        End If
        
    End Sub
    
    Private Sub cboControllerRTCYear_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboControllerRTCYear.KeyPress
        ' Every typed character is discarded, so the text can change only by choosing from the
        ' list or by arrow keys.
        eventArgs.KeyChar = ChrW(0)
    End Sub

    ''' <summary>
    ''' Same comparison as the year box, against the month snapshot taken at DropDown.
    ''' </summary>
    Private Sub cboControllerRTCMonth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCMonth.TextChanged

        If m_flgLoaded = False Then Exit Sub
        If m_i1188FocusOnWho = 0 Then Exit Sub

        If m_sControllerRTCMonth = cboControllerRTCMonth.Text Then
            m_flgControllerRTCTextChanged = False
        Else
            m_flgControllerRTCTextChanged = True

            cmdControllerRestoreRTC.Enabled = True
            cmdControllerUpdateRTC.Enabled = True

        End If
        m_i1188FocusOnWho = 0
    End Sub

    Private Sub cboControllerRTCMonth_DropDown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCMonth.DropDown
        m_flgControllerRTCTextChanged = True
        m_i1188FocusOnWho = 2

        ' The month's TextChanged and DropDownClosed compare against this snapshot.
        m_sControllerRTCMonth = cboControllerRTCMonth.Text

    End Sub

    Private Sub cboControllerRTCMonth_DropDownClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCMonth.DropDownClosed

        If cboControllerRTCMonth.Text = m_sControllerRTCMonth Then m_flgControllerRTCTextChanged = False

    End Sub

    ''' <summary>
    ''' Same scheme as the year box. At "1" with Up or "12" with Down the key is not treated as a
    ''' change.
    ''' </summary>
    Private Sub cboControllerRTCMonth_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboControllerRTCMonth.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Delete Then
            m_sPreCboTextMonth = cboControllerRTCMonth.Text
            m_flgPressDelMonth = True
        Else
            m_flgPressDelMonth = False
            If eventArgs.KeyCode <> Keys.Up And eventArgs.KeyCode <> Keys.Down Then Exit Sub
            ' These two bounds stop tracking from being armed when the arrow key leaves the value
            ' unchanged.
            If cboControllerRTCMonth.Text = "1" And eventArgs.KeyCode = Keys.Up Then Exit Sub
            If cboControllerRTCMonth.Text = "12" And eventArgs.KeyCode = Keys.Down Then Exit Sub
            m_flgControllerRTCTextChanged = True
            m_i1188FocusOnWho = 2
        End If
    End Sub

    Private Sub cboControllerRTCMonth_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboControllerRTCMonth.KeyUp
        If m_flgPressDelMonth Then
            cboControllerRTCMonth.Text = m_sPreCboTextMonth
        End If
    End Sub

    Private Sub cboControllerRTCMonth_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboControllerRTCMonth.KeyPress
        eventArgs.KeyChar = ChrW(0)
    End Sub

    ''' <summary>
    ''' Same comparison as the other date boxes, against the day snapshot.
    ''' </summary>
    Private Sub cboControllerRTCDay_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCDay.TextChanged

        If m_flgLoaded = False Then Exit Sub
        If m_i1188FocusOnWho = 0 Then Exit Sub

        If m_sControllerRTCDay = cboControllerRTCDay.Text Then
            m_flgControllerRTCTextChanged = False
        Else
            m_flgControllerRTCTextChanged = True

            cmdControllerRestoreRTC.Enabled = True
            cmdControllerUpdateRTC.Enabled = True

        End If
        m_i1188FocusOnWho = 0
    End Sub

    Private Sub cboControllerRTCDay_DropDown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCDay.DropDown
        m_flgControllerRTCTextChanged = True
        m_i1188FocusOnWho = 3

        ' The day's TextChanged and DropDownClosed compare against this snapshot.
        m_sControllerRTCDay = cboControllerRTCDay.Text

    End Sub

    Private Sub cboControllerRTCDay_DropDownClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboControllerRTCDay.DropDownClosed

        If cboControllerRTCDay.Text = m_sControllerRTCDay Then m_flgControllerRTCTextChanged = False

    End Sub
    
    Private Sub cboControllerRTCDay_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboControllerRTCDay.KeyDown
        
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Delete Then
            m_sPreCboTextDay = cboControllerRTCDay.Text
            m_flgPressDelDay = True
        Else
            m_flgPressDelDay = False
            If eventArgs.KeyCode <> Keys.Up And eventArgs.KeyCode <> Keys.Down Then Exit Sub
            ' At "1" with Up or "31" with Down the key is not treated as a change. No check
            ' against the chosen month is made here.
            If cboControllerRTCDay.Text = "1" And eventArgs.KeyCode = Keys.Up Then Exit Sub
            If cboControllerRTCDay.Text = "31" And eventArgs.KeyCode = Keys.Down Then Exit Sub
            m_flgControllerRTCTextChanged = True
            ' Any nonzero marker satisfies the day's TextChanged guard, which only tests for zero.
            m_i1188FocusOnWho = 2
        End If
        
    End Sub
    
    Private Sub cboControllerRTCDay_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboControllerRTCDay.KeyUp
                
        If m_flgPressDelDay Then
            cboControllerRTCDay.Text = m_sPreCboTextDay
        End If
        
    End Sub

    Private Sub cboControllerRTCDay_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboControllerRTCDay.KeyPress
        eventArgs.KeyChar = ChrW(0)
    End Sub
    
    ''' <summary>
    ''' Clamps the hour to 23. Val of an empty or partly typed string gives 0, so those pass
    ''' unchanged. Writing "23" raises TextChanged once more, but the second pass finds no value
    ''' over 23 and stops.
    ''' </summary>
    Private Sub txtControllerRTCHour_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCHour.TextChanged

        If m_flgLoaded = False Then Exit Sub
        If m_i1188FocusOnWho = 0 Then Exit Sub

        If Val(txtControllerRTCHour.Text) > 23 Then
            txtControllerRTCHour.Text = "23"
        End If

    End Sub

    Private Sub txtControllerRTCHour_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCHour.GotFocus
        ' A nonzero marker lets TextChanged clamp values while this box has focus.
        m_i1188FocusOnWho = 4
    End Sub

    Private Sub txtControllerRTCHour_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCHour.Leave
        ' Pads to two digits when focus leaves: "7" becomes "07" and "" becomes "00". The padding
        ' runs before the marker is reset, so TextChanged still runs, but a padded value is never
        ' over 23.
        If Len(txtControllerRTCHour.Text) = 1 Then
            txtControllerRTCHour.Text = "0" & txtControllerRTCHour.Text
        End If
        If Len(txtControllerRTCHour.Text) = 0 Then
            txtControllerRTCHour.Text = "00"
        End If
        m_i1188FocusOnWho = 0
    End Sub
    
    ''' <summary>
    ''' Only digits (48 to 57) and backspace (8) get through. Any other key is zeroed and leaves
    ''' without marking the form edited.
    ''' </summary>
    Private Sub txtControllerRTCHour_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtControllerRTCHour.KeyPress
        
        If Asc(eventArgs.KeyChar) <> 8 Then
            If Asc(eventArgs.KeyChar) < 48 Or Asc(eventArgs.KeyChar) > 57 Then
                eventArgs.KeyChar = ChrW(0)
                Exit Sub
            End If
        End If

        ' A digit or backspace marks the clock as edited and enables restore and update at once.
        ' Unlike the combo boxes, there is no comparison with a snapshot here.
        m_flgControllerRTCTextChanged = True

        cmdControllerRestoreRTC.Enabled = True
        cmdControllerUpdateRTC.Enabled = True
    End Sub

    ''' <summary>
    ''' Clamps minutes to 59 in the same way as the hour box. An empty field passes through as 0.
    ''' </summary>
    Private Sub txtControllerRTCMin_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCMin.TextChanged

        If m_flgLoaded = False Then Exit Sub
        If m_i1188FocusOnWho = 0 Then Exit Sub

        If Val(txtControllerRTCMin.Text) > 59 Then
            txtControllerRTCMin.Text = "59"
        End If

    End Sub

    Private Sub txtControllerRTCMin_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCMin.GotFocus
        ' Distinct marker value for the minute box. The minute handlers only test it against zero.
        m_i1188FocusOnWho = 5
    End Sub

    ''' <summary>
    ''' Pads to two digits on leaving, then turns off clamping until the box gets focus again.
    ''' </summary>
    Private Sub txtControllerRTCMin_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCMin.Leave
        If Len(txtControllerRTCMin.Text) = 1 Then
            txtControllerRTCMin.Text = "0" & txtControllerRTCMin.Text
        End If
        If Len(txtControllerRTCMin.Text) = 0 Then
            txtControllerRTCMin.Text = "00"
        End If
        m_i1188FocusOnWho = 0
    End Sub

    ''' <summary>
    ''' Digit and backspace filter. Any accepted key marks the clock as edited.
    ''' </summary>
    Private Sub txtControllerRTCMin_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtControllerRTCMin.KeyPress
        If Asc(eventArgs.KeyChar) <> 8 Then
            If Asc(eventArgs.KeyChar) < 48 Or Asc(eventArgs.KeyChar) > 57 Then
                eventArgs.KeyChar = ChrW(0)
                Exit Sub
            End If
        End If
        
        m_flgControllerRTCTextChanged = True
        cmdControllerRestoreRTC.Enabled = True
        cmdControllerUpdateRTC.Enabled = True
    End Sub

    ''' <summary>
    ''' Clamps seconds to 59. Setting the text inside this handler re-enters it once with "59",
    ''' which is within range.
    ''' </summary>
    Private Sub txtControllerRTCSec_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCSec.TextChanged

        If m_flgLoaded = False Then Exit Sub
        If m_i1188FocusOnWho = 0 Then Exit Sub

        If Val(txtControllerRTCSec.Text) > 59 Then
            txtControllerRTCSec.Text = "59"
        End If

    End Sub

    Private Sub txtControllerRTCSec_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCSec.GotFocus
        ' Turns on clamping for the seconds box while it has focus.
        m_i1188FocusOnWho = 6
    End Sub

    ''' <summary>
    ''' "5" becomes "05" and an emptied box becomes "00", so the field always shows two digits after
    ''' editing.
    ''' </summary>
    Private Sub txtControllerRTCSec_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtControllerRTCSec.Leave
        If Len(txtControllerRTCSec.Text) = 1 Then
            txtControllerRTCSec.Text = "0" & txtControllerRTCSec.Text
        End If
        If Len(txtControllerRTCSec.Text) = 0 Then
            txtControllerRTCSec.Text = "00"
        End If
        m_i1188FocusOnWho = 0
    End Sub

    ''' <summary>
    ''' Same filter as hour and minute: digits and backspace mark the clock as edited, and all other
    ''' characters are dropped.
    ''' </summary>
    Private Sub txtControllerRTCSec_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtControllerRTCSec.KeyPress
        If Asc(eventArgs.KeyChar) <> 8 Then
            If Asc(eventArgs.KeyChar) < 48 Or Asc(eventArgs.KeyChar) > 57 Then
                eventArgs.KeyChar = ChrW(0)
                Exit Sub
            End If
        End If
        
        m_flgControllerRTCTextChanged = True

        cmdControllerRestoreRTC.Enabled = True
        cmdControllerUpdateRTC.Enabled = True
    End Sub

End Class
