Imports System.Reflection

' Starts the program the way BelsaVel.exe does, without entering its message loop.
Friend Module Program
    Private MainApplication As Object

    Function StartProgram() As BelsaVel.CTLogin
        If MainApplication Is Nothing Then
            Dim AppType = GetType(BelsaVel.CTLogin).Assembly.GetType("BelsaVel.My.MyApplication")
            MainApplication = Activator.CreateInstance(AppType)
            AppType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(MainApplication, Nothing)
        End If
        Dim Login As BelsaVel.CTLogin = MainApplication.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(MainApplication)
        Login.Show()
        Application.DoEvents()
        Return Login
    End Function

    Sub Click(C As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub
End Module
