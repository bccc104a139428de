Imports System.Reflection

' Starts the program the way BelsaVel.exe does, without entering its message loop, with the host
' stand-in running on the port the settings name. Its accounts: demo, and money and signal for the
' tests that need broker accounts (Broker-ID) of their own.
Friend Module Program
    Private MainApplication As Object
    Public Host As Process
    Public ReadOnly HostLines As New Concurrent.ConcurrentQueue(Of String)

    Function StartProgram() As BelsaVel.CTLogin
        If MainApplication Is Nothing Then
            Host = Process.Start(New ProcessStartInfo("mono", "CTHost.exe " & BelsaVel.My.MySettings.Default.Apply_Port & " demo:1234:" & Today.AddDays(5).ToString("yyyy/MM/dd") & " money:1234:2099/01/01 signal:1234:2099/01/01") With {
                .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
            Host.StandardOutput.ReadLine()
            ' What the host is told, read as it comes (its output never fills up).
            Dim Reader As New Threading.Thread(Sub()
                                                   Dim Line = Host.StandardOutput.ReadLine()
                                                   While Line IsNot Nothing
                                                       HostLines.Enqueue(Line)
                                                       Line = Host.StandardOutput.ReadLine()
                                                   End While
                                               End Sub) With {.IsBackground = True}
            Reader.Start()
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Host.Kill()
            Dim AppType = GetType(BelsaVel.CTLogin).Assembly.GetType("BelsaVel.My.MyApplication")
            MainApplication = Activator.CreateInstance(AppType)
            AppType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(MainApplication, Nothing)
        End If
        Dim Login As BelsaVel.CTLogin = MainApplication.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(MainApplication)
        Login.Show()
        WaitFor(Function() Login.GetCTHostConnectStatus())
        Return Login
    End Function

    Sub Click(C As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub

    ' Pumps the window messages until the condition holds (the host answers on another thread).
    Sub WaitFor(Condition As Func(Of Boolean))
        Dim Until = Now.AddSeconds(10)
        While Not Condition() And Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub
End Module
