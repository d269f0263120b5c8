Imports WStationPro
Imports WStationPro.My

' The Server view and the Misc view, against the controller stand-in.
<Collection("Program")>
Public Class ServerMiscTests
    Inherits WithController

    ' The value cell beside the label sLabel in a Server grid.
    Private Function Cell(ByVal grid As DataGridView, ByVal sLabel As String) As Object
        ' Each row holds eight label/value pairs, labels in the even columns 0 to 14 and each
        ' value in the column after; with 32 rows a flag grid has 256 labels, M255 at row 31,
        ' column 14 (31 × 8 + 7). An unknown label throws, so a misspelt one fails loudly.
        For Each row As DataGridViewRow In grid.Rows
            For iColumn As Integer = 0 To 14 Step 2
                If CStr(row.Cells(iColumn).Value) = sLabel Then Return row.Cells(iColumn + 1).Value
            Next
        Next
        Throw New ArgumentException("no cell " & sLabel)
    End Function

    <Fact>
    Public Sub ServerPagesShowTheirCoilsAndRegisters()
        RunProgram(
            Sub(main)
                ConnectTo("1")
                ' Coils: inputs from 0, outputs from 256, top flags from 384, bottom flags from
                ' 640; registers: AI from 500, AQ from 564, top analog flags from 596, bottom from
                ' 852, so 852 + 255 is AM511. Each write is read back through the matching grid.
                Modbus05H_RTU(1, 3, "FF")
                Modbus05H_RTU(1, 256 + 15, "FF")
                Modbus05H_RTU(1, 384 + 10, "FF")
                Modbus05H_RTU(1, 640 + 7, "FF")
                Modbus06H_RTU(1, 500 + 1, "123")
                Modbus06H_RTU(1, 564 + 3, "45")
                Modbus06H_RTU(1, 596 + 8, "77")
                Modbus06H_RTU(1, 852 + 255, "99")

                main.MenuItemServer.PerformClick()
                Dim server As frmServer = MyProject.Forms.frmServer
                Pump(1300)
                Assert.Equal({"0", "1", "0"}, {Cell(server.GridDI, "I2"), Cell(server.GridDI, "I3"), Cell(server.GridDI, "I31")})
                ' Column 7 of row 0 is the value of the fourth pair, I3, the coil set above; a set
                ' coil is drawn red.
                Assert.Equal(Color.Red, server.GridDI.Rows(0).Cells(7).Style.ForeColor)

                ' Only the page shown is polled.
                Modbus05H_RTU(1, 3, "00")
                server.SSTabDigital.SelectedIndex = 1
                Pump(1300)
                Assert.Equal("1", Cell(server.GridDQ, "Q15"))
                ' Still 1, though coil 3 was cleared above, since the DI page is not shown.
                Assert.Equal("1", Cell(server.GridDI, "I3"))

                ' Flags: Top is M0-M255 from coil 384, Bottom M256-M511 from coil 640.
                server.SSTabDigital.SelectedIndex = 2
                Pump(1300)
                ' M7 stays 0 because coil 640 + 7 belongs to the bottom half, as M263.
                Assert.Equal({"1", "0"}, {Cell(server.GridDFlag, "M10"), Cell(server.GridDFlag, "M7")})
                ' The labels change at once, without a poll; the values change only after the next
                ' pump.
                server.optDigitalFlagBottom.PerformClick()
                Assert.Equal("M256", server.GridDFlag.Rows(0).Cells(0).Value)
                Assert.Equal("M511", server.GridDFlag.Rows(31).Cells(14).Value)
                Pump(1300)
                ' M266 is 0: coil 384 + 10 sets M10 only, not the same offset in the bottom half.
                Assert.Equal({"1", "0"}, {Cell(server.GridDFlag, "M263"), Cell(server.GridDFlag, "M266")})

                server.SSTabServer.SelectedIndex = 1
                Pump(1300)
                ' Analog cells hold numbers, not the strings the digital cells hold, so the
                ' expected values are Integers.
                Assert.Equal({0, 123}, {Cell(server.GridAI, "AI0"), Cell(server.GridAI, "AI1")})
                server.SSTabAnalog.SelectedIndex = 1
                Pump(1300)
                Assert.Equal(45, Cell(server.GridAQ, "AQ3"))
                server.SSTabAnalog.SelectedIndex = 2
                Pump(1300)
                Assert.Equal(77, Cell(server.GridAFlag, "AM8"))
                server.optAnalogFlagBottom.PerformClick()
                Pump(1300)
                ' AM264 stays 0, so register 596 + 8 does not show in the bottom half.
                Assert.Equal({0, 99}, {Cell(server.GridAFlag, "AM264"), Cell(server.GridAFlag, "AM511")})

                ' The Information tab needs no pump: it shows the strings read at connect.
                server.SSTabServer.SelectedIndex = 2
                Assert.Equal("Server - Information", server.Text)
                Assert.Equal("5188.0000", server.lblType.Text)
            End Sub)
    End Sub

    ' The controller's clock as year, month, day, hour, minute (registers 301-305).
    Private Function ControllerClock() As Integer()
        ' The answer is a hex string, four digits per register, so field i is Mid(i × 4 + 1, 4);
        ' 07EE becomes 2030.
        Dim sClock As String = Modbus03H_RTU(1, 301, 5, False)
        Return Enumerable.Range(0, 5).Select(Function(i) GetHexValue(Mid(sClock, i * 4 + 1, 4))).ToArray()
    End Function

    ' Picks sText from a list as Mono's list does: DropDown, the selection (TextChanged), DropDownClosed.
    Private Sub Pick(ByVal list As ComboBox, ByVal sText As String)
        ' Raise calls the protected On methods by reflection, so the list's handlers run in the
        ' order DropDown, TextChanged, DropDownClosed.
        Raise(list, "OnDropDown", EventArgs.Empty)
        list.Text = sText
        Raise(list, "OnDropDownClosed", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub MiscRTCShowsUpdatesAndSyncsTheControllerClock()
        RunProgram(
            Sub(main)
                ConnectTo("1")
                ' 07EE hex is 2030, 000C is 12, 000F is 15, 000A is 10 and 0014 is 20, the fields
                ' the view shows below.
                ModbusDCH5188_RTU(1, 301, 7, "0001" & "07EE" & "000C" & "000F" & "000A" & "0014" & "001E")
                main.MenuItemMisc.PerformClick()
                Dim misc As frmMisc = MyProject.Forms.frmMisc
                Assert.Equal({"2030", "12", "15", "10", "20"},
                             {misc.cboControllerRTCYear.Text, misc.cboControllerRTCMonth.Text, misc.cboControllerRTCDay.Text, misc.txtControllerRTCHour.Text, misc.txtControllerRTCMin.Text})
                ' Relies on implicit String to Integer conversion.
                Dim iSecond As Integer = misc.txtControllerRTCSec.Text
                ' Down at the last month changes nothing: the clock goes on refreshing.
                Raise(misc.cboControllerRTCMonth, "OnKeyDown", New KeyEventArgs(Keys.Down))
                ' After 2.2 s the seconds have moved and Update is still off, so the key press did
                ' not count as an edit.
                Pump(2200)
                Assert.NotEqual(iSecond, CInt(misc.txtControllerRTCSec.Text))
                Assert.False(misc.cmdControllerUpdateRTC.Enabled)

                ' Choosing a year is an edit: Restore reads the clock back.
                Pick(misc.cboControllerRTCYear, "2031")
                Assert.True(misc.cmdControllerRestoreRTC.Enabled)
                ' Restore answers with a message box whose text is OK before the year is read
                ' back.
                Assert.Equal("OK", AnswerMsgBox("OK", Sub() misc.cmdControllerRestoreRTC.PerformClick()))
                Assert.Equal("2030", misc.cboControllerRTCYear.Text)

                ' Update writes the fields picked from the lists, as Mono's list raises its events,
                ' past a clock read; a day the month does not have is refused.
                Pick(misc.cboControllerRTCYear, "2033")
                Pick(misc.cboControllerRTCMonth, "2")
                Pick(misc.cboControllerRTCDay, "30")
                ' A clock refresh falls within these 1.2 s; the picked fields must survive it.
                Pump(1200)
                Assert.Equal({"2033", "2", "30"}, {misc.cboControllerRTCYear.Text, misc.cboControllerRTCMonth.Text, misc.cboControllerRTCDay.Text})
                ' The refusal quotes the date with the current seconds and two spaces before "is
                ' not", and the controller clock keeps its old value.
                Assert.Equal("""February 30, 2033 10:20:" & misc.txtControllerRTCSec.Text & """  is not a valid date", AnswerMsgBox("OK", Sub() misc.cmdControllerUpdateRTC.PerformClick()))
                Assert.Equal({2030, 12, 15, 10, 20}, ControllerClock())
                Pick(misc.cboControllerRTCDay, "28")
                ' A time that is no time, such as pasted letters, is refused too.
                misc.txtControllerRTCHour.Text = "ab"
                Assert.Equal("""February 28, 2033 ab:20:" & misc.txtControllerRTCSec.Text & """  is not a valid date", AnswerMsgBox("OK", Sub() misc.cmdControllerUpdateRTC.PerformClick()))
                Assert.Equal({2030, 12, 15, 10, 20}, ControllerClock())
                misc.txtControllerRTCHour.Text = "10"
                ' With every field valid the write goes through, and Update is disabled again.
                Assert.Equal("OK", AnswerMsgBox("OK", Sub() misc.cmdControllerUpdateRTC.PerformClick()))
                Assert.Equal({2033, 2, 28, 10, 20}, ControllerClock())
                Assert.False(misc.cmdControllerUpdateRTC.Enabled)

                ' Sync writes the PC's clock.
                Assert.Equal("OK", AnswerMsgBox("OK", Sub() misc.cmdControllerSyncRTC.PerformClick()))
                ' Minutes are left out, as they may turn between the sync and the read back.
                Assert.Equal({Now.Year, Now.Month, Now.Day, Now.Hour}, ControllerClock().Take(4))
            End Sub)
    End Sub

    <Fact>
    Public Sub MiscAliasEditsReachTheStationView()
        RunProgram(
            Sub(main)
                ConnectTo("1")
                main.MenuItemMisc.PerformClick()
                Dim misc As frmMisc = MyProject.Forms.frmMisc
                misc.SSTabMisc.SelectedIndex = 1
                Assert.Equal("I4", misc.txtDI4.Text)
                ' Connected, the alias boxes are editable; offline they are read-only, as
                ' StartTests shows.
                Assert.False(misc.txtDI4.ReadOnly)

                misc.txtDI4.Text = " Motor "
                Raise(misc.txtDI4, "OnLostFocus", EventArgs.Empty)
                ' Losing focus trims the alias; a blank one falls back to the default name, as AQ2
                ' shows.
                Assert.Equal("Motor", misc.txtDI4.Text)
                misc.txtAQ2.Text = "   "
                Raise(misc.txtAQ2, "OnLostFocus", EventArgs.Empty)
                Assert.Equal("AQ2", misc.txtAQ2.Text)
                misc.txtDQ7.Text = "Lamp"
                Raise(misc.txtDQ7, "OnLostFocus", EventArgs.Empty)

                main.MenuItemStation.PerformClick()
                Dim station As frmStation = MyProject.Forms.frmStation
                ' The Station view, opened after Misc is gone, shows the edited aliases, so they
                ' outlive the Misc view.
                Assert.Equal({"Motor", "Lamp", "AQ2"}, {station.lblDI4.Text, station.lblDQ7.Text, station.lblAQ2.Text})
            End Sub)
    End Sub

End Class
