' Checks how the main window places, tracks and records broker orders against a simulated broker
' that each test sets up by broker name. A test signs in, seeds quotes, holdings or group rows,
' then drives buttons or the window's public methods. The window's private DataTables are read and
' written through reflection, and the rows that appear in dt_OrderNo while an action runs are
' collected and checked. Tests that share a broker name undo their positions and file edits, so
' the next test on that broker starts flat.
Imports System.Reflection
Imports Broker

' Orders go to the broker stand-in (stubs/Broker/SimBroker.vb); each test uses its own broker, so
' positions never meet.
<Collection("Program")>
Public Class OrderTests
    ' Signed in, with the test's broker chosen by its button; 更新庫存 refreshes from that broker.
    Private Function OpenMain(BrokerName As String) As BelsaVel.FenriRen
        ' The broker name passed here picks the account, so each test's positions stay apart from
        ' the others'.
        Dim F = MainWindowTests.SignIn(BrokerName)
        ' Refreshing holdings right away loads the broker's account figures that later asserts
        ' read from the labels.
        Click(F.Btn_Update_Acc)
        Return F
    End Function

    Private Function Table(F As BelsaVel.FenriRen, Name As String) As DataTable
        ' Reads a private instance field by name; a misspelt name makes GetField return Nothing,
        ' and the GetValue call then throws.
        Return GetType(BelsaVel.FenriRen).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
    End Function

    Private Function AddHolding(F As BelsaVel.FenriRen, Code As String, Product As String, Signal As Integer) As DataRow
        ' Rows.Find below needs dt_Acc_List to have a primary key on the product code.
        Dim Acc = Table(F, "dt_Acc_List")
        Dim DR = Acc.Rows.Find(Code)
        ' Removing any row with the same code first keeps the Add below from failing on a
        ' duplicate key, so a test can reseed a holding.
        If DR IsNot Nothing Then Acc.Rows.Remove(DR)
        ' The values must follow the table's column order: code, product, signal, two zeros, a
        ' flag that is True only when the signal is 0, and an empty string.
        DR = Acc.Rows.Add(Code, Product, Signal, 0, 0, Signal = 0, "")
        ' Builds or refreshes the holding's card, which Card looks up by the same code.
        F.Update_Acc_Object(DR)
        Return DR
    End Function

    Private Function Card(F As BelsaVel.FenriRen, Name As String, Code As String) As Control
        ' Cards are panels named AccPn_<code> holding controls named <name>_<code>, e.g. AccQty on
        ' TXF202606 is AccQty_TXF202606 inside AccPn_TXF202606; a missing key gives Nothing.
        Return F.FlowLayoutPanel_Account_List.Controls("AccPn_" & Code).Controls(Name & "_" & Code)
    End Function

    ' The order rows the action builds, oldest first.
    Private Function NewOrders(F As BelsaVel.FenriRen, Act As Action) As List(Of DataRow)
        Dim Rows As New List(Of DataRow)
        ' Only DataRowAction.Add is kept, so later status changes on a row never add it twice.
        Dim Added As DataRowChangeEventHandler = Sub(s, e)
                                                     If e.Action = DataRowAction.Add Then Rows.Add(e.Row)
                                                 End Sub
        ' Table is fetched again for RemoveHandler; this works only while the field still points
        ' at the same DataTable when Act returns.
        AddHandler Table(F, "dt_OrderNo").RowChanged, Added
        Act()
        RemoveHandler Table(F, "dt_OrderNo").RowChanged, Added
        Return Rows
    End Function

    Private Sub WaitFor(Done As Func(Of Boolean))
        ' Five seconds here, not the ten used by Program.WaitFor; on timeout it returns quietly
        ' and the asserts that follow fail instead.
        Dim Until = Now.AddSeconds(5)
        Do Until Done() Or Now > Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Sub SyncOrderFromCardIsSentFilledAndSaved()
        Dim F = OpenMain("元大")
        SimBroker.Server("元大").SetPrice("TXF202606", 17000)
        AddHolding(F, "TXF202606", "TXF", 2)
        ' Order holds the first row added to dt_OrderNo, and Statuses holds that row's 狀態 each
        ' time the row changes.
        Dim Statuses As New List(Of String), Order As DataRow = Nothing
        Dim Seen As DataRowChangeEventHandler = Sub(s, e)
                                                    If Order Is Nothing And e.Action = DataRowAction.Add Then Order = e.Row
                                                    ' This also runs for the Add event itself, so the
                                                    ' first status recorded is the one the row is built
                                                    ' with.
                                                    If e.Row Is Order Then Statuses.Add(Order("狀態"))
                                                End Sub
        AddHandler Table(F, "dt_OrderNo").RowChanged, Seen

        ' The card's AccReOrder button opens the action center's sync prompt; the order is only
        ' sent when that prompt's OK is clicked.
        Click(Card(F, "AccReOrder", "TXF202606"))
        Click(BelsaVel.My.MyProject.Forms.CTActionCenter.Btn_OrderSync_OK)
        RemoveHandler Table(F, "dt_OrderNo").RowChanged, Seen

        ' A row can report the same status more than once, so repeats are dropped before the order
        ' is compared with 建置, 成功, 成交.
        Assert.Equal({"建置", "成功", "成交"}, Statuses.Distinct())
        Assert.Equal("補單", Order("交易模組"))
        ' The seeded signal of 2 is filled in full, and the card's AccQty then shows the same 2.
        Assert.Equal("2", Order("成交數量"))
        ' The order number must have been written to DB/UserOrderNO under the program's start
        ' folder.
        Assert.Contains(Order("委託書號"), IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "DB/UserOrderNO")))
        Assert.Equal("2", Card(F, "AccQty", "TXF202606").Text)
        Assert.NotEmpty(Table(F, "dt_Log").Select("訊息 LIKE '%委託成交%' AND 訊息 LIKE '%TXF202606%'"))
    End Sub

    <Fact>
    Sub UpdateHoldingsShowsTheBrokersEquity()
        Dim F = OpenMain("康和")
        ' Amounts appear as plain digits with no thousands separators.
        Assert.Equal("1000000", F.Lab_Acc_Money_NTD.Text)
        Assert.Equal("50000", F.Lab_Acc_Money_USD.Text)
        Assert.Equal("康和-demo", F.Cmb_Broker_Acc.Text)
    End Sub

    ' A quote lowered in the broker stand-in's file shows as an open loss at the next 更新庫存.
    <Fact>
    Sub EditedQuoteShowsOpenLossOnUpdate()
        Dim F = OpenMain("統一")
        Dim Sim = SimBroker.Server("統一")
        Sim.SetPrice("TMF202703", 17000)
        ' Buys 2 at market at 17000, straight at the broker, before the quote is edited in the
        ' file.
        Sim.SendOrder(F.Cmb_Broker_Acc.Text, "TMF202703", "B", 2, "MKT", 0, "TWD")
        Dim FileName = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Broker", "SimBroker.txt")
        Dim Original = IO.File.ReadAllText(FileName)
        Try
            IO.File.WriteAllText(FileName, Original & "報價,TMF202703,16900" & vbLf)
            ' Moves the write time a minute ahead, so the edited file is newer than any write time
            ' set earlier, even one in the same second.
            IO.File.SetLastWriteTime(FileName, Now.AddMinutes(1))
            Click(F.Btn_Update_Acc)
            ' 2 contracts × (16900 − 17000) gives the expected −200.
            Assert.Equal("-200", F.Lab_Acc_Profit_NTD.Text)
        Finally
            ' The file is restored and the 2 are sold back even when the assert fails, because
            ' other tests here sign in with the same broker name.
            IO.File.WriteAllText(FileName, Original)
            Sim.SendOrder(F.Cmb_Broker_Acc.Text, "TMF202703", "S", 2, "MKT", 0, "TWD")
        End Try
    End Sub

    <Fact>
    Sub PartialFillIsPartlyFilled()
        Dim F = OpenMain("永豐")
        ' The third argument of 1 lets only one contract fill at this quote, which is what leaves
        ' the order partly filled.
        SimBroker.Server("永豐").SetPrice("MXF202606", 17000, 1)
        Dim Holding = AddHolding(F, "MXF202606", "MXF", -3)

        ' Sends the holding's signal of −3 as a 補單 order; Single asserts that exactly one order
        ' row was built.
        Dim Order = NewOrders(F, Sub() F.SetSendBorkerOrder("補單", Holding)).Single()

        Assert.Equal("部份成交", Order("狀態"))
        Assert.Equal("-3", Order("委託數量"))
        Assert.Equal("-1", Order("成交數量"))
        ' The holding follows what filled (−1), not what was ordered (−3).
        Assert.Equal(-1, Holding("庫存"))
    End Sub

    <Fact>
    Sub ReportOfOrderPlacedElsewhereBuildsOneRow()
        Dim F = OpenMain("華南")
        Dim Sim = SimBroker.Server("華南")
        Sim.SetPrice("TMF202606", 17000)

        ' The order is placed at the broker and not through the window, so its row can only come
        ' from the broker's report.
        Dim OrderNo = Sim.SendOrder(F.Cmb_Broker_Acc.Text, "TMF202606", "B", 1, "MKT", 0, "TWD")

        ' Quotes the order number inside the filter; Single below asserts the report did not build
        ' a second row.
        Dim Rows = Table(F, "dt_OrderNo").Select("委託書號='" & OrderNo & "'")
        Assert.Single(Rows)
        Assert.Equal("其他平台", Rows(0)("交易模組"))
        Assert.Equal("成交", Rows(0)("狀態"))
    End Sub

    <Fact>
    Sub RodCancelResendsTheRestAtMarket()
        Dim F = OpenMain("群益")
        Dim Sim = SimBroker.Server("群益")
        Sim.SetPrice("TXF202609", 17100, 1)
        Dim Modules As New DataTable
        ' A minimal module table holding only the columns the ROD module row fills in.
        For Each Name In {"模組名稱", "商品", "委託方式", "ROD方式", "ROD秒數"}
            Modules.Columns.Add(Name)
        Next
        Dim Limit = NewOrders(F, Sub()
                                     ' The module row, a limit order with ROD方式 3 and ROD秒數 0, is
                                     ' registered before the broker order is sent, all inside one
                                     ' NewOrders call; the three False flags are passed as they
                                     ' stand.
                                     F.SetAddOrderNO(Modules.Rows.Add("ROD模組", "TXF", "限價", "3", "0"), False, False, False)
                                     ' A limit buy of 3 at 17100 against a quote that lets only
                                     ' one contract fill.
                                     Sim.SendOrder(F.Cmb_Broker_Acc.Text, "TXF202609", "B", 3, "LMT", 17100, "TWD")
                                 End Sub).Single()
        Assert.Equal("部份成交", Limit("狀態"))

        ' Waits until the limit row gets a 刪單方式, collecting rows added meanwhile; exactly one is
        ' expected, the market order that resends the rest.
        Dim Market = NewOrders(F, Sub() WaitFor(Function() Limit("刪單方式") IsNot DBNull.Value)).Single()
        ' This quote has no third argument, and the market order is asserted as filled only after
        ' it is set.
        Sim.SetPrice("TXF202609", 17110)

        Assert.Equal("ROD3", Limit("刪單方式"))
        Assert.Equal("市價", Market("下單種類"))
        ' 3 ordered − 1 filled leaves the 2 resent at market.
        Assert.Equal("2", Market("委託數量"))
        Assert.Equal("成交", Market("狀態"))
    End Sub

    <Fact>
    Sub CloseOrderClosesOnlyThatMarketAndSimulatesItsGroups()
        Dim F = OpenMain("凱基")
        Dim Sim = SimBroker.Server("凱基")
        Sim.SetPrice("MXF202612", 20000)
        Sim.SetPrice("NQ202612", 21000)
        Sim.SendOrder(F.Cmb_Broker_Acc.Text, "MXF202612", "B", 2, "MKT", 0, "TWD")
        Sim.SendOrder(F.Cmb_Broker_Acc.Text, "NQ202612", "S", 1, "MKT", 0, "USD")
        Click(F.Btn_Update_Acc)
        Dim Groups = Table(F, "dt_Group_Signal")
        ' Clearing the groups first leaves only the two groups this test adds.
        Groups.Clear()
        Dim TwGroup = Groups.Rows.Add(Nothing, Nothing, "台指群組", "G1", "M1", "MXF")
        Dim UsGroup = Groups.Rows.Add(Nothing, Nothing, "美指群組", "G2", "M2", "NQ")
        TwGroup("模擬Check") = False
        UsGroup("模擬Check") = False

        ' Expected effect: only the MXF position (the Taiwan market) is closed, and only the group
        ' trading MXF turns to simulated.
        F.SetCloseOrder(True, False)

        Assert.Equal(0, F.GetAccDatatable("MXF202612")("庫存"))
        Assert.Equal(-1, F.GetAccDatatable("NQ202612")("庫存"))
        Assert.True(TwGroup("模擬Check"))
        Assert.False(UsGroup("模擬Check"))
        ' Checks the broker itself, not only the window, so the close must have reached the
        ' broker.
        Assert.Equal({"NQ202612"}, Sim.GetPositions(F.Cmb_Broker_Acc.Text).Select(Function(P) P.Symbol))
    End Sub

    ' S1 bound to a module through 新增策略; the Adviser then changes its signal, first with trading
    ' off (only the card follows), then on (the difference is bought at the broker's quote), then
    ' twice while the quote has no volume (the working order is cancelled before the next one), and
    ' once more away and back to the holding (the working order is cancelled and nothing is sent).
    <Fact>
    Sub ChangedSignalIsTradedOnlyWhileTradingIsOn()
        ' Signs in with the signal account that Program starts the host with.
        Dim F = MainWindowTests.SignIn("統一", "signal")
        Dim Center = BelsaVel.My.MyProject.Forms.CTActionCenter
        Dim M = BelsaVel.My.MyProject.Forms.FenriRenModule
        ModuleTests.CreateModule(M, "訊號模組")
        Dim Code = M.GetCurrectSymbCode("訊號模組")
        SimBroker.Server("統一").SetPrice(Code, 17000)
        ' Waits until the strategy connection button reads 連線, before any strategy data is written
        ' to the host.
        WaitFor(Function() F.Btn_Strategy_Connect.Text = "連線")
        Dim Adviser = Sub(Signal As String)
                          ' Writes one JSON line to the host's standard input; doubled quotes are
                          ' escaped quotes in Visual Basic.
                          Host.StandardInput.WriteLine("{""Type"":""策略列表"",""Data"":[{""策略名稱"":""S1"",""交易商品"":""MXF"",""報價"":""17000"",""Max"":""5"",""Qty"":""1"",""槓桿倍數"":""1"",""Ratio"":""1"",""訊號"":""" & Signal & """}]}")
                          ' Blocks until the main window's strategy list shows S1 with the new
                          ' signal, so each step works on the updated signal.
                          WaitFor(Function() F.GetStrategyList()?.Rows.Find("S1")?("訊號") = Signal)
                      End Sub
        Try
            ' S1 must be a subscribed plan with a due date far ahead before it can be picked on
            ' the add-signal page.
            Host.StandardInput.WriteLine("{""Type"":""訂閱方案"",""Data"":[{""訂閱方案"":""S1"",""到期日"":""2099/01/01""}]}")
            Adviser("2")
            Click(F.Btn_Add_Group)
            Click(Center.FlowLayoutPanel_Add_Signal.Controls("AddSignal_S1"))
            Click(Center.Btn_Add_Signal_OK)
            ' Lets the action center switch to its module tab before that tab's button is clicked.
            Application.DoEvents()
            Click(Center.FlowLayoutPanel_Add_Module.Controls("AddMoudle_訊號模組"))
            Click(Center.Btn_Add_Module_OK)
            Assert.Equal("2", Card(F, "AccSignalQty", Code).Text)
            ' Turns trading off if it was on, so the next signal change must not send an order.
            If F.Btn_Start2.Checked Then Click(F.Btn_Start2)

            ' With trading off, no order row is built, yet both the card and the group row take
            ' the new signal of 1.
            Assert.Empty(NewOrders(F, Sub() Adviser("1")))
            Assert.Equal("1", Card(F, "AccSignalQty", Code).Text)
            Assert.Equal("1", Table(F, "dt_Group_Signal").Rows.Find("S1")("訊號"))

            Click(F.Btn_Start2)
            ' Turning trading on needs the action center's confirmation as well.
            Click(Center.Btn_TradSwitch_OK)
            ' The card holds nothing and the signal goes to 3, so an order for the difference of 3
            ' is sent and fills at 17000.
            Dim Order = NewOrders(F, Sub() Adviser("3")).Single()
            Assert.Equal("成交", Order("狀態"))
            Assert.Equal("訊號模組", Order("交易模組"))
            Assert.Equal("3", Order("成交數量"))
            Assert.Equal("17000", Order("成交價格"))
            Assert.Equal("3", Card(F, "AccQty", Code).Text)

            ' No volume: the order for 4 stays working and is cancelled when 5 comes, so only the
            ' new difference fills once volume is back.
            SimBroker.Server("統一").SetPrice(Code, 17000, 0)
            Dim Working = NewOrders(F, Sub() Adviser("4")).Single()
            Adviser("5")
            SimBroker.Server("統一").SetPrice(Code, 17000)
            Assert.Equal("刪單", Working("狀態"))
            ' Trace: holding 3, signal 4 sends 1 that stays working; signal 5 cancels it and sends
            ' 2, which fills once volume returns, so 3 + 2 = 5.
            Assert.Equal("5", Card(F, "AccQty", Code).Text)

            SimBroker.Server("統一").SetPrice(Code, 17000, 0)
            ' Holding 5 and signal 6 send an order for 1 that cannot fill with no volume.
            Working = NewOrders(F, Sub() Adviser("6")).Single()
            ' Going back to 5 matches the holding, so the working order is cancelled and no new
            ' order is built.
            Assert.Empty(NewOrders(F, Sub() Adviser("5")))
            SimBroker.Server("統一").SetPrice(Code, 17000)
            Assert.Equal("刪單", Working("狀態"))
            Assert.Equal("5", Card(F, "AccQty", Code).Text)
        Finally
            ' Trading is turned off before S1 and the module are removed, so the cleanup itself
            ' sends nothing, and later tests on this broker find no S1 or 訊號模組.
            If F.Btn_Start2.Checked Then Click(F.Btn_Start2)
            F.Del_Signal_Action("S1")
            M.Cmb_Module.SelectedItem = "訊號模組"
            M.SetDelModuleProgram()
        End Try
    End Sub

    <Fact>
    Sub CannotCloseWithoutLiveGroup()
        Dim F = OpenMain("統一")
        Dim Groups = Table(F, "dt_Group_Signal")
        Groups.Clear()
        ' The only group is simulated (模擬Check True), so there is no live group to close with.
        Groups.Rows.Add(Nothing, Nothing, "模擬群組", "G3", "M3", "TXF")("模擬Check") = True

        Assert.False(F.GetCanCloseOrder(True))
    End Sub
End Class
