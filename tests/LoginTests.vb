''' <summary>
''' Tests for broker choice in the login window. Each test starts the program, presses broker
''' buttons, and checks the login button text, the API-install label, the Capital notice and the
''' saved Broker_Name setting. They also check that switching broker deletes the previous broker's
''' log files but keeps its .ini file, and that buttons are ignored while the login panel is
''' showing.
''' </summary>
<Collection("Program")>
Public Class LoginTests
    <Fact>
    Sub StartOpensLoginWithSavedBroker()
        Dim Login = StartProgram()
        BelsaVel.My.MySettings.Default.Broker_Name = "康和"
        ' OnLoad is rerun after Broker_Name is set, so the window picks up the saved broker.
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Login, {EventArgs.Empty})
        Assert.True(Login.Visible)
        Assert.Equal("康和", Login.Btn_Login.Text)
        Assert.Equal("安裝康和API", Login.Lab_SetupAPI.Text)
    End Sub

    <Fact>
    Sub BrokerButtonChangesLoginAndKeepsChoice()
        Dim Login = StartProgram()
        Click(Login.Btn_Capital)
        ' The install tab is selected first because a control reports Visible as False while its
        ' parent is hidden.
        Login.TabControlExt1.SelectedTab = Login.安裝
        Assert.Equal("群益", Login.Btn_Login.Text)
        Assert.Equal("安裝群益API", Login.Lab_SetupAPI.Text)
        Assert.True(Login.Lab_CapitalNotice.Visible)
        Click(Login.Btn_PFCF)
        Assert.Equal("統一", Login.Btn_Login.Text)
        Assert.Equal("統一", BelsaVel.My.MySettings.Default.Broker_Name)
        Assert.False(Login.Lab_CapitalNotice.Visible)
    End Sub

    <Fact>
    Sub BrokerButtonClearsPreviousBrokersLogs()
        Dim Login = StartProgram()
        Click(Login.Btn_Concord)
        Dim LogDir = IO.Path.Combine(Application.StartupPath, "ConcordLog")
        IO.Directory.CreateDirectory(LogDir)
        IO.File.WriteAllText(IO.Path.Combine(LogDir, "a.txt"), "log")
        IO.File.WriteAllText(IO.Path.Combine(LogDir, "keep.ini"), "ini")
        Try
            Click(Login.Btn_KGI)
            Assert.False(IO.File.Exists(IO.Path.Combine(LogDir, "a.txt")))
            Assert.True(IO.File.Exists(IO.Path.Combine(LogDir, "keep.ini")))
        Finally
            ' The whole log folder is removed, kept .ini file included, so the next run starts
            ' clean.
            IO.Directory.Delete(LogDir, True)
        End Try
    End Sub

    <Fact>
    Sub BrokerButtonDoesNothingWhileSigningIn()
        Dim Login = StartProgram()
        Click(Login.Btn_Yuanta)
        ' Showing Pn_Login stands for a sign-in in progress, during which broker buttons must
        ' change nothing.
        Login.Pn_Login.Show()
        Try
            Click(Login.Btn_KGI)
            Assert.Equal("元大", Login.Btn_Login.Text)
            Assert.Equal("元大", BelsaVel.My.MySettings.Default.Broker_Name)
        Finally
            Login.Pn_Login.Hide()
        End Try
    End Sub
End Class
