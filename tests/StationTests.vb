Imports System.Data.OleDb
Imports WStationPro
Imports WStationPro.My

' The Station view and the alias dialog, against the controller stand-in.
<Collection("Program")>
Public Class StationTests
    Inherits WithController

    ' Connects to the station and opens the Station view on the page given.
    Private Function OpenStation(ByVal main As frmMain, ByVal sStationID As String, ByVal iPage As Integer) As frmStation
        ' Pump(1300) runs only after the page is chosen, so whatever a caller asserts next was
        ' read while that page was showing.
        ConnectTo(sStationID)
        main.MenuItemStation.PerformClick()
        Dim station As frmStation = MyProject.Forms.frmStation
        station.SSTabStation.SelectedIndex = iPage
        Pump(1300)
        Return station
    End Function

    <Fact>
    Public Sub StationShowsAliasesAndItsOwnPoints()
        RunProgram(
            Sub(main)
                ' Station 3: DI from coil 7096, DQ from coil 7304, AI from register 7024, AQ from 7076.
                ConnectTo("3")
                ' Station 3's DI base 7096 maps points 0, 2, 9 and 31 to coils 7096, 7098, 7105
                ' and 7127, so they fall in byte 0 (bits 0 and 2), byte 1 (bit 1) and byte 3 (bit
                ' 7).
                Dim iDI As Integer = 7096
                For Each iPoint As Integer In {0, 2, 9, 31}
                    Modbus05H_RTU(3, iDI + iPoint, "FF")
                Next
                ' DQ point 8 is coil 7312, the lowest bit of the second DQ byte.
                Modbus05H_RTU(3, 7304 + 8, "FF")
                ' AI2 is register 7026, set to 750. The AQ write that follows puts 20 in register
                ' 7079, which is AQ3.
                Modbus06H_RTU(3, 7024 + 2, "750")
                Modbus06H_RTU(3, 7076 + 3, "20")
                ' For station 3, coil 7032 lies below its DI range of 7096 to 7127, so the DI list
                ' asserted later must still be exactly 0, 2, 9 and 31.
                Modbus05H_RTU(3, 7032, "FF")
                ' Aliases go straight into the database rows by index, before the view opens, so
                ' the labels must come from the stored Alias column.
                Call New OleDbCommand("Update DI Set Alias = 'Pump' Where Index = 4", g_cnConnection).ExecuteNonQuery()
                Call New OleDbCommand("Update AQ Set Alias = 'Valve' Where Index = 3", g_cnConnection).ExecuteNonQuery()

                main.MenuItemStation.PerformClick()
                Dim station As frmStation = MyProject.Forms.frmStation
                ' This is checked before any polling. DI4 shows its alias, DI5 has none and falls
                ' back to its default name I5, and AQ3 shows its alias.
                Assert.Equal({"Pump", "I5", "Valve"}, {station.lblDI4.Text, station.lblDI5.Text, station.lblAQ3.Text})
                Assert.True(station.txtAI0.Enabled)

                ' Coils 0-7 are the first byte, lowest coil in its lowest bit; each byte lights its
                ' own 8 points in order (station 1's coil 7032 is not station 3's point).
                Pump(1300)
                Dim arrDI() As Integer = Field(station, "arrDIData")
                ' Of all 32 DI slots, exactly the four coils set above read as 1.
                Assert.Equal({0, 2, 9, 31}, Enumerable.Range(0, 32).Where(Function(i) arrDI(i) = 1))
                station.SSTabStation.SelectedIndex = 1
                Pump(1300)
                Dim arrDQ() As Integer = Field(station, "arrDQBtnData")
                ' Of the 16 DQ slots, only point 8 is lit.
                Assert.Equal({8}, Enumerable.Range(0, 16).Where(Function(i) arrDQ(i) = 1))
                station.SSTabStation.SelectedIndex = 2
                Pump(1300)
                ' AI0 and AI1 were never written and read as 0, and AI2 shows the 750 written to
                ' register 7026.
                Assert.Equal({"0", "0", "750"}, {station.txtAI0.Text, station.txtAI1.Text, station.txtAI2.Text})
                station.SSTabStation.SelectedIndex = 3
                Pump(1300)
                ' AQ0 reads 0, and AQ3 shows the 20 from register 7079.
                Assert.Equal({"0", "20"}, {station.txtAQ0.Text, station.txtAQ3.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub DIClickWritesTheOppositeStateAndRereads()
        RunProgram(
            Sub(main)
                Dim station As frmStation = OpenStation(main, "1", 0)
                ' Station 1's DI base is 7032, so DI3 is coil 7035. The click writes the opposite
                ' of the current state (off, so on) and reading the coil back gives "01".
                station.cmdDI3.PerformClick()
                Assert.Equal("01", Modbus01H_RTU(1, 7032 + 3, 1, False))
                ' The view rereads after writing, so its own array follows the coil.
                Assert.Equal(1, CType(Field(station, "arrDIData"), Integer())(3))

                ' The second click flips the same coil back to off.
                station.cmdDI3.PerformClick()
                Assert.Equal("00", Modbus01H_RTU(1, 7032 + 3, 1, False))
                Assert.Equal(0, CType(Field(station, "arrDIData"), Integer())(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub AIValueGoesOutCappedAt1000()
        RunProgram(
            Sub(main)
                Dim station As frmStation = OpenStation(main, "1", 2)
                ' Enter sends the value as typed up to 1000.
                station.txtAI5.Text = "750"
                ' Chr 13 is Enter. 750 is hex 02EE, read back from register 7013 (AI base 7008
                ' plus 5).
                Raise(station.txtAI5, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.Equal("02EE", Modbus03H_RTU(1, 7008 + 5, 1, False))

                station.txtAI1.Text = "1500"
                Raise(station.txtAI1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                ' 1500 is over the cap, so the box is rewritten to 1000 and 1000 (hex 03E8) is
                ' what goes to register 7009.
                Assert.Equal("1000", station.txtAI1.Text)
                Assert.Equal("03E8", Modbus03H_RTU(1, 7008 + 1, 1, False))

                ' Leaving an edited box caps and sends too.
                station.txtAI7.Text = "4000"
                ' Losing focus after an edit caps 4000 to 1000 and sends it to register 7015.
                ' Polling is still on afterwards.
                Raise(station.txtAI7, "OnLostFocus", EventArgs.Empty)
                Assert.Equal("03E8", Modbus03H_RTU(1, 7008 + 7, 1, False))
                Assert.True(station.TimerPolling.Enabled)

                ' Letters are swallowed.
                Dim key As New KeyPressEventArgs("x"c)
                ' A letter is dropped by setting KeyChar to ChrW(0).
                Raise(station.txtAI0, "OnKeyPress", key)
                Assert.Equal(ChrW(0), key.KeyChar)
            End Sub)
    End Sub

    <Fact>
    Public Sub DQButtonsAndAQBoxesOnlyShowReadOnly()
        RunProgram(
            Sub(main)
                Dim station As frmStation = OpenStation(main, "1", 1)
                ' Station 1's DQ base is 7272. Clicking DQ4 only shows the message, and coil 7276
                ' stays off.
                Assert.Equal("This point is read-only.", AnswerMsgBox("OK", Sub() station.cmdDQ4.PerformClick()))
                Assert.Equal("00", Modbus01H_RTU(1, 7272 + 4, 1, False))
                station.SSTabStation.SelectedIndex = 3
                Dim key As New KeyPressEventArgs("5"c)
                ' A digit typed into an AQ box gets the same message and is swallowed.
                Assert.Equal("This point is read-only.", AnswerMsgBox("OK", Sub() Raise(station.txtAQ2, "OnKeyPress", key)))
                Assert.Equal(ChrW(0), key.KeyChar)
            End Sub)
    End Sub

    ' Double-clicks the label, and in the alias dialog types sAlias and clicks Update, then Exit.
    Private Sub Rename(ByVal label As Label, ByVal sAlias As String)
        ' OnModal takes two actions: the first runs against the dialog once it is shown, and the
        ' second opens it. Update is clicked before Exit, so the dialog has no unsaved edit when
        ' it closes.
        OnModal("frmUpdateDB",
            Sub(dialog)
                Dim update As frmUpdateDB = dialog
                update.txtAlias.Text = sAlias
                update.cmdUpdate.PerformClick()
                update.cmdExit.PerformClick()
            End Sub,
            Sub() Raise(label, "OnDoubleClick", EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub AliasDialogRenamesThePoint()
        RunProgram(
            Sub(main)
                Dim station As frmStation = OpenStation(main, "1", 0)
                ' Surrounding spaces are trimmed, so " Pump " is stored as "Pump". After the
                ' dialog closes, the main form is enabled again.
                Rename(station.lblDI3, " Pump ")
                Assert.Equal("Pump", station.lblDI3.Text)
                Assert.True(main.Enabled)
                Rename(station.lblDI3, "")
                Rename(station.lblDQ2, "")
                Rename(station.lblAI1, "")
                Rename(station.lblAQ0, "")
                ' An empty alias brings back the default name: "I" or "Q" plus the index for
                ' digital points, and "AI" or "AQ" plus the index for analog ones.
                Assert.Equal({"I3", "Q2", "AI1", "AQ0"}, {station.lblDI3.Text, station.lblDQ2.Text, station.lblAI1.Text, station.lblAQ0.Text})
                Rename(station.lblAQ1, "Valve")

                ' The aliases are stored: a new Station view shows them.
                main.MenuItemConnect.PerformClick()
                main.MenuItemStation.PerformClick()
                station = MyProject.Forms.frmStation
                Assert.Equal({"I3", "AI1", "Valve"}, {station.lblDI3.Text, station.lblAI1.Text, station.lblAQ1.Text})

                ' Exit or Esc with an unsaved edit asks first; No keeps the dialog.
                Dim sQuestion As String = Nothing
                OnModal("frmUpdateDB",
                    Sub(dialog)
                        Dim update As frmUpdateDB = dialog
                        update.txtAlias.Text = "Heater"
                        ' Exit with an unsaved edit asks first. Answering No leaves the dialog
                        ' open.
                        sQuestion = AnswerMsgBox("No", Sub() update.cmdExit.PerformClick())
                        Assert.False(update.IsDisposed)
                        ' Chr 27 is Esc. It asks the same question, and Yes closes the dialog.
                        Assert.Equal("Are you sure you want to exit?", AnswerMsgBox("Yes", Sub() Raise(update, "OnKeyPress", New KeyPressEventArgs(ChrW(27)))))
                    End Sub,
                    Sub() Raise(station.lblDQ5, "OnDoubleClick", EventArgs.Empty))
                Assert.Equal("Are you sure you want to exit?", sQuestion)
                ' "Heater" was never saved with Update, so DQ5 keeps its default name.
                Assert.Equal("Q5", station.lblDQ5.Text)
            End Sub)
    End Sub

End Class
