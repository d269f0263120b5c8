Imports WStationPro
Imports WStationPro.My

' Connect, disconnect and the lamp, against the controller stand-in.
<Collection("Program")>
Public Class ConnectTests
    Inherits WithController

    <Fact>
    Public Sub ConnectReadsTheServerAndStoresTheStationID()
        RunProgram(
            Sub(main)
                Dim connect As frmConnect = MyProject.Forms.frmConnect
                Assert.Null(ConnectTo("3"))
                Assert.Equal("Disconnect", connect.cmdConnect.Text)
                Assert.False(connect.cboAdapter.Enabled)
                Assert.False(connect.cboID.Enabled)
                Assert.True(main.TimerPolling.Enabled)
                ' The server type, version and serial number are in the globals as soon as the
                ' connect returns; the Server view below shows these same strings.
                Assert.Equal({"5188.0000", "0105.0000", "202612150000000000000001"}, {g_strServerType, g_strServerVer, g_strServerSN})

                main.MenuItemServer.PerformClick()
                Dim server As frmServer = MyProject.Forms.frmServer
                Assert.Equal({"5188.0000", "0105.0000", "202612150000000000000001"}, {server.lblType.Text, server.lblVersion.Text, server.lblSerialNumber.Text})

                ' StopProgram disconnects and disposes the forms; the fresh main window still
                ' shows station 3, so the ID chosen is kept across a restart.
                StopProgram()
                Assert.Equal("Station ID = 3", StartMain().Status1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongStationIDLeavesTheViewReadyToTryAgain()
        RunProgram(
            Sub(main)
                Dim connect As frmConnect = MyProject.Forms.frmConnect
                Assert.Equal("The station does not answer." & vbNewLine & "Check the adapter, the station ID and the controller.", ConnectTo("5"))
                Assert.Equal("Connect", connect.cmdConnect.Text)
                Assert.False(g_isUdpConnected)
                Assert.Null(g_UdpReceClient)
                Assert.True(connect.cboID.Enabled)

                Assert.Null(ConnectTo("1"))
                Assert.Equal("Disconnect", connect.cmdConnect.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectClearsTheLampAndTheServerDetails()
        RunProgram(
            Sub(main)
                Dim connect As frmConnect = MyProject.Forms.frmConnect
                ConnectTo("1")
                ' Gives the polls time to turn the lamp, shown in Status2, to Polling.
                Pump(1500)
                Assert.Equal("Polling", main.Status2.Text)

                ' The same button disconnects while connected; the adapter list, Refresh and the
                ' display timer go back to their offline state and the server strings are emptied.
                connect.cmdConnect.PerformClick()
                Assert.Equal("Connect", connect.cmdConnect.Text)
                Assert.False(g_isUdpConnected)
                Assert.Null(g_UdpSendClient)
                Assert.True(connect.cboAdapter.Enabled)
                Assert.True(connect.cmdRefresh.Enabled)
                Assert.False(main.TimerDisplay.Enabled)
                Assert.Equal("", main.Status2.Text)
                Assert.Equal({"", "", ""}, {g_strServerType, g_strServerVer, g_strServerSN})
            End Sub)
    End Sub

    <Fact>
    Public Sub LampTurnsRedAfterFiveFailedPollsAndGreenAgain()
        RunProgram(
            Sub(main)
                ConnectTo("1")
                Pump(1500)
                Assert.Equal("Polling", main.Status2.Text)

                LampFollowsTheController(main)
            End Sub)
    End Sub

    ' Stops the controller: the lamp turns red after five failed polls, not before; then starts
    ' it again: the lamp turns green.
    Private Sub LampFollowsTheController(ByVal main As frmMain)
        ' After 4 s without the controller the lamp still reads Polling, and by 10 s it reads
        ' Disconnected; the two waits bracket the fifth failed poll, so a change to the poll
        ' timing may need both moved.
        StopController()
        Pump(4000)
        Assert.Equal("Polling", main.Status2.Text)
        Pump(6000)
        Assert.Equal("Disconnected", main.Status2.Text)

        StartController()
        Pump(2500)
        Assert.Equal("Polling", main.Status2.Text)
    End Sub

    <Fact>
    Public Sub MiscAboutTabKeepsTheLampCurrent()
        RunProgram(
            Sub(main)
                ConnectTo("1")
                main.MenuItemStation.PerformClick()
                main.MenuItemMisc.PerformClick()
                ' The About tab (index 2) turns TimerPolling off, so the lamp check that follows
                ' covers the case where that timer is not running.
                MyProject.Forms.frmMisc.SSTabMisc.SelectedIndex = 2
                Assert.False(main.TimerPolling.Enabled)

                LampFollowsTheController(main)
            End Sub)
    End Sub

End Class
