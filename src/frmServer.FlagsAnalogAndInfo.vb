' Polls one station over Modbus RTU and shows the results in the form's grids: digital flags as
' single bits, analog inputs, analog outputs and analog flags as values from GetHexValue, plus a
' module value kept in m_sModule. After each request the code checks g_strErrMessage; anything
' other than "OK" raises the shared g_iDisconnectedCount, and a success resets it to zero. On
' failure the grid-filling reads substitute or append zero characters, so the grids are still
' filled. The Top/Bottom option buttons choose which half of the flag range is read and relabel
' the grid through RefreshHead.
Imports System.Threading
' Purpose   : Handle all operation related to server station
' Module    : USER INTERFACE MODULE

Partial Public Class frmServer
    Inherits System.Windows.Forms.Form

    'Define form variables
    
    Private Sub ReadDFlag()
        ' Offset added to every label, so Bottom rows read M256 upward while Top rows start at M0.
        Dim iTreshead As Integer
        Dim iHead As Integer
        Dim iByteLen As Double
        Dim iCount As Integer = 0
        Dim sTemp1 As String
        Dim sTemp2 As String

        'Determine D Flag head
        If optDigitalFlagTop.Checked = True Then
            ' Top reads from address 384 and Bottom from 640. If neither option is checked, both
            ' values stay 0.
            iTreshead = 0
            iHead = 384
        ElseIf optDigitalFlagBottom.Checked = True Then
            iTreshead = 256
            iHead = 640
        End If

        'Read data From Flag
        sTemp2 = Modbus01H_RTU(g_iStationID, iHead, 256, False)
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount = g_iDisconnectedCount + 1
            ' The counter jumps to g_iDisconnectedLimit only when it reaches exactly 1000.
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
            ' 64 zero characters make 32 bytes, one for each of the 32 grid rows of 8 bits.
            sTemp2 = "0000000000000000000000000000000000000000000000000000000000000000"
        Else
            g_iDisconnectedCount = 0
        End If
        '
        For iByteLen = 1 To Len(sTemp2) / 2
            ' Each two-character pair is one byte, and byte n fills row n-1; for example, iByteLen
            ' 3 takes characters 5 and 6.
            sTemp1 = Mid(sTemp2, (iByteLen - 1) * 2 + 1, 2)
            '
            sTemp1 = HexToBin(sTemp1)
            sTemp1 = Reverse(sTemp1)
            '
            For iCount = 0 To 7
                ' Value cells are the odd columns and label cells the even ones. After the
                ' reversal, character iCount+1 goes to bit column iCount.
                GridDFlag.Rows.Item(iByteLen - 1).Cells(iCount * 2 + 1).Value = Mid(sTemp1, iCount + 1, 1)
                If GridDFlag.Rows.Item(iByteLen - 1).Cells(iCount * 2 + 1).Value = 1 Then
                    GridDFlag.Rows.Item(iByteLen - 1).Cells(iCount * 2 + 1).Style.ForeColor = Color.Red
                Else
                    GridDFlag.Rows.Item(iByteLen - 1).Cells(iCount * 2 + 1).Style.ForeColor = Color.Blue
                End If
                ' Example: iByteLen 3, iCount 5, Bottom gives 16+5+256, which is M277.
                GridDFlag.Rows.Item(iByteLen - 1).Cells(iCount * 2).Value = "M" & CStr(((iByteLen - 1) * 8) + iCount + iTreshead)
            Next iCount
        Next iByteLen
    End Sub

    Private Sub ReadAI()
        Dim sTemp1 As String
        Dim sTemp2 As String
        Dim iCount As Integer

        'Read data from Analog
        sTemp2 = Modbus03H_RTU(g_iStationID, 500, 8, False)
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount = g_iDisconnectedCount + 1
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
            For iCount = 0 To 7
                ' The zeros are appended to whatever text came back, four characters for each of
                ' the 8 registers.
                sTemp2 = sTemp2 & "0000"
            Next iCount
        Else
            g_iDisconnectedCount = 0
        End If
        '
        For iCount = 0 To 7
            ' Register n takes characters 4n+1 to 4n+4; for example, iCount 2 takes characters 9
            ' to 12.
            sTemp1 = Mid(sTemp2, iCount * 4 + 1, 4)
            GridAI.Rows.Item(0).Cells(iCount * 2 + 1).Value = GetHexValue(sTemp1)
        Next iCount
    End Sub

    Private Sub ReadAQ()
        Dim sTemp2 As String
        Dim sTemp1 As String
        Dim iCount As Integer

        'Read data from Analog Q
        sTemp2 = Modbus03H_RTU(g_iStationID, 564, 4, False)
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount = g_iDisconnectedCount + 1
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
            ' Same handling as ReadAI, for 4 registers starting at address 564.
            For iCount = 0 To 3
                sTemp2 = sTemp2 & "0000"
            Next iCount
        Else
            g_iDisconnectedCount = 0
        End If
        '
        For iCount = 0 To 3
            sTemp1 = Mid(sTemp2, iCount * 4 + 1, 4)
            GridAQ.Rows.Item(0).Cells(iCount * 2 + 1).Value = GetHexValue(sTemp1)
        Next iCount
    End Sub

    Private Sub ReadAFlag()
        Dim iTreshead As Integer, iCount As Integer, iCountY As Integer, iHead As Integer, iAddress As Integer
        Dim iCountB As Integer, iCountC As Integer
        Dim sTemp1 As String, sTemp2 As String
        Dim sTemp3 As String = ""

        'Determine head
        If optAnalogFlagTop.Checked = True Then
            iTreshead = 0
            iHead = 596
        ElseIf optAnalogFlagBottom.Checked = True Then
            iTreshead = 256
            iHead = 852
        End If
        '
        iAddress = iHead
        ' Each request asks for 16 registers. The 4×4 loops send 16 requests, covering 256
        ' consecutive registers from the chosen start address.
        iCount = 64 / 4
        For iCountB = 1 To 4
            iHead = iHead + 64
            For iCountC = 1 To 4
                sTemp1 = ""
                ' Waits 10 ms before each request.
                Thread.Sleep(10)
                sTemp1 = Modbus03H_RTU(g_iStationID, iAddress, iCount, False)
                If g_strErrMessage <> "OK" Then
                    g_iDisconnectedCount = g_iDisconnectedCount + 1
                    If g_iDisconnectedCount = 1000 Then
                        g_iDisconnectedCount = g_iDisconnectedLimit
                    End If
                    ' 64 zero characters stand for the 16 registers of one failed request.
                    sTemp1 = "0000000000000000000000000000000000000000000000000000000000000000"
                Else
                    g_iDisconnectedCount = 0
                End If
                '
                iAddress = iAddress + iCount
                sTemp3 = sTemp3 & sTemp1
            Next iCountC
        Next iCountB

        For iCountY = 1 To 32
            ' Each row takes 32 characters, which is 8 registers; row 3, for example, starts at
            ' character 65.
            sTemp1 = Mid(sTemp3, ((iCountY - 1) * 32) + 1, 32)

            For iCount = 0 To 7
                sTemp2 = Mid(sTemp1, iCount * 4 + 1, 4)
                GridAFlag.Rows.Item(iCountY - 1).Cells(iCount * 2 + 1).Value = GetHexValue(sTemp2)
                ' Labels follow the digital pattern with an AM prefix; for example, row 3, column
                ' 0, Top gives AM16.
                GridAFlag.Rows.Item(iCountY - 1).Cells(iCount * 2).Value = "AM" & CStr(((iCountY - 1) * 8) + iCount + iTreshead)
            Next iCount
        Next iCountY
    End Sub

    Private Sub ReadServerInfo()
        'Read Server Module
        m_sModule = Modbus03H_RTU(g_iStationID, 210, 1, False)
        ' m_sModule keeps whatever was returned, even after a failure; no zero text is put in its
        ' place.
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount = g_iDisconnectedCount + 1
            If g_iDisconnectedCount = 1000 Then
                g_iDisconnectedCount = g_iDisconnectedLimit
            End If
        Else
            g_iDisconnectedCount = 0
        End If
    End Sub

    Private Sub optDigitalFlagTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDigitalFlagTop.Click
        ' Clicks are ignored until m_flgLoaded is set. Only the labels change here; the values
        ' change at the next read.
        If m_flgLoaded = False Then Exit Sub
        '
        g_iDigitalHead = 0
        Call RefreshHead(GridDFlag, "M", 0)
    End Sub

    Private Sub optDigitalFlagBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDigitalFlagBottom.Click
        If m_flgLoaded = False Then Exit Sub
        '
        g_iDigitalHead = 256
        Call RefreshHead(GridDFlag, "M", 256)
    End Sub

    Private Sub optAnalogFlagTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAnalogFlagTop.Click
        If m_flgLoaded = False Then Exit Sub
        '
        g_iAnalogHead = 0
        Call RefreshHead(GridAFlag, "AM", 0)
    End Sub

    Private Sub optAnalogFlagBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAnalogFlagBottom.Click
        If m_flgLoaded = False Then Exit Sub
        '
        g_iAnalogHead = 256
        Call RefreshHead(GridAFlag, "AM", 256)
    End Sub

    ''' <summary>
    ''' Rewrites only the even label columns of all 32 rows × 8 columns, using the same numbering as
    ''' ReadDFlag and ReadAFlag.
    ''' </summary>
    Private Sub RefreshHead(ByRef GridPass As DataGridView, ByVal sHead As String, ByVal iHead As Integer)
        Dim iColY As Integer
        Dim iColX As Integer

        For iColY = 1 To 32
            For iColX = 0 To 7
                GridPass.Rows.Item(iColY - 1).Cells(iColX * 2).Value = sHead & CStr(((iColY - 1) * 8) + iColX + iHead)
            Next iColX
        Next iColY
    End Sub
End Class
