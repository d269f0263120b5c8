Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports WStationPro
Imports WStationPro.My
Imports Timer = System.Windows.Forms.Timer
Imports Application = System.Windows.Forms.Application

' Runs the program's forms the way the program joins them, each test on a thread of its own: the
' forms' default instances (My.Forms) belong to a thread, so every test starts the program anew.
Module Harness

    Public Sub RunProgram(ByVal test As Action(Of frmMain))
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    For Each sFile As String In Directory.GetFiles(Path.Combine(Application.StartupPath, "pristine"))
                        File.Copy(sFile, Path.Combine(Application.StartupPath, Path.GetFileName(sFile)), True)
                    Next
                    ' Set by earlier tests in this process; a new process starts with them at 0.
                    g_iDigitalHead = 0
                    g_iAnalogHead = 0
                    test(StartMain())
                Catch ex As Exception
                    failure = ex
                Finally
                    StopProgram()
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Shows the main window as My.Application does; its Load opens the databases and the Connect view.
    Public Function StartMain() As frmMain
        MyProject.Forms.frmMain.Show()
        Pump()
        Return MyProject.Forms.frmMain
    End Function

    ' Leaves the program without the exit question: disconnects, closes the databases and the forms.
    Public Sub StopProgram()
        If g_isUdpConnected Then
            MyProject.Forms.frmMain.MenuItemConnect.PerformClick()
            MyProject.Forms.frmConnect.cmdConnect.PerformClick()
        End If
        If g_cnConnection IsNot Nothing Then g_cnConnection.Close()
        g_cnConnection = Nothing
        For Each form As Form In New List(Of Form)(Linq.Enumerable.Cast(Of Form)(Application.OpenForms))
            form.Dispose()
        Next
    End Sub

    ' Lets the forms handle what is queued for them, timers included, for the given time.
    Public Sub Pump(Optional ByVal iMilliseconds As Integer = 100)
        Dim dtEnd As Date = Now.AddMilliseconds(iMilliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < dtEnd
    End Sub

    ''' <summary>
    ''' Runs the action and answers the message box it shows with the button sButton; gives the
    ''' message's text, or Nothing when no message box came up.
    ''' </summary>
    Public Function AnswerMsgBox(ByVal sButton As String, ByVal action As Action) As String
        Dim sText As String = Nothing
        OnModal("MessageBoxForm",
            Sub(box)
                sText = Trim(CStr(Field(box, "msgbox_text")))
                For Each button As Button In CType(Field(box, "buttons"), Button())
                    If button IsNot Nothing AndAlso button.Text = sButton Then button.PerformClick()
                Next
            End Sub, action)
        Return sText
    End Function

    ' Runs the action; when it opens a modal form of the type named, the handler gets that form.
    Public Sub OnModal(ByVal sTypeName As String, ByVal handler As Action(Of Form), ByVal action As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    If form.GetType.Name = sTypeName AndAlso form.Visible Then
                        timer.Stop()
                        handler(form)
                        Exit Sub
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
    End Sub

    ' Raises a control's event the way Windows Forms does, e.g. Raise(label, "OnDoubleClick", EventArgs.Empty).
    Public Sub Raise(ByVal control As Control, ByVal sMethod As String, ByVal args As EventArgs)
        control.GetType.GetMethod(sMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Public Function Field(ByVal target As Object, ByVal sName As String) As Object
        Return target.GetType.GetField(sName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ' The controller stand-in (stubs/Controller), serving stations 1 and 3 on this machine.
    Private m_controller As Process

    Public Sub StartController()
        MySettings.Default("ControllerIP") = "127.0.0.1"
        m_controller = Process.Start(New ProcessStartInfo("mono", "Controller.exe 1 3") With {
            .WorkingDirectory = Application.StartupPath, .UseShellExecute = False, .RedirectStandardOutput = True})
        m_controller.StandardOutput.ReadLine()
    End Sub

    Public Sub StopController()
        m_controller.Kill()
        m_controller.WaitForExit()
    End Sub

    ' Connects the Connect view through the loopback adapter to the given station ID.
    Public Function ConnectTo(ByVal sStationID As String) As String
        Dim connect As frmConnect = MyProject.Forms.frmConnect
        connect.cboAdapter.Text = "lo"
        connect.cboID.SelectedItem = sStationID
        Return AnswerMsgBox("OK", Sub() connect.cmdConnect.PerformClick())
    End Function

End Module

' A test with the controller stand-in running, started anew for each test.
Public MustInherit Class WithController
    Implements IDisposable

    Protected Sub New()
        StartController()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopController()
    End Sub
End Class
