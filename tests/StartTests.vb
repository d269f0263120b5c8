Imports WStationPro
Imports WStationPro.My

' The program started without a controller.
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMenusStationAndConnectView()
        RunProgram(
            Sub(main)
                ' With the files copied fresh from pristine, the program starts at station 1 with
                ' English menu texts.
                Assert.Equal("Station ID = 1", main.Status1.Text)
                Assert.Equal({"Connect", "Station", "Server", "Language", "Misc"},
                             {main.MenuItemConnect.Text, main.MenuItemStation.Text, main.MenuItemServer.Text, main.MenuItemLanguage.Text, main.MenuItemMisc.Text})
                Dim connect As frmConnect = MyProject.Forms.frmConnect
                ' Load opens the Connect view as a maximized child of the main window.
                Assert.True(connect.Visible)
                Assert.Same(main, connect.MdiParent)
                Assert.Equal(FormWindowState.Maximized, connect.WindowState)
            End Sub)
    End Sub

    <Fact>
    Public Sub LanguageChoiceIsStoredAndShownFromTheNextStart()
        RunProgram(
            Sub(main)
                ' The language already checked writes nothing and asks nothing.
                Assert.Null(AnswerMsgBox("OK", Sub() main.MenuItemEng.PerformClick()))

                Assert.Equal("The new language is used from the next start of the program.",
                             AnswerMsgBox("OK", Sub() main.MenuItemCHS.PerformClick()))
                ' The check moves at once, but the menu texts stay English until the next start.
                Assert.Equal({False, True, False}, {main.MenuItemEng.Checked, main.MenuItemCHS.Checked, main.MenuItemCHT.Checked})
                Assert.Equal("Connect", main.MenuItemConnect.Text)

                StopProgram()
                ' The check and the Chinese texts, in the menus, the status bar and the Connect
                ' view, appear only after the restart.
                main = StartMain()
                Assert.True(main.MenuItemCHS.Checked)
                Assert.Equal({"连接", "站点", "服务器", "语言", "其他"},
                             {main.MenuItemConnect.Text, main.MenuItemStation.Text, main.MenuItemServer.Text, main.MenuItemLanguage.Text, main.MenuItemMisc.Text})
                Assert.Equal("站号 = 1", main.Status1.Text)
                Assert.Equal("刷新", MyProject.Forms.frmConnect.cmdRefresh.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnectViewListsAdaptersAndPicksTheStationID()
        RunProgram(
            Sub(main)
                Dim connect As frmConnect = MyProject.Forms.frmConnect
                Assert.Contains("lo", connect.cboAdapter.Items.Cast(Of String))
                connect.cboAdapter.Text = "lo"
                Assert.Equal("127.0.0.1", connect.lblIP.Text)

                ' Refresh reports through a message box whose text is OK and leaves an adapter
                ' chosen.
                Assert.Equal("OK", AnswerMsgBox("OK", Sub() connect.cmdRefresh.PerformClick()))
                Assert.NotEqual("", connect.cboAdapter.Text)

                ' Seven station IDs are offered; picking one updates the main status bar at once,
                ' before any connect.
                Assert.Equal(7, connect.cboID.Items.Count)
                connect.cboID.SelectedItem = "3"
                Assert.Equal("Station ID = 3", main.Status1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MenusSwitchViewsOffline()
        RunProgram(
            Sub(main)
                Dim connect As frmConnect = MyProject.Forms.frmConnect
                main.MenuItemStation.PerformClick()
                Dim station As frmStation = MyProject.Forms.frmStation
                ' The Connect view is hidden, not disposed: the same instance comes back at the
                ' end.
                Assert.False(connect.Visible)
                Assert.Same(station, g_frmActiveForm)
                Assert.Equal({"I0", "I31", "Q15", "AI7", "AQ3"}, {station.lblDI0.Text, station.lblDI31.Text, station.lblDQ15.Text, station.lblAI7.Text, station.lblAQ3.Text})
                ' Offline, the analog value boxes are disabled.
                Assert.False(station.txtAI0.Enabled)
                Assert.False(station.txtAQ3.Enabled)

                main.MenuItemServer.PerformClick()
                Dim server As frmServer = MyProject.Forms.frmServer
                ' The Station, Server and Misc views are each disposed when the next view opens,
                ' and g_frmActiveForm follows the view shown.
                Assert.True(station.IsDisposed)
                ' Eight labels per row: Q15 at row 1, column 14 is 8 + 7, and AQ3 at row 0, column
                ' 6 is the fourth pair.
                Assert.Equal({"I0", "Q15", "M255", "AI7", "AQ3", "AM0"},
                             {server.GridDI.Rows(0).Cells(0).Value, server.GridDQ.Rows(1).Cells(14).Value, server.GridDFlag.Rows(31).Cells(14).Value,
                              server.GridAI.Rows(0).Cells(14).Value, server.GridAQ.Rows(0).Cells(6).Value, server.GridAFlag.Rows(0).Cells(0).Value})

                main.MenuItemMisc.PerformClick()
                Dim misc As frmMisc = MyProject.Forms.frmMisc
                Assert.True(server.IsDisposed)
                ' Offline the clock fields are empty and locked, Sync is off and the aliases are
                ' read-only.
                Assert.Equal("", misc.cboControllerRTCYear.Text)
                Assert.False(misc.txtControllerRTCHour.Enabled)
                Assert.False(misc.cmdControllerSyncRTC.Enabled)
                Assert.True(misc.txtDI0.ReadOnly)
                misc.SSTabMisc.SelectedIndex = 2
                Assert.Equal("Misc - About", misc.Text)
                Assert.Equal("1.0.5", misc.lblObvirexVersion.Text)

                main.MenuItemConnect.PerformClick()
                Assert.True(misc.IsDisposed)
                Assert.True(connect.Visible)
                Assert.Same(connect, g_frmActiveForm)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoToTheExitQuestionKeepsTheProgram()
        RunProgram(
            Sub(main)
                ' Both the Exit button and closing the main window ask the same question; No
                ' leaves the window shown and undisposed.
                Assert.Equal("Are you sure you want to exit?", AnswerMsgBox("No", Sub() MyProject.Forms.frmConnect.cmdExit.PerformClick()))
                Assert.Equal("Are you sure you want to exit?", AnswerMsgBox("No", Sub() main.Close()))
                Assert.True(main.Visible)
                Assert.False(main.IsDisposed)
            End Sub)
    End Sub

End Class
