' Shows a server's digital inputs, outputs and flags, its analog inputs, outputs and flags, and
' its identity, on two levels of tabs, and refreshes whichever page is visible. The load handler
' restores the last selected tabs from shared global page names, sizes the tab controls, and fills
' every grid with labels and zero values. The tab handlers write the chosen tab page names back
' into those globals and rebuild the caption. The polling timer reads the same globals on each
' tick, so only the visible page is read. ReadDI and ReadDQ read bits through Modbus01H_RTU and
' paint each cell red for 1 and blue otherwise.
Partial Public Class frmServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads. Tab selection comes first, then grid filling, then the polling
    ''' takeover, then SetLang.
    ''' </summary>
    Private Sub frmServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer, j As Integer, k As Integer, m As Integer, n As Integer, p As Integer, q As Integer, r As Integer, s As Integer

        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized

        ' Restores the tabs that were open last time from the shared page names. If a name matches
        ' none of the listed pages, that selection and the caption stay as they were.
        If g_sServerPage = "TabDigital" Then
            SSTabServer.SelectedIndex = 0
            If g_sServerPageDigital = "TabDI" Then
                SSTabDigital.SelectedIndex = 0
                Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sInput
            ElseIf g_sServerPageDigital = "TabDQ" Then
                SSTabDigital.SelectedIndex = 1
                Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sOutput
            ElseIf g_sServerPageDigital = "TabDFlag" Then
                SSTabDigital.SelectedIndex = 2
                Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sFlag
            End If
        ElseIf g_sServerPage = "TabAnalog" Then
            SSTabServer.SelectedIndex = 1
            If g_sServerPageAnalog = "TabAI" Then
                SSTabAnalog.SelectedIndex = 0
                Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sInput
            ElseIf g_sServerPageAnalog = "TabAQ" Then
                SSTabAnalog.SelectedIndex = 1
                Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sOutput
            ElseIf g_sServerPageAnalog = "TabAFlag" Then
                SSTabAnalog.SelectedIndex = 2
                Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sFlag
            End If
        ElseIf g_sServerPage = "TabInfo" Then
            SSTabServer.SelectedIndex = 2
            Me.Text = g_sServer + " - " + g_sInformation
        End If

        ' A head value of 0 checks the Top option and any other value checks Bottom. The same
        ' value also shifts the flag labels below.
        If g_iDigitalHead = 0 Then optDigitalFlagTop.Checked = True Else optDigitalFlagBottom.Checked = True
        If g_iAnalogHead = 0 Then optAnalogFlagTop.Checked = True Else optAnalogFlagBottom.Checked = True

        ' Sizes follow the form's size. For a form 600 high, SSTabServer is 558 high and the inner
        ' digital and analog tabs are 522.
        SSTabServer.Left = 6
        SSTabServer.Top = 6
        SSTabServer.Height = Me.Height - 42
        SSTabServer.Width = Me.Width - 17

        SSTabDigital.Left = 6
        SSTabDigital.Top = 6
        SSTabDigital.Height = SSTabServer.Height - 36
        SSTabDigital.Width = SSTabServer.Width - 20

        SSTabAnalog.Left = 6
        SSTabAnalog.Top = 6
        SSTabAnalog.Height = SSTabServer.Height - 36
        SSTabAnalog.Width = SSTabServer.Width - 20

        ' Each grid uses column pairs: the even column holds the label and the next odd column
        ' holds the value. Row i-1, bit j gets label I(8*(i-1)+j), so row 2, pair 3 is I11. Four
        ' rows give I0 to I31, one row per byte of the 32 bits ReadDI requests.
        With GridDI
            .RowCount = 4
            For i = 1 To 4 Step 1
                For j = 0 To 7 Step 1
                    .Rows(i - 1).Cells(j * 2 + 1).Value = 0
                    .Rows(i - 1).Cells(j * 2 + 1).Style.ForeColor = Color.Blue
                    .Rows(i - 1).Cells(j * 2 + 1).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Rows(i - 1).Cells(j * 2).Value = "I" & (i - 1) * 8 + j
                Next j
            Next i
        End With

        ' Two rows give Q0 to Q15, one row per byte of the 16 bits ReadDQ requests.
        With GridDQ
            .RowCount = 2
            For m = 1 To 2 Step 1
                For n = 0 To 7 Step 1
                    .Rows(m - 1).Cells(n * 2 + 1).Value = 0
                    .Rows(m - 1).Cells(n * 2 + 1).Style.ForeColor = Color.Blue
                    .Rows(m - 1).Cells(n * 2 + 1).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Rows(m - 1).Cells(n * 2).Value = "Q" & (m - 1) * 8 + n
                Next n
            Next m
        End With

        With GridDFlag
            .RowCount = 32
            For p = 1 To 32 Step 1
                For q = 0 To 7 Step 1
                    .Rows(p - 1).Cells(q * 2 + 1).Value = 0
                    .Rows(p - 1).Cells(q * 2 + 1).Style.ForeColor = Color.Blue
                    .Rows(p - 1).Cells(q * 2 + 1).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ' The flag number is offset by g_iDigitalHead. With a head of 1, row 2, pair 0
                    ' reads M9, and 32 rows cover 256 flags.
                    .Rows(p - 1).Cells(q * 2).Value = "M" & (p - 1) * 8 + q + g_iDigitalHead
                Next q
            Next p
        End With

        ' The analog input and output grids set no ForeColor, so their values keep the grid's
        ' default color.
        With GridAI
            .RowCount = 1
            For r = 0 To 7 Step 1
                .Rows(0).Cells(r * 2 + 1).Value = 0
                .Rows(0).Cells(r * 2 + 1).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Rows(0).Cells(r * 2).Value = "AI" & r
            Next r
        End With

        With GridAQ
            .RowCount = 1
            For s = 0 To 3 Step 1
                .Rows(0).Cells(s * 2 + 1).Value = 0
                .Rows(0).Cells(s * 2 + 1).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Rows(0).Cells(s * 2).Value = "AQ" & s
            Next s
        End With

        With GridAFlag
            .RowCount = 32
            ' The variable j is reused here; its digital-input loop finished earlier.
            For j = 1 To 32 Step 1
                For k = 0 To 7 Step 1
                    .Rows(j - 1).Cells(k * 2 + 1).Value = 0
                    .Rows(j - 1).Cells(k * 2 + 1).Style.ForeColor = Color.Blue
                    .Rows(j - 1).Cells(k * 2 + 1).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Rows(j - 1).Cells(k * 2).Value = "AM" & (j - 1) * 8 + k + g_iAnalogHead
                Next k
            Next j
        End With

        ' Only when UDP is connected does this form turn off the polling timers of frmMain and
        ' frmStation and start its own, so a single form polls. Otherwise TimerPolling keeps
        ' whatever state it already has.
        If g_isUdpConnected Then
            frmMain.TimerPolling.Enabled = False
            frmStation.TimerPolling.Enabled = False
            TimerPolling.Enabled = True
        End If

        lblType.Text = g_strServerType
        lblVersion.Text = g_strServerVer
        lblSerialNumber.Text = g_strServerSN

        m_flgLoaded = True

        ' Captions and fonts are applied last, after the grids and timer are set up.
        SetLang()
    End Sub

    ''' <summary>
    ''' Applies the language texts to the tab captions, group box and titles. It returns without
    ''' changing anything while g_flgLoadOK is False.
    ''' </summary>
    Private Sub SetLang()
        If g_flgLoadOK = False Then
            Exit Sub
        End If

        TabDigital.Text = "  " + g_sDigital + "  "
        TabAnalog.Text = "  " + g_sAnalog + "  "
        TabInfo.Text = "  " + g_sInformation + "  "

        TabDI.Text = "  " + g_sInput + "  "
        TabDQ.Text = "  " + g_sOutput + "  "
        TabDFlag.Text = "  " + g_sFlag + "  "
        TabAI.Text = "  " + g_sInput + "  "
        TabAQ.Text = "  " + g_sOutput + "  "
        TabAFlag.Text = "  " + g_sFlag + "  "

        GroupBox1.Text = " " + LoadLangString("0056") + " "
        lblTitle1.Text = LoadLangString("0057")
        lblTitle2.Text = LoadLangString("0058")
        lblTitle3.Text = LoadLangString("0059")

        ' The "Eng" language uses 9-point Courier New; every other language uses 9-point Arial.
        If frmMain.f_sLanguage = "Eng" Then
            GroupBox1.Font = New System.Drawing.Font("Courier New", 9.0!)
            lblTitle1.Font = New System.Drawing.Font("Courier New", 9!)
            lblTitle2.Font = New System.Drawing.Font("Courier New", 9!)
            lblTitle3.Font = New System.Drawing.Font("Courier New", 9!)
        Else
            GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!)
            lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!)
            lblTitle2.Font = New System.Drawing.Font("Arial", 9.0!)
            lblTitle3.Font = New System.Drawing.Font("Arial", 9.0!)
        End If
    End Sub

    ''' <summary>
    ''' Runs when the top-level tab changes. It records the new page and rebuilds the caption, using
    ''' the sub-tab name remembered from earlier for the digital or analog page.
    ''' </summary>
    Private Sub SSTabServer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabServer.SelectedIndexChanged
        ' The sender is typed Object, so TabPages and SelectedIndex are resolved at run time. The
        ' stored page name is what TimerPolling_Tick later uses to decide what to read.
        g_sServerPage = sender.TabPages(sender.SelectedIndex).Name

        If g_sServerPage = "TabDigital" Then
            If g_sServerPageDigital = "TabDI" Then
                Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sInput
            ElseIf g_sServerPageDigital = "TabDQ" Then
                Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sOutput
            ElseIf g_sServerPageDigital = "TabDFlag" Then
                Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sFlag
            End If
        ElseIf g_sServerPage = "TabAnalog" Then
            If g_sServerPageAnalog = "TabAI" Then
                Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sInput
            ElseIf g_sServerPageAnalog = "TabAQ" Then
                Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sOutput
            ElseIf g_sServerPageAnalog = "TabAFlag" Then
                Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sFlag
            End If
        ElseIf g_sServerPage = "TabInfo" Then
            Me.Text = g_sServer + " - " + g_sInformation
        End If
    End Sub

    Private Sub SSTabDigital_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabDigital.SelectedIndexChanged
        ' Records the digital sub-page so that the timer polls the matching grid.
        g_sServerPageDigital = sender.TabPages(sender.SelectedIndex).Name

        If g_sServerPageDigital = "TabDI" Then
            Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sInput
        ElseIf g_sServerPageDigital = "TabDQ" Then
            Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sOutput
        ElseIf g_sServerPageDigital = "TabDFlag" Then
            Me.Text = g_sServer + " - " + g_sDigital + " - " + g_sFlag
        End If
    End Sub

    Private Sub SSTabAnalog_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabAnalog.SelectedIndexChanged
        ' Records the analog sub-page so that the timer polls the matching grid.
        g_sServerPageAnalog = sender.TabPages(sender.SelectedIndex).Name

        If g_sServerPageAnalog = "TabAI" Then
            Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sInput
        ElseIf g_sServerPageAnalog = "TabAQ" Then
            Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sOutput
        ElseIf g_sServerPageAnalog = "TabAFlag" Then
            Me.Text = g_sServer + " - " + g_sAnalog + " - " + g_sFlag
        End If
    End Sub

    ''' <summary>
    ''' Chooses one read routine per tick from the two stored page names. An unmatched name means
    ''' nothing is read on that tick.
    ''' </summary>
    Private Sub TimerPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPolling.Tick
        If g_sServerPage = "TabDigital" Then
            If g_sServerPageDigital = "TabDI" Then
                ReadDI()
            ElseIf g_sServerPageDigital = "TabDQ" Then
                ReadDQ()
            ElseIf g_sServerPageDigital = "TabDFlag" Then
                ReadDFlag()
            End If
        ElseIf g_sServerPage = "TabAnalog" Then
            If g_sServerPageAnalog = "TabAI" Then
                ReadAI()
            ElseIf g_sServerPageAnalog = "TabAQ" Then
                ReadAQ()
            ElseIf g_sServerPageAnalog = "TabAFlag" Then
                ReadAFlag()
            End If
        ElseIf g_sServerPage = "TabInfo" Then
            ReadServerInfo()
        End If
    End Sub

    Private Sub ReadDI()
        Dim i As Double, k1 As Integer, f1 As Double, str As String, strResponse As String
        Dim f2 As Double

        ' Requests 32 bits from address 0 of the current station. The response is read as a hex
        ' string with two characters per byte.
        strResponse = Modbus01H_RTU(g_iStationID, 0, 32, False)

        ' On any error the disconnect counter is incremented, and on reaching 1000 it is replaced
        ' by g_iDisconnectedLimit. The response is swapped for "00000000", four zero bytes, so all
        ' cells show 0 in blue. A successful read resets the counter.
        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then g_iDisconnectedCount = g_iDisconnectedLimit
            strResponse = "00000000"
        Else
            g_iDisconnectedCount = 0
        End If

        f1 = 1
        ' This is the number of bytes, one per grid row; the fallback gives 4.
        f2 = Len(strResponse) / 2
        For i = f1 To f2 Step 1
            str = Mid(strResponse, (i - 1) * 2 + 1, 2)
            ' Each two-character byte is turned into a binary string and then reversed. Character
            ' k1+1 of the result goes into pair k1, so if HexToBin("01") gave "00000001", the
            ' reversal puts the 1 under I0 of that row.
            str = HexToBin(str)
            str = Reverse(str)
            'Calculate Flag Bit
            For k1 = 0 To 7 Step 1
                With GridDI
                    .Rows(i - 1).Cells(k1 * 2 + 1).Value = Mid(str, k1 + 1, 1)
                    ' The cell holds a one-character string, and VB converts it for this
                    ' comparison: "1" turns the cell red and anything else blue.
                    If .Rows(i - 1).Cells(k1 * 2 + 1).Value = 1 Then
                        .Rows(i - 1).Cells(k1 * 2 + 1).Style.ForeColor = Color.Red
                    Else
                        .Rows(i - 1).Cells(k1 * 2 + 1).Style.ForeColor = Color.Blue
                    End If
                End With
            Next
        Next

    End Sub
    ''' <summary>
    ''' Works the same way as ReadDI, but reads 16 bits starting at address 256 into GridDQ.
    ''' </summary>
    Private Sub ReadDQ()
        Dim i As Double, k1 As Integer, f1 As Double, str As String, strResponse As String
        Dim f2 As Double

        strResponse = Modbus01H_RTU(g_iStationID, 256, 16, False)

        If g_strErrMessage <> "OK" Then
            g_iDisconnectedCount += 1
            If g_iDisconnectedCount = 1000 Then g_iDisconnectedCount = g_iDisconnectedLimit
            ' The fallback is two zero bytes, one for each GridDQ row.
            strResponse = "0000"
        Else
            g_iDisconnectedCount = 0
        End If

        f1 = 1
        ' This gives 2 bytes for a 16-bit reply. Each byte fills one row of eight outputs.
        f2 = Len(strResponse) / 2
        For i = f1 To f2 Step 1
            str = Mid(strResponse, (i - 1) * 2 + 1, 2)
            str = HexToBin(str)
            str = Reverse(str)
            'Calculate Flag Bit
            For k1 = 0 To 7 Step 1
                With GridDQ
                    .Rows(i - 1).Cells(k1 * 2 + 1).Value = Mid(str, k1 + 1, 1)
                    If .Rows(i - 1).Cells(k1 * 2 + 1).Value = 1 Then
                        .Rows(i - 1).Cells(k1 * 2 + 1).Style.ForeColor = Color.Red
                    Else
                        .Rows(i - 1).Cells(k1 * 2 + 1).Style.ForeColor = Color.Blue
                    End If
                End With
            Next
        Next

    End Sub
End Class
