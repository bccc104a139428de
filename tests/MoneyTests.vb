Imports System.Reflection
Imports BelsaVel
Imports System.Drawing

' Money management (job 18): signed in, the money window opens from the main window's settings.
<Collection("Program")>
Public Class MoneyTests
    Private Main As FenriRen

    Private Function OpenMoney(Equity As String, Optional FromSettings As Boolean = False) As CTMoneymanagement
        Main = BelsaVel.My.Forms.FenriRen
        If Not Main.Visible Then Main = MainWindowTests.SignIn()
        Main.Lab_Acc_Money_NTD.Text = Equity
        Dim Money = BelsaVel.My.Forms.CTMoneymanagement
        If FromSettings Then Click(Main.Btn_Setup_MoneyManage) Else Money.Show()
        Application.DoEvents()
        Return Money
    End Function

    Private Function LogCount(Msg As String) As Integer
        Return CType(Main.BindingSource_Log.DataSource, DataTable).Select("訊息 LIKE '" & Msg & "*'").Length
    End Function

    <Fact>
    Sub SettingsButtonOpensMoneyWindowOverTheOverlay()
        Dim Money = OpenMoney("500,000", True)
        Assert.True(Money.Visible And Money.TopMost)
        Assert.True(BelsaVel.My.Forms.CTOpacityScreen.Visible)
        Assert.Equal(New Point(Main.Left + Main.pnMenu.Width + 6, Main.Top + Main.pnHeader.Height + 3), Money.Location)
    End Sub

    <Fact>
    Sub RatioTargetIsComputedFromEquity()
        Dim Money = OpenMoney("500,000")
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        Assert.Equal("目標金額 : -10,000", Money.Lab_Loss_TargetMoney_TWD.Text)
        Assert.Equal("-10,000", Money.TB_Loss_Action_TWD.Text)
        Assert.True(Money.Lab_Loss_TargetMoney_TWD.Visible)
        Assert.Equal(-10000, Money.SumActionLossMoney_TWD())
    End Sub

    <Fact>
    Sub TakeProfitTargetAndLockedProfitFromEquity()
        Dim Money = OpenMoney("200,000")
        Click(Money.Btn_Win_Ratio_TWD)
        Money.TB_Win_Ratio_TWD.Text = "30"
        Money.TB_Win_Target_TWD.Text = "5"
        Assert.Equal("目標金額 : 10,000", Money.Lab_Win_TargetMoney_TWD.Text)
        Assert.Equal("3,000", Money.TB_Win_Action_TWD.Text)
    End Sub

    <Fact>
    Sub BackPageKeepsSettingsUnderDBAndShowsTargetsOnMainWindow()
        Dim Money = OpenMoney("500,000", True)
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        If Not Money.Btn_Loss_StartBtn_TWD.Checked Then Click(Money.Btn_Loss_StartBtn_TWD)
        If Money.Btn_Loss_StartBtn_USD.Checked Then Click(Money.Btn_Loss_StartBtn_USD)
        Money.TB_Loss_Stop_HH_USD.Text = "5"
        Money.CheckBox_OnlyLossClose_USD.Checked = True
        Click(Money.Btn_BackPage)
        Try
            Assert.False(Money.Visible Or BelsaVel.My.Forms.CTOpacityScreen.Visible)
            Assert.Equal("-10,000", Main.Lab_StopLossMoney_TWD.Text)
            Assert.Equal("停用", Main.Lab_StopLossMoney_USD.Text)
            Using Again As New CTMoneymanagement
                Assert.True(Again.Btn_Loss_Ratio_TWD.Checked And Again.Btn_Loss_StartBtn_TWD.Checked And Again.CheckBox_OnlyLossClose_USD.Checked)
                Assert.Equal("2", Again.TB_Loss_Target_TWD.Text)
                Assert.Equal("05", Again.TB_Loss_Stop_HH_USD.Text)
            End Using
        Finally
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, "DB", "UserMoneyManagement"))
        End Try
    End Sub

    <Fact>
    Sub RatioAbove100IsCutTo100()
        Dim Money = OpenMoney("500,000")
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "150"
        Assert.Equal("100", Money.TB_Loss_Target_TWD.Text)
        Assert.Equal("-500,000", Money.TB_Loss_Action_TWD.Text)
    End Sub

    <Fact>
    Sub LettersInTargetShowErrorAndHideTargetLabel()
        Dim Money = OpenMoney("500,000")
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        Money.TB_Loss_Target_TWD.Text = "2a"
        Assert.True(Money.pn_LossError_TWD.Visible)
        Assert.NotEqual("", Money.Lab_LossError_TWD.Text)
        Assert.False(Money.Lab_Loss_TargetMoney_TWD.Visible)
        Money.TB_Loss_Target_TWD.Text = "2"
        Assert.False(Money.pn_LossError_TWD.Visible)
    End Sub

    <Fact>
    Sub HourAbove23SnapsBack()
        Dim Money = OpenMoney("500,000")
        Money.TB_Loss_Start_HH_TWD.Text = "30"
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Money.TB_Loss_Start_HH_TWD, {New KeyEventArgs(Keys.D0)})
        Assert.Equal("23", Money.TB_Loss_Start_HH_TWD.Text)
    End Sub

    <Fact>
    Sub LossAtEstimateClosesMarketOnceUntilZeroLoss()
        Dim Money = OpenMoney("500,000")
        Click(Money.Btn_Loss_Money_TWD)
        Money.TB_Loss_Target_TWD.Text = "10000"
        Money.TB_Loss_Start_MM_TWD.Text = "00"
        Money.TB_Loss_Stop_MM_TWD.Text = "00"
        Money.TB_Loss_Start_HH_TWD.Text = Now.AddHours(1).ToString("HH")
        Money.TB_Loss_Stop_HH_TWD.Text = Now.AddHours(2).ToString("HH")
        Money.CheckBox_OnlyLossClose_TWD.Checked = True
        If Not Money.Btn_Loss_StartBtn_TWD.Checked Then Click(Money.Btn_Loss_StartBtn_TWD)
        Dim Groups As DataTable = Main.BindingSource_Group_Signal.DataSource
        Dim Group = Groups.NewRow()
        Group("群組") = "MoneyTest" : Group("商品") = "TXF" : Group("模擬Check") = False
        Groups.Rows.Add(Group)
        Try
            Money.SumActionLossMoney_TWD(0)
            Dim Closes = LogCount("台幣智能停損程序，【虧損金額")
            Money.SumActionLossMoney_TWD(-10500)
            Money.TB_Loss_Start_HH_TWD.Text = Now.AddHours(-1).ToString("HH")
            Money.TB_Loss_Stop_HH_TWD.Text = Now.AddHours(1).ToString("HH")
            Money.SumActionLossMoney_TWD(-9000)
            Assert.Equal(Closes, LogCount("台幣智能停損程序，【虧損金額"))
            Money.SumActionLossMoney_TWD(-10000)
            Money.SumActionLossMoney_TWD(-11000)
            Assert.Equal(Closes + 1, LogCount("台幣智能停損程序，【虧損金額"))
            Money.SumActionLossMoney_TWD(0)
            Money.SumActionLossMoney_TWD(-10500)
            Assert.Equal(Closes + 2, LogCount("台幣智能停損程序，【虧損金額"))
        Finally
            Groups.Rows.Remove(Group)
        End Try
    End Sub

    <Fact>
    Sub DailyResetRebasesRatioTargetOnNewEquity()
        Dim Money = OpenMoney("500,000")
        Click(Money.Btn_Loss_Ratio_TWD)
        Money.TB_Loss_Target_TWD.Text = "2"
        If Not Money.Btn_Loss_StartBtn_TWD.Checked Then Click(Money.Btn_Loss_StartBtn_TWD)
        Main.Lab_Acc_Money_NTD.Text = "600,000"
        Money.SetReSetTWD()
        Assert.Equal("目標金額 : -12,000", Money.Lab_Loss_TargetMoney_TWD.Text)
        Assert.Equal("-12,000", Main.Lab_StopLossMoney_TWD.Text)
    End Sub
End Class
