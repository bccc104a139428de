' Checks the add-signal flow in the action center: listing subscribed plans, picking them,
' choosing a module, searching modules, and the case with no module at all. Each test first
' rebuilds the main window's private tables through reflection: the strategy list, the plans with
' their due dates, an empty account list and, when M1 is asked for, one simulated group row for
' plan B. The module window's table gets the names passed in. Tests then click through the action
' center, check its labels, tabs and buttons, and hide the three forms at the end so the next test
' starts with them closed.
Imports System.Reflection

<Collection("Program")>
Public Class SignalTests
    ' Signs in to the main window, then gives it what the Adviser sends: one strategy per
    ' subscribed plan (B also already in the signal list, simulated, on module M1) and the plans
    ' with their due dates (C expired yesterday); the module window gets the given modules.
    Private Function OpenMain(ParamArray Modules() As String) As BelsaVel.FenriRen
        ' The saved groups and accounts are deleted before sign-in, so nothing from an earlier
        ' test is loaded back into the tables reset below.
        For Each XmlName In {"UserGroup_Signal", "UserAcc_List"}
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, "DB", XmlName))
        Next
        Dim Main = MainWindowTests.SignIn()

        Dim ModuleTable As DataTable = Field(Forms.FenriRenModule, "dt_Module")
        ' The module window may have no table yet; one is made with 模組名稱 as its primary key and
        ' put into the window's field.
        If ModuleTable Is Nothing Then
            ModuleTable = New DataTable("Module")
            For Each C In {"模組名稱", "商品", "交易所"} : ModuleTable.Columns.Add(C) : Next
            ModuleTable.PrimaryKey = {ModuleTable.Columns("模組名稱")}
            SetField(Forms.FenriRenModule, "dt_Module", ModuleTable)
        End If
        ModuleTable.Clear()
        ' Clears the action center's own module table field, so it holds no table from an earlier
        ' test.
        SetField(Forms.CTActionCenter, "dt_Module", Nothing)
        For Each M In Modules : ModuleTable.Rows.Add(M, "MTX", "TAIFEX") : Next

        Dim Strategy As New DataTable("StrategyList"), Plans As New DataTable("SubSignal")
        For Each C In {"策略名稱", "交易商品", "報價", "Max", "Qty", "槓桿倍數", "Ratio", "訊號"} : Strategy.Columns.Add(C) : Next
        Strategy.PrimaryKey = {Strategy.Columns("策略名稱")}
        For Each C In {"訂閱方案", "到期日"} : Plans.Columns.Add(C) : Next
        For Each P In {"A", "B", "C", "D"}
            ' Every plan trades MTX at 17000 with Max 5, Qty 1, 槓桿倍數 2 and Ratio 1; D's signal is
            ' −1 and the rest are 2.
            Strategy.Rows.Add(P, "MTX", "17000", "5", "1", "2", "1", If(P = "D", "-1", "2"))
            ' C's due date is yesterday and the other plans' due dates are 30 days ahead.
            Plans.Rows.Add(P, Today.AddDays(If(P = "C", -1, 30)).ToString("yyyy/MM/dd"))
        Next
        SetField(Main, "dt_StrategyList", Strategy)
        SetField(Main, "dt_SubSignal", Plans)

        Dim Signals As DataTable = Field(Main, "dt_Group_Signal")
        Signals.Clear()
        Field(Main, "dt_Acc_List").Clear()
        Main.FlowLayoutPanel_Account_List.Controls.Clear()
        ' B is added as already used only when M1 exists, since its 代碼 comes from M1's current
        ' symbol code.
        If Modules.Contains("M1") Then
            Dim B = Signals.NewRow
            B("群組") = "B" : B("模組") = "M1" : B("商品") = "MTX" : B("訊號") = "3"
            B("代碼") = Forms.FenriRenModule.GetCurrectSymbCode("M1")
            ' B is simulated and has 權重Check off.
            B("權重Check") = False : B("模擬Check") = True
            Signals.Rows.Add(B)
        End If
        Return Main
    End Function

    Private Shared ReadOnly Property Forms As BelsaVel.My.MyProject.MyForms
        Get
            Return BelsaVel.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Field(Obj As Object, Name As String) As Object
        Return Obj.GetType().GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Obj)
    End Function

    Private Shared Sub SetField(Obj As Object, Name As String, Value As Object)
        Obj.GetType().GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Obj, Value)
    End Sub

    Private Shared Function Button(Panel As Control, Name As String) As Guna.UI2.WinForms.Guna2Button
        ' Returns Nothing when no control has that name; the result is converted to Guna2Button
        ' without a cast.
        Return Panel.Controls(Name)
    End Function

    Private Sub CloseAll()
        Forms.CTActionCenter.Hide()
        Forms.FenriRenModule.Hide()
        Forms.CTOpacityScreen.Hide()
    End Sub

    <Fact>
    Sub AddSignalPageListsPlansWithUsedOnesAndCounts()
        Dim Main = OpenMain("M1")
        Try
            Click(Main.Btn_Add_Group)
            Dim Center = Forms.CTActionCenter
            Assert.True(Center.Visible)
            Assert.Equal("新增訊號", Center.TabControlExt_ActionCenter.SelectedTab.Name)
            Dim Names = Center.FlowLayoutPanel_Add_Signal.Controls.Cast(Of Control).Select(Function(C) C.Name)
            ' C has expired and is left out; B is listed and already checked because it is in use.
            Assert.Equal({"AddSignal_A", "AddSignal_B", "AddSignal_D"}, Names)
            Assert.True(Button(Center.FlowLayoutPanel_Add_Signal, "AddSignal_B").Checked)
            Assert.Equal("選取 : 0", Center.Lab_SelectCount.Text)
            Assert.Equal("已使用 : 1", Center.Lab_UsedCount.Text)

            Click(Button(Center.FlowLayoutPanel_Add_Signal, "AddSignal_A"))
            ' Clicking the used plan B neither unchecks it nor counts it, so only A makes 選取 1.
            Click(Button(Center.FlowLayoutPanel_Add_Signal, "AddSignal_B"))
            Assert.True(Button(Center.FlowLayoutPanel_Add_Signal, "AddSignal_B").Checked)
            Assert.Equal("選取 : 1", Center.Lab_SelectCount.Text)
            Assert.Equal("已使用 : 1", Center.Lab_UsedCount.Text)

            ' A plan whose name holds "_", as the Adviser sends it, is picked like any other.
            CloseAll()
            ' The plan comes through the host, and the wait below holds until the main window has
            ' stored it.
            Host.StandardInput.WriteLine("{""Type"":""訂閱方案"",""Data"":[{""訂閱方案"":""夜盤_A"",""到期日"":""2099/01/01""}]}")
            WaitFor(Function() Field(Main, "dt_SubSignal").Select("訂閱方案='夜盤_A'").Length = 1)
            Click(Main.Btn_Add_Group)
            ' The button name keeps the whole plan name after AddSignal_, underscore included.
            Click(Button(Center.FlowLayoutPanel_Add_Signal, "AddSignal_夜盤_A"))
            Assert.Equal("選取 : 1", Center.Lab_SelectCount.Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub SelectAllThenOkAddsEachPickedPlanToTheChosenModule()
        Dim Main = OpenMain("M1", "M2")
        Try
            Click(Main.Btn_Add_Group)
            Dim Center = Forms.CTActionCenter
            Click(Center.Btn_Add_Signal_SelectAll)
            ' Select all picks only A and D: B is already used and C is not listed.
            Assert.Equal("選取 : 2", Center.Lab_SelectCount.Text)
            Click(Center.Btn_Add_Signal_OK)
            Application.DoEvents()
            Assert.Equal("選擇模組", Center.TabControlExt_ActionCenter.SelectedTab.Name)
            Click(Button(Center.FlowLayoutPanel_Add_Module, "AddMoudle_M2"))
            Click(Center.Btn_Add_Module_OK)

            Assert.False(Center.Visible)
            Dim Signals As DataTable = Field(Main, "dt_Group_Signal")
            ' A and D join B, which is already in the grid, for 3 rows.
            Assert.Equal(3, Main.DataGridView_Group_Signal.Rows.Count)
            Assert.Equal("M2", Signals.Rows.Find("A")("模組"))
            Assert.Equal("M2", Signals.Rows.Find("D")("模組"))
            Assert.Equal("M1", Signals.Rows.Find("B")("模組"))
            ' B is simulated, so only A (2) and D (-1) count towards the holding's signal.
            Dim Holding = Field(Main, "dt_Acc_List").Rows.Find(Forms.FenriRenModule.GetCurrectSymbCode("M2"))
            ' 2 + (−1) = 1.
            Assert.Equal(1, Holding("訊號"))
            ' Adding the plans saves the groups to DB/UserGroup_Signal, the file OpenMain deletes.
            Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "DB", "UserGroup_Signal")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub OkWithNothingPickedShowsErrorAndAddsNothing()
        Dim Main = OpenMain("M1")
        Try
            Click(Main.Btn_Add_Group)
            Dim Center = Forms.CTActionCenter
            Click(Center.Btn_Add_Signal_OK)
            Application.DoEvents()
            ' The error shows, the tab stays, and the single group row is still only B.
            Assert.True(Center.Error_Add_Signal.Visible)
            Assert.Equal("新增訊號", Center.TabControlExt_ActionCenter.SelectedTab.Name)
            Assert.Equal(1, Field(Main, "dt_Group_Signal").Rows.Count)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub SearchKeepsMatchingModulesAndEmptySearchRestoresAll()
        Dim Main = OpenMain("MTX_多", "MTX_空", "TX_1")
        Try
            Click(Main.Btn_Add_Group)
            Dim Center = Forms.CTActionCenter
            Click(Button(Center.FlowLayoutPanel_Add_Signal, "AddSignal_A"))
            Click(Center.Btn_Add_Signal_OK)
            Application.DoEvents()
            ' KeyUp is raised through reflection after Text is set, since only a key event makes
            ' the list filter.
            Dim KeyUp = GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim Shown = Function() Center.FlowLayoutPanel_Add_Module.Controls.Cast(Of Control).Where(Function(C) C.Visible).Select(Function(C) C.Text)

            Center.TB_SerachSymb.Text = "MTX"
            KeyUp.Invoke(Center.TB_SerachSymb, {New KeyEventArgs(Keys.X)})
            ' MTX matches the first two modules only; TX_1 does not contain it.
            Assert.Equal({"MTX_多", "MTX_空"}, Shown())
            Center.TB_SerachSymb.Text = ""
            KeyUp.Invoke(Center.TB_SerachSymb, {New KeyEventArgs(Keys.Back)})
            Assert.Equal({"MTX_多", "MTX_空", "TX_1"}, Shown())
            ' Another search with as many matches shows the new ones.
            Center.TB_SerachSymb.Text = "1"
            KeyUp.Invoke(Center.TB_SerachSymb, {New KeyEventArgs(Keys.D1)})
            Assert.Equal({"TX_1"}, Shown())
            Center.TB_SerachSymb.Text = "空"
            ' The key given is Back, yet the list follows the new text, 空.
            KeyUp.Invoke(Center.TB_SerachSymb, {New KeyEventArgs(Keys.Back)})
            Assert.Equal({"MTX_空"}, Shown())
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub NoModuleOffersToCreateOne()
        Dim Main = OpenMain()
        Try
            Click(Main.Btn_Add_Group)
            Dim Center = Forms.CTActionCenter
            ' With no module the action center opens on the 查無模組 tab instead of 新增訊號.
            Assert.Equal("查無模組", Center.TabControlExt_ActionCenter.SelectedTab.Name)
            ' Its OK hides the action center and opens the module window with the dimming screen
            ' behind it.
            Click(Center.Btn_SearchNoMoulde_OK)
            Assert.False(Center.Visible)
            Assert.True(Forms.FenriRenModule.Visible)
            Assert.True(Forms.CTOpacityScreen.Visible)
        Finally
            CloseAll()
        End Try
    End Sub
End Class
