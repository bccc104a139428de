Imports System.Reflection
Imports BelsaVel
Imports System.Drawing
Imports Broker

' Money management (job 18): signed in with an account of its own (元大-money: TWD 1,000,000 and
' USD 50,000 at the broker stand-in), the money window opens from the main window's settings.
<Collection("Program")>
Public Class MoneyTests
    Private Main As FenriRen

    Private Function OpenMoney(Optional FromSettings As Boolean = False, Optional BrokerName As String = "元大") As CTMoneymanagement
        Main = MainWindowTests.SignIn(BrokerName, "money")
        ' The account refresh runs before the window opens, so ratio targets have equity to work
        ' from.
        Click(Main.Btn_Update_Acc)
        Dim Money = BelsaVel.My.Forms.CTMoneymanagement
        If FromSettings Then Click(Main.Btn_Setup_MoneyManage) Else Money.Show()
        Application.DoEvents()
        Return Money
    End Function

    Private Function LogCount(Msg As String) As Integer
        ' The LIKE filter with a trailing * counts log rows whose message starts with the given
        ' text.
        Return CType(Main.BindingSource_Log.DataSource, DataTable).Select("訊息 LIKE '" & Msg & "*'").Length
    End Function

    <Fact>
    Sub SettingsButtonOpensMoneyWindowOverTheOverlay()
        Dim Money = OpenMoney(True)
        Assert.True(Money.Visible And Money.TopMost)
        Assert.True(BelsaVel.My.Forms.CTOpacityScreen.Visible)
        Assert.Equal(New Point(Main.Left + Main.pnMenu.Width + 6, Main.Top + Main.pnHeader.Height + 3), Money.Location)
    End Sub

    <Fact>
    Sub RatioTargetIsComputedFromEquity()
        Dim Money = OpenMoney()
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        ' Two percent of the 1,000,000 TWD equity is 20,000, shown as a loss, so it is negative.
        Assert.Equal("目標金額 : -20,000", Money.Lab_Loss_TargetMoney_TWD.Text)
        Assert.Equal("-20,000", Money.TB_Loss_Action_TWD.Text)
        Assert.True(Money.Lab_Loss_TargetMoney_TWD.Visible)
        Assert.Equal(-20000, Money.SumActionLossMoney_TWD())
    End Sub

    <Fact>
    Sub TakeProfitTargetAndLockedProfitFromEquity()
        Dim Money = OpenMoney()
        Click(Money.Btn_Win_Ratio_TWD)
        Money.TB_Win_Ratio_TWD.Text = "30"
        Money.TB_Win_Target_TWD.Text = "5"
        ' A 5% target on 1,000,000 is 50,000, and a 30% ratio on that locks in 15,000.
        Assert.Equal("目標金額 : 50,000", Money.Lab_Win_TargetMoney_TWD.Text)
        Assert.Equal("15,000", Money.TB_Win_Action_TWD.Text)
    End Sub

    <Fact>
    Sub BackPageKeepsSettingsUnderDBAndShowsTargetsOnMainWindow()
        Dim Money = OpenMoney(True)
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        If Not Money.Btn_Loss_StartBtn_TWD.Checked Then Click(Money.Btn_Loss_StartBtn_TWD)
        ' USD stop-loss is left switched off, which the main window shows as 停用 while the USD hour
        ' and checkbox are still saved.
        If Money.Btn_Loss_StartBtn_USD.Checked Then Click(Money.Btn_Loss_StartBtn_USD)
        Money.TB_Loss_Stop_HH_USD.Text = "5"
        Money.CheckBox_OnlyLossClose_USD.Checked = True
        Click(Money.Btn_BackPage)
        Try
            Assert.False(Money.Visible Or BelsaVel.My.Forms.CTOpacityScreen.Visible)
            Assert.Equal("-20,000", Main.Lab_StopLossMoney_TWD.Text)
            Assert.Equal("停用", Main.Lab_StopLossMoney_USD.Text)
            Using Again As New CTMoneymanagement
                Assert.True(Again.Btn_Loss_Ratio_TWD.Checked And Again.Btn_Loss_StartBtn_TWD.Checked And Again.CheckBox_OnlyLossClose_USD.Checked)
                Assert.Equal("2", Again.TB_Loss_Target_TWD.Text)
                ' An hour typed as "5" is read back padded to two digits.
                Assert.Equal("05", Again.TB_Loss_Stop_HH_USD.Text)
            End Using
        Finally
            ' The saved settings file is removed so later tests start from defaults.
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, "DB", "UserMoneyManagement"))
        End Try
    End Sub

    <Fact>
    Sub RatioAbove100IsCutTo100()
        Dim Money = OpenMoney()
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "150"
        ' A ratio of 150 is cut to 100, so the target becomes the whole 1,000,000 equity.
        Assert.Equal("100", Money.TB_Loss_Target_TWD.Text)
        Assert.Equal("-1,000,000", Money.TB_Loss_Action_TWD.Text)
    End Sub

    <Fact>
    Sub LettersInTargetShowErrorAndHideTargetLabel()
        Dim Money = OpenMoney()
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        ' Letters in the target show the error panel and hide the target label; a valid number
        ' clears the error again.
        Money.TB_Loss_Target_TWD.Text = "2a"
        Assert.True(Money.pn_LossError_TWD.Visible)
        Assert.NotEqual("", Money.Lab_LossError_TWD.Text)
        Assert.False(Money.Lab_Loss_TargetMoney_TWD.Visible)
        Money.TB_Loss_Target_TWD.Text = "2"
        Assert.False(Money.pn_LossError_TWD.Visible)
    End Sub

    <Fact>
    Sub HourAbove23AndMinuteAbove59SnapBack()
        Dim Money = OpenMoney()
        ' Hours and minutes are clamped only on KeyUp, so the protected handler is invoked after
        ' the text is set: 30 becomes 23 and 60 becomes 59.
        Dim KeyUp = GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance)
        Money.TB_Loss_Start_HH_TWD.Text = "30"
        KeyUp.Invoke(Money.TB_Loss_Start_HH_TWD, {New KeyEventArgs(Keys.D0)})
        Assert.Equal("23", Money.TB_Loss_Start_HH_TWD.Text)
        Money.TB_Loss_Start_MM_TWD.Text = "60"
        KeyUp.Invoke(Money.TB_Loss_Start_MM_TWD, {New KeyEventArgs(Keys.D0)})
        Assert.Equal("59", Money.TB_Loss_Start_MM_TWD.Text)
    End Sub

    <Fact>
    Sub LossAtEstimateClosesMarketOnceUntilZeroLoss()
        Dim Money = OpenMoney()
        Click(Money.Btn_Loss_Money_TWD)
        Money.TB_Loss_Target_TWD.Text = "10000"
        Money.TB_Loss_Start_MM_TWD.Text = "00"
        Money.TB_Loss_Stop_MM_TWD.Text = "00"
        ' The active window starts an hour from now, so at first any loss falls outside it.
        Money.TB_Loss_Start_HH_TWD.Text = Now.AddHours(1).ToString("HH")
        Money.TB_Loss_Stop_HH_TWD.Text = Now.AddHours(2).ToString("HH")
        Money.CheckBox_OnlyLossClose_TWD.Checked = True
        If Not Money.Btn_Loss_StartBtn_TWD.Checked Then Click(Money.Btn_Loss_StartBtn_TWD)
        Dim Groups As DataTable = Main.BindingSource_Group_Signal.DataSource
        Dim Group = Groups.NewRow()
        ' A live, non-simulated TXF group gives the stop-loss something to close.
        Group("群組") = "MoneyTest" : Group("商品") = "TXF" : Group("模擬Check") = False
        Groups.Rows.Add(Group)
        Try
            ' A loss of 0 first resets the trigger, and the count of stop-loss log lines at that
            ' point is the baseline.
            Money.SumActionLossMoney_TWD(0)
            Dim Closes = LogCount("台幣智能停損程序，【虧損金額")
            ' A loss of 10,500 outside the time window logs no close. Moving the window to span
            ' now and then reporting a 9,000 loss, under the 10,000 limit, logs none either.
            Money.SumActionLossMoney_TWD(-10500)
            Money.TB_Loss_Start_HH_TWD.Text = Now.AddHours(-1).ToString("HH")
            Money.TB_Loss_Stop_HH_TWD.Text = Now.AddHours(1).ToString("HH")
            Money.SumActionLossMoney_TWD(-9000)
            Assert.Equal(Closes, LogCount("台幣智能停損程序，【虧損金額"))
            Money.SumActionLossMoney_TWD(-10000)
            Money.SumActionLossMoney_TWD(-11000)
            ' Across the 10,000 and 11,000 losses exactly one close is logged, so a second breach
            ' does not close again.
            Assert.Equal(Closes + 1, LogCount("台幣智能停損程序，【虧損金額"))
            ' Returning to 0 re-arms the trigger, and the next breach of 10,500 logs a second
            ' close.
            Money.SumActionLossMoney_TWD(0)
            Money.SumActionLossMoney_TWD(-10500)
            Assert.Equal(Closes + 2, LogCount("台幣智能停損程序，【虧損金額"))
        Finally
            Groups.Rows.Remove(Group)
        End Try
    End Sub

    <Fact>
    Sub DailyResetRebasesRatioTargetOnNewEquity()
        Dim Money = OpenMoney()
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        If Not Money.Btn_Loss_StartBtn_TWD.Checked Then Click(Money.Btn_Loss_StartBtn_TWD)
        ' A deposit of 200,000 lifts equity to 1,200,000, and 2% of that gives the 24,000 expected
        ' after the daily reset.
        SimBroker.Server("元大").Deposit(Main.Cmb_Broker_Acc.Text, "TWD", 200000)
        Try
            Click(Main.Btn_Update_Acc)
            Money.SetReSetTWD()
            Assert.Equal("目標金額 : -24,000", Money.Lab_Loss_TargetMoney_TWD.Text)
            Assert.Equal("-24,000", Main.Lab_StopLossMoney_TWD.Text)
        Finally
            SimBroker.Server("元大").Deposit(Main.Cmb_Broker_Acc.Text, "TWD", -200000)
        End Try
    End Sub

    <Fact>
    Sub TakeProfitShowsEstimateThenClosesAtTimedRefreshWhenProfitFallsBack()
        Dim Money = OpenMoney(False, "凱基")
        Dim Sim = SimBroker.Server("凱基")
        Click(Money.Btn_Win_Money_TWD)
        Money.TB_Win_Ratio_TWD.Text = "50"
        Money.TB_Win_Target_TWD.Text = "100"
        Money.CheckBox_OnlyWinClose_TWD.Checked = True
        If Not Money.Btn_Win_StartBtn_TWD.Checked Then Click(Money.Btn_Win_StartBtn_TWD)
        Dim Groups As DataTable = Main.BindingSource_Group_Signal.DataSource
        Dim Group = Groups.NewRow()
        Group("群組") = "MoneyWinTest" : Group("商品") = "TXF" : Group("模擬Check") = False
        Groups.Rows.Add(Group)
        Try
            Click(Main.Btn_Update_Acc)
            Sim.SetPrice("TXF202612", 17000)
            ' One TXF lot bought at 17000 and marked at 17200 is in profit, so the main window
            ' shows the estimate label with the 100 target.
            Sim.SendOrder(Main.Cmb_Broker_Acc.Text, "TXF202612", "B", 1, "MKT", 0, "TWD")
            Sim.SetPrice("TXF202612", 17200)
            Click(Main.Btn_Update_Acc)
            Assert.Equal("預估停利 : ", Main.Tag_StopWin_TWD.Text)
            Assert.Equal("100", Main.Lab_StopWinMoney_TWD.Text)
            ' A one-second API refresh makes the timed refresh come quickly. The drop to 17090 is
            ' the fallback in profit that should close the position.
            Main.UcTrackBar_APISeconds.Value = 1
            Sim.SetPrice("TXF202612", 17090)
            WaitFor(Function() Sim.GetPositions(Main.Cmb_Broker_Acc.Text).Count = 0)
            Assert.Empty(Sim.GetPositions(Main.Cmb_Broker_Acc.Text))
            Assert.Equal("目標金額 : ", Main.Tag_StopWin_TWD.Text)
        Finally
            ' The refresh interval and the take-profit switch are put back, and the test group is
            ' removed, for the tests that follow.
            Main.UcTrackBar_APISeconds.Value = 10
            Click(Money.Btn_Win_StartBtn_TWD)
            Groups.Rows.Remove(Group)
        End Try
    End Sub
End Class
