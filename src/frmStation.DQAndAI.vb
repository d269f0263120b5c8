' Reads and displays a station's 16 digital outputs and takes numeric entries for its analog
' channels. ReadDQ polls 16 points through Modbus01H_RTU and keeps a running failure count in the
' shared g_iDisconnectedCount. It then puts the bits into per-channel order and stores each one in
' arrDQBtnData, with a matching image from ImageList1 on arrDQBtn. Double-clicking a DQ or AI
' label passes a table name, a head and the channel index to UpdateDB. Analog text boxes are
' converted with Val, capped at 1000 and handed to SetAI, either when Enter is pressed or when the
' box loses focus.
Imports System.Management
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Threading


Partial Public Class frmStation
    Inherits System.Windows.Forms.Form

#Region "Declares"

#End Region

#Region "Digital - Read"
    ''' <summary>
    ''' Nothing here checks the connection first, so a failed read still refreshes all 16 images,
    ''' showing every point off.
    ''' </summary>
    Private Sub ReadDQ()
        Dim strData As String
        Dim str01 As String
        Dim str02 As String
        Dim i As Integer

        ' Requests 16 points starting at m_iDQAddr from the station g_iStationID. Success is
        ' judged only by the shared g_strErrMessage being exactly "OK", not by the returned text.
        strData = Modbus01H_RTU(g_iStationID, m_iDQAddr, 16, False)

        If g_strErrMessage <> "OK" Then
            ' Counts consecutive failed reads. Any successful read resets the count to zero.
            g_iDisconnectedCount = g_iDisconnectedCount + 1
            ' The count is compared with 1000 by equality only. When it reaches exactly 1000 it is
            ' replaced by g_iDisconnectedLimit, so the count does not simply keep growing past
            ' that point.
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
            ' A failed read is replaced with four hex zeros. The code below slices 16 characters,
            ' so every point is then treated as "0" and drawn with the off image.
            strData = "0000"
        Else
            g_iDisconnectedCount = 0
        End If

        ' Everything below reads characters 1 to 16 of this result with Mid. A shorter result
        ' leaves the trailing slots holding empty strings.
        strData = HexToBin(strData)

        'Do luu mang du lieu nhan la 16 bit index = 0 -> D0 o ben trai
        'Du lieu ghi xuong la 16 bit index = 0 -> D0 o ben phai
        'nen phai doi du lieu DQ o ben trai thanh ben phai
        'D0 nam o ben trai
        str01 = Mid(strData, 1, 8)
        ' Each 8-character half is flipped on its own, and the halves keep their places. For
        ' example, "1000000000000001" becomes "00000001" followed by "10000000".
        str01 = Reverse(str01)
        'D8 nam o ben trai
        str02 = Mid(strData, 9, 8)
        str02 = Reverse(str02)
        'Chuoi du lieu 16 bit, D0-D7 nam ben phai, D8-D16 nam o ben trai
        strData = str01 & str02

        ' Channel i takes character i+1 of the reordered string, so arrDQBtnData(i) and
        ' arrDQBtn(i) must both have at least 16 slots.
        For i = 0 To 15
            arrDQBtnData(i) = Mid(strData, i + 1, 1)
            ' Only "0" and "1" change the image. Any other character, including an empty one,
            ' leaves the previous image on the button, while arrDQBtnData still records that
            ' character.
            If arrDQBtnData(i) = "0" Then
                arrDQBtn(i).Image = ImageList1.Images.Item(0)
            ElseIf arrDQBtnData(i) = "1" Then
                arrDQBtn(i).Image = ImageList1.Images.Item(1)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each DQ label passes its own channel number, 0 to 15, with table "DQ" and head "Q". Label n
    ''' must stay wired to index n.
    ''' </summary>
    Private Sub lblDQ0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ0.DoubleClick
        UpdateDB("DQ", "Q", 0)
    End Sub
    Private Sub lblDQ1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ1.DoubleClick
        UpdateDB("DQ", "Q", 1)
    End Sub
    Private Sub lblDQ2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ2.DoubleClick
        UpdateDB("DQ", "Q", 2)
    End Sub
    Private Sub lblDQ3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ3.DoubleClick
        UpdateDB("DQ", "Q", 3)
    End Sub
    Private Sub lblDQ4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ4.DoubleClick
        UpdateDB("DQ", "Q", 4)
    End Sub
    Private Sub lblDQ5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ5.DoubleClick
        UpdateDB("DQ", "Q", 5)
    End Sub
    Private Sub lblDQ6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ6.DoubleClick
        UpdateDB("DQ", "Q", 6)
    End Sub
    Private Sub lblDQ7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ7.DoubleClick
        UpdateDB("DQ", "Q", 7)
    End Sub
    Private Sub lblDQ8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ8.DoubleClick
        UpdateDB("DQ", "Q", 8)
    End Sub
    Private Sub lblDQ9_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ9.DoubleClick
        UpdateDB("DQ", "Q", 9)
    End Sub
    Private Sub lblDQ10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ10.DoubleClick
        UpdateDB("DQ", "Q", 10)
    End Sub
    Private Sub lblDQ11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ11.DoubleClick
        UpdateDB("DQ", "Q", 11)
    End Sub
    Private Sub lblDQ12_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ12.DoubleClick
        UpdateDB("DQ", "Q", 12)
    End Sub
    Private Sub lblDQ13_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ13.DoubleClick
        UpdateDB("DQ", "Q", 13)
    End Sub
    Private Sub lblDQ14_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ14.DoubleClick
        UpdateDB("DQ", "Q", 14)
    End Sub
    Private Sub lblDQ15_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDQ15.DoubleClick
        UpdateDB("DQ", "Q", 15)
    End Sub

    ''' <summary>
    ''' The 16 DQ button handlers are identical. They do nothing but show a localized message, and
    ''' only while g_isUdpConnected is True. When it is not connected, a click has no effect at all.
    ''' </summary>
    Private Sub cmdDQ0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ0.Click

        If g_isUdpConnected = True Then
            ' The text comes from LoadLangString with key "0037", followed by eight spaces, in a
            ' box titled "WStation-Pro". The box is modal, so the handler waits until the user
            ' closes it.
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ1.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ2.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ3.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ4.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ5.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ6.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ7.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ8.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ9.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ10.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ11.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ12.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ13.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ14.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
    Private Sub cmdDQ15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDQ15.Click

        If g_isUdpConnected = True Then
            MsgBox(LoadLangString("0037") + Space(8), , "WStation-Pro")
        End If

    End Sub
#End Region

#Region "Analog - Read"
    ''' <summary>
    ''' Analog inputs are recorded in table AI with the head "AI" plus the channel number, the same
    ''' pattern the outputs use with "DQ" and "Q".
    ''' </summary>
    Private Sub lblAI0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI0.DoubleClick
        ' Channels 0 to 7 map one-to-one from label to index, the same way the DQ labels do.
        UpdateDB("AI", "AI", 0)
    End Sub
    Private Sub lblAI1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI1.DoubleClick
        UpdateDB("AI", "AI", 1)
    End Sub
    Private Sub lblAI2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI2.DoubleClick
        UpdateDB("AI", "AI", 2)
    End Sub
    Private Sub lblAI3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI3.DoubleClick
        UpdateDB("AI", "AI", 3)
    End Sub
    Private Sub lblAI4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI4.DoubleClick
        UpdateDB("AI", "AI", 4)
    End Sub
    Private Sub lblAI5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI5.DoubleClick
        UpdateDB("AI", "AI", 5)
    End Sub
    Private Sub lblAI6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI6.DoubleClick
        UpdateDB("AI", "AI", 6)
    End Sub
    Private Sub lblAI7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAI7.DoubleClick
        UpdateDB("AI", "AI", 7)
    End Sub
#End Region

    ''' <summary>
    ''' The entry is committed on leaving the box only while UDP is connected and TimerPolling is
    ''' stopped. Otherwise the typed text stays as it is and SetAI is not called.
    ''' </summary>
    Private Sub txtAI0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI0.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            ' Val keeps only the leading numeric part. For example, "12abc" becomes 12 and empty
            ' text becomes 0. The number is written back into the box as text before it is
            ' compared.
            sender.Text = Val(sender.Text)

            ' sender is an Object, so this comparison is late-bound and the text is converted to a
            ' number. For example, "1500" fails the test and becomes 1000, while "999" is left
            ' alone. No lower limit is applied here.
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If

            ' SetAI takes only the channel index, so it must read the value back from the text
            ' box. That is why the text is normalized and capped before this call.
            SetAI(0)
        End If
    End Sub
    Private Sub txtAI1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI1.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)

            If sender.Text > 1000 Then
                sender.Text = 1000
            End If

            SetAI(1)
        End If
    End Sub
    Private Sub txtAI2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI2.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If

            SetAI(2)
        End If
    End Sub
    Private Sub txtAI3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI3.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If

            SetAI(3)
        End If
    End Sub
    Private Sub txtAI4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI4.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(4)
        End If
    End Sub
    Private Sub txtAI5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI5.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(5)
        End If
    End Sub
    Private Sub txtAI6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI6.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(6)
        End If
    End Sub
    Private Sub txtAI7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAI7.LostFocus
        If g_isUdpConnected = True AndAlso TimerPolling.Enabled = False Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(7)
        End If
    End Sub
    ''' <summary>
    ''' Enter commits the value the same way as losing focus does, but without checking
    ''' g_isUdpConnected or TimerPolling. Keys.Enter has the value 13, the carriage return that the
    ''' Enter key produces as KeyChar.
    ''' </summary>
    Private Sub txtAI0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI0.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Same conversion and cap at 1000 as in the LostFocus handler, so both paths hand
            ' SetAI a value no greater than 1000.
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(0)
        Else
            ' Backspace (8) is always let through, so the user can still edit what they typed.
            If (Asc(e.KeyChar) <> 8) Then
                ' Any key outside the digits "0" to "9" (48 to 57) is blocked. This means a minus
                ' sign or decimal point cannot be typed, though text that reaches the box another
                ' way is still cleaned up by Val.
                If (Asc(e.KeyChar) < 48 OrElse Asc(e.KeyChar) > 57) Then
                    ' Setting KeyChar to ChrW(0) stops the character from being added to the box.
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter and digit-filter behaviour as channel 0, committing channel 1.
    ''' </summary>
    Private Sub txtAI1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(1)
        Else
            If (Asc(e.KeyChar) <> 8) Then
                If (Asc(e.KeyChar) < 48 OrElse Asc(e.KeyChar) > 57) Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter and digit-filter behaviour as channel 0, committing channel 2.
    ''' </summary>
    Private Sub txtAI2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI2.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(2)
        Else
            If (Asc(e.KeyChar) <> 8) Then
                If (Asc(e.KeyChar) < 48 OrElse Asc(e.KeyChar) > 57) Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter and digit-filter behaviour as channel 0, committing channel 3.
    ''' </summary>
    Private Sub txtAI3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(3)
        Else
            If (Asc(e.KeyChar) <> 8) Then
                If (Asc(e.KeyChar) < 48 OrElse Asc(e.KeyChar) > 57) Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter and digit-filter behaviour as channel 0, committing channel 4.
    ''' </summary>
    Private Sub txtAI4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAI4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            sender.Text = Val(sender.Text)
            If sender.Text > 1000 Then
                sender.Text = 1000
            End If
            SetAI(4)
        Else
            If (Asc(e.KeyChar) <> 8) Then
                If (Asc(e.KeyChar) < 48 OrElse Asc(e.KeyChar) > 57) Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub

End Class
