<Collection("Program")>
Public Class MainWindowTests
    ''' <summary>
    ''' Broker names map to login button names; SignIn finds a button with a recursive Controls.Find
    ''' and takes the first match. A broker missing from this map throws KeyNotFoundException.
    ''' </summary>
    Private Shared ReadOnly BrokerButtons As New Dictionary(Of String, String) From {
        {"元大", "Btn_Yuanta"}, {"永豐", "Btn_SinoPac"}, {"華南", "Btn_Huannan"}, {"群益", "Btn_Capital"},
        {"康和", "Btn_Concord"}, {"凱基", "Btn_KGI"}, {"統一", "Btn_PFCF"}}

    ' Signs in through the login window against the host stand-in, with the broker chosen by its
    ' button when one is named, and returns the main window.
    Shared Function SignIn(Optional Broker As String = Nothing, Optional ID As String = "demo") As BelsaVel.FenriRen
        Dim Login = StartProgram()
        If Broker IsNot Nothing Then Click(Login.Controls.Find(BrokerButtons(Broker), True)(0))
        Login.TB_Login_ID.Text = ID
        Login.TB_Login_PW.Text = "1234"
        Click(Login.Btn_Login)
        ' Sign-in completes asynchronously, and the login window hiding marks the moment the main
        ' window is up.
        WaitFor(Function() Not Login.Visible)
        Return BelsaVel.My.MyProject.Forms.FenriRen
    End Function

    <Fact>
    Sub SignInShowsReasonOrOpensMainWindow()
        Dim Login = StartProgram()
        Login.TB_Login_ID.Text = ""
        Click(Login.Btn_Login)
        ' An empty ID is refused at once, without waiting for the host.
        Assert.Equal("請輸入帳號與密碼", Login.Lab_CreateError.Text)
        Login.TB_Login_ID.Text = "demo"
        Login.TB_Login_PW.Text = "999"
        Click(Login.Btn_Login)
        ' A wrong password is reported only after the host answers, hence the wait.
        WaitFor(Function() Login.Lab_CreateError.Text = "密碼錯誤")
        Assert.Equal("密碼錯誤", Login.Lab_CreateError.Text)
        Assert.True(Login.GroupBox_CreateError.Visible)
        Assert.True(SignIn().Visible)
        Assert.False(Login.Visible)
    End Sub

    <Fact>
    Sub MainWindowStartBuildsTablesAndLog()
        Dim Main = SignIn()
        Assert.Equal("代碼", CType(Main.BindingSource_Acc_List.DataSource, DataTable).PrimaryKey(0).ColumnName)
        Main.Log_Add("系統", "測試日誌", True, False)
        ' With False as the third argument the message never lands in the log table, which the
        ' Select count of 0 shows.
        Main.Log_Add("系統", "背景日誌", False, False)
        Dim Log = CType(Main.BindingSource_Log.DataSource, DataTable)
        Assert.Equal("測試日誌", Log.Rows(Log.Rows.Count - 1)("訊息"))
        Assert.Equal(0, Log.Select("訊息='背景日誌'").Length)
        Main.Log_Add("異常", "測試異常", True, False)
        Click(Main.Btn_Log_Error)
        ' The error filter narrows the binding source to the 異常 rows, and the ALL filter restores
        ' every row.
        Assert.Equal(Log.Select("類別='異常'").Length, Main.BindingSource_Log.Count)
        Click(Main.Btn_Log_ALL)
        Assert.Equal(Log.Rows.Count, Main.BindingSource_Log.Count)
    End Sub

    <Fact>
    Sub UserConfigIsReadBackFromDB()
        Dim Main = SignIn()
        Main.SetUserConfig("註冊姓名", "王小明")
        ' CreateSystemConfig rebuilds the configuration, so reading the name back afterwards shows
        ' it was stored and not only held in memory.
        Main.CreateSystemConfig()
        Assert.Equal("王小明", Main.GetUserConfig("註冊姓名"))
    End Sub

    <Fact>
    Sub HostMessageReachesMainWindow()
        Dim Main = SignIn()
        ' The connect button reading 連線 means the host link is up, so lines written to the host
        ' are delivered.
        WaitFor(Function() Main.Btn_Strategy_Connect.Text = "連線")
        ' A due date three days from today is expected to show as 3 remaining days.
        Host.StandardInput.WriteLine("{""Type"":""到期日"",""到期日"":""" & Today.AddDays(3).ToString("yyyy/MM/dd") & """}")
        WaitFor(Function() Main.Btn_ShowDueday.Text.EndsWith(": 3"))
        Assert.Equal("使用權限即將到期，剩餘天數 : 3", Main.Btn_ShowDueday.Text)
    End Sub

    ' The minute timer backs up the holdings and greets the Adviser again; the due date it answers
    ' with leaves the subscription notice standing.
    <Fact>
    Sub MinuteTickBacksUpAndKeepsSubscriptionNotice()
        Dim Main = SignIn(ID:="money")
        WaitFor(Function() Main.Btn_Strategy_Connect.Text = "連線")
        Host.StandardInput.WriteLine("{""Type"":""訂閱方案"",""Data"":[{""訂閱方案"":""P1"",""到期日"":""" & Today.AddDays(3).ToString("yyyy/MM/dd") & """}]}")
        Dim Backup = IO.Path.Combine(Application.StartupPath, "DB", "UserAcc_List")
        ' The backup file is deleted first, so its presence afterwards proves the tick wrote it.
        IO.File.Delete(Backup)
        Dim Hellos = HostLines.Count
        ' Calling the timer's protected OnTick raises Tick at once instead of waiting for the
        ' interval.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.Timer_ClearMemory, {EventArgs.Empty})
        WaitFor(Function() HostLines.Count > Hellos)
        ' After the greeting goes out, a further second gives the host's answer time to be applied
        ' before the checks.
        Dim Until = Now.AddSeconds(1)
        WaitFor(Function() Now > Until)
        Assert.True(IO.File.Exists(Backup))
        Assert.True(Main.Btn_ShowDueday.Visible)
        Assert.Equal("訂閱訊號即將到期，剩餘天數 : 3", Main.Btn_ShowDueday.Text)
    End Sub

    <Fact>
    Sub LongStrategyListArrivesWhole()
        Dim Main = SignIn()
        WaitFor(Function() Main.Btn_Strategy_Connect.Text = "連線")
        Dim Items As New List(Of String)
        For i = 1 To 400
            Items.Add("{""策略名稱"":""長策略測測" & i & """,""交易商品"":""MTX"",""報價"":""17000"",""Max"":""5"",""Qty"":""1"",""槓桿倍數"":""2"",""Ratio"":""1"",""訊號"":""1""}")
        Next
        ' All 400 entries travel in one JSON line, so the window must read the whole line before
        ' the count can reach 400.
        Host.StandardInput.WriteLine("{""Type"":""策略列表"",""Data"":[" & String.Join(",", Items) & "]}")
        WaitFor(Function() Main.BindingSource_StrategyList.Count = 400)
        Assert.Equal(400, Main.BindingSource_StrategyList.Count)
    End Sub

    <Fact>
    Sub ExeDateAsksForOldComponentsOnly()
        Dim Main = SignIn()
        ' GetTempFileName creates an empty file whose write time stands in for a component's date.
        ' Dated 2021-05-01, log4net.dll is reported as needing a request; a file name the check
        ' does not know, or the 2022 date, is not.
        Dim Path = IO.Path.GetTempFileName()
        IO.File.SetLastWriteTime(Path, New Date(2021, 5, 1))
        Assert.True(Main.GetExeDate(Path, "log4net.dll"))
        Assert.False(Main.GetExeDate(Path, "unknown.dll"))
        IO.File.SetLastWriteTime(Path, New Date(2022, 5, 1))
        Assert.False(Main.GetExeDate(Path, "log4net.dll"))
        IO.File.Delete(Path)
    End Sub
End Class
