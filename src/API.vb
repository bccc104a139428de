' Routes every broker's order traffic through one shared module. Each broker module below passes
' API_Broker its broker name and a market flag, and API_Broker uses that name to look up the
' SimBroker server. Every public call first runs GetAccount, which signs the login ID in,
' refreshes the account box and returns the chosen account, or Nothing, which ends the call.
' Orders, cancels and position and money queries then go to the server with that account. Their
' results land in FenriRen's controls, and asynchronous reports come back through one handler
' registered per broker.
Imports Broker

''' <summary>
''' The brokers' order APIs (API_Yuanta … API_PFCF) share this session: the login window's ID is
''' signed in to the chosen broker's server once, its accounts fill 下單帳戶, orders and cancels go
''' out for the account chosen there, and the broker's reports come back as the main window's
''' order, holding and equity updates. Quantities are signed: positive buys, negative sells.
''' </summary>
Friend Module API_Broker
    ''' <summary>
    ''' Keyed by broker name, holding the ID last signed in. Its presence marks that the report
    ''' handler is already attached, and a changed ID is what triggers the success log line.
    ''' </summary>
    Private ReadOnly LoginID As New Dictionary(Of String, String)

    ''' <summary>
    ''' 下單帳戶 of the broker, signing in first when needed; Nothing when the broker refuses.
    ''' </summary>
    Public Function GetAccount(BrokerName As String) As String
        ' Login runs on every call, not only the first. Any exception marks the broker
        ' disconnected and returns Nothing, which each caller below treats as a reason to stop.
        Dim Server = SimBroker.Server(BrokerName)
        Dim ID = CTLogin.TB_Login_ID.Text
        Dim Accounts As String()
        Try
            Accounts = Server.Login(ID)
        Catch ex As Exception
            FenriRen.SetBrokerConnectStatus(False)
            FenriRen.SetBrokerCast(False, "未登入")
            FenriRen.Log_Add("異常", "【" & BrokerName & "API】登入失敗，" & ex.Message, True, True)
            Return Nothing
        End Try
        ' Attached only on a broker's first successful login, so repeated calls do not stack
        ' handlers. It must come before LoginID is written below, because that write is what marks
        ' the broker as seen.
        If Not LoginID.ContainsKey(BrokerName) Then AddHandler Server.OrderReport, Sub(R) SetReport(BrokerName, R)
        ' Logs only on a first login or when the login window's ID differs from the last one, so
        ' routine calls stay silent.
        If Not LoginID.ContainsKey(BrokerName) OrElse LoginID(BrokerName) <> ID Then
            FenriRen.Log_Add("系統", "【" & BrokerName & "API】登入成功，帳號 : " & String.Join("、", Accounts), True, True)
        End If
        LoginID(BrokerName) = ID

        With FenriRen.Cmb_Broker_Acc
            ' The list is rebuilt and its first account selected only when the current text is
            ' missing from the items or from the accounts just returned. Otherwise the user's
            ' choice is kept.
            If Not .Items.Contains(.Text) OrElse Not Accounts.Contains(.Text) Then
                .Items.Clear()
                .Items.AddRange(Accounts)
                .SelectedIndex = 0
            End If
        End With
        FenriRen.SetBrokerConnectStatus(True)
        FenriRen.SetBrokerCast(True, "正常")
        ' Returns whatever the combo box shows, so the selection there decides which account every
        ' order, cancel and query uses.
        Return FenriRen.Cmb_Broker_Acc.Text
    End Function

    ''' <summary>
    ''' Market order of Qty lots; without a session the 建置 row waiting for it is dropped.
    ''' </summary>
    Public Sub SendOrder(BrokerName As String, SymbCode As String, Qty As Integer, IsTwd As Boolean)
        ' The price 0 goes with MKT.
        SendOrder(BrokerName, SymbCode, Qty, IsTwd, "MKT", 0)
    End Sub

    ''' <summary>
    ''' A trading module's order, sent as its 委託方式 says; a limit order takes the broker's last price.
    ''' </summary>
    Public Sub SendOrder(BrokerName As String, SelModule As DataRow, Qty As Integer, IsTwd As Boolean)
        Dim SymbCode = FenriRenModule.GetCurrectSymbCode(SelModule("模組名稱"))
        ' For a limit order, the price is read from the server at send time, not taken from the
        ' row.
        If FenriRen.GetOrderIsMarketType(SelModule("委託方式").ToString) Then
            SendOrder(BrokerName, SymbCode, Qty, IsTwd, "MKT", 0)
        Else
            SendOrder(BrokerName, SymbCode, Qty, IsTwd, "LMT", SimBroker.Server(BrokerName).GetPrice(SymbCode))
        End If
    End Sub

    Private Sub SendOrder(BrokerName As String, SymbCode As String, Qty As Integer, IsTwd As Boolean, PriceType As String, Price As Double)
        ' The sign of Qty picks the side. For example, Qty -3 goes out as S for 3 lots, and Qty 2
        ' as B for 2 lots. IsTwd picks the currency string TWD or USD.
        Dim Account = GetAccount(BrokerName)
        If Account Is Nothing Then
            FenriRen.SetDelOrderNO_Error()
            Exit Sub
        End If
        SimBroker.Server(BrokerName).SendOrder(Account, SymbCode, If(Qty < 0, "S", "B"), Math.Abs(Qty), PriceType, Price, If(IsTwd, "TWD", "USD"))
    End Sub

    ''' <summary>
    ''' Cancels Qty open lots of the order in the row.
    ''' </summary>
    Public Sub CancelOrder(BrokerName As String, OrderNoModule As DataRow, Qty As Integer)
        Dim Account = GetAccount(BrokerName)
        If Account Is Nothing Then Exit Sub
        ' Math.Abs makes the cancel quantity unsigned, so callers may pass a signed quantity. The
        ' order is identified by the row's 委託書號 text.
        SimBroker.Server(BrokerName).CancelOrder(Account, OrderNoModule("委託書號").ToString, Math.Abs(Qty))
    End Sub

    ''' <summary>
    ''' The broker's positions become the holdings of the main window.
    ''' </summary>
    Public Sub GetAccountOrder(BrokerName As String)
        Dim Account = GetAccount(BrokerName)
        If Account Is Nothing Then Exit Sub
        ' These four columns and their types are the shape Update_Acc_BrokerQty receives. Average
        ' prices are rounded to two decimals, so 17250.456 becomes 17250.46.
        Dim dt As New DataTable
        dt.Columns.Add("代碼", GetType(String))
        dt.Columns.Add("商品", GetType(String))
        dt.Columns.Add("庫存", GetType(Integer))
        dt.Columns.Add("均價", GetType(Double))
        For Each P In SimBroker.Server(BrokerName).GetPositions(Account)
            dt.Rows.Add(P.Symbol, P.Product, P.Qty, Math.Round(P.AvgPrice, 2))
        Next
        FenriRen.Update_Acc_BrokerQty(dt)
    End Sub

    ''' <summary>
    ''' 權益總數, 未平損益 and 累計盈虧 per currency.
    ''' </summary>
    Public Sub GetAccountMoney(BrokerName As String)
        Dim Account = GetAccount(BrokerName)
        If Account Is Nothing Then Exit Sub
        ' Any currency other than TWD goes to the USD labels. TWD figures are rounded to whole
        ' numbers and the others to two decimals.
        For Each M In SimBroker.Server(BrokerName).GetMoney(Account)
            With FenriRen
                If M.Currency = "TWD" Then
                    .Lab_Acc_Money_NTD.Text = Math.Round(M.Equity)
                    .Lab_Acc_Profit_NTD.Text = Math.Round(M.OpenProfit)
                    .Lab_Acc_SumProfit_NTD.Text = Math.Round(M.Realized)
                Else
                    .Lab_Acc_Money_USD.Text = Math.Round(M.Equity, 2)
                    .Lab_Acc_Profit_USD.Text = Math.Round(M.OpenProfit, 2)
                    .Lab_Acc_SumProfit_USD.Text = Math.Round(M.Realized, 2)
                End If
            End With
        Next
        FenriRen.SetMoneyManageCheck()
    End Sub

    ''' <summary>
    ''' A report of the account in use: an accepted order updates its 建置 row, a fill or cancel
    ''' the row of its order number; a refusal is logged.
    ''' </summary>
    Private Sub SetReport(BrokerName As String, R As SimReport)
        ' A report is dropped unless the main window's broker button shows this broker and the
        ' report's account is the one in the combo box. This way, reports for a broker or account
        ' the user has switched away from do not touch the rows.
        If FenriRen.CircleBtn_Broker.Text <> BrokerName Or R.Account <> FenriRen.Cmb_Broker_Acc.Text Then Exit Sub
        ' Restores the signed convention from unsigned report quantities: a sell of 2 becomes -2,
        ' and any side other than S counts as a buy.
        Dim Sign = If(R.BS = "S", -1, 1)
        ' Any price type other than MKT is shown as a limit order.
        Dim OrderType = If(R.PriceType = "MKT", "市價", "限價")
        Select Case R.Kind
            Case "委託"
                FenriRen.SetUpdateOrderNO("成功", R.Symbol, OrderType, R.BS, R.OrderNo, R.Price, R.Qty * Sign, 0, 0)
            Case "委託失敗"
                FenriRen.Log_Add("異常", "【" & BrokerName & "API】【交易商品 : " & R.Symbol & "】【委託失敗】" & R.Message, True, True)
                ' After logging, the refusal is still passed on with status 失敗, so the order's row
                ' receives the failure.
                FenriRen.SetUpdateOrderNO("失敗", R.Symbol, OrderType, R.BS, R.OrderNo, R.Price, R.Qty * Sign, 0, 0)
            Case "成交"
                ' A fill carries the order side's sign, so a sell fill of 1 arrives as -1.
                FenriRen.SetUpdateOrderbyNO("成交", R.Symbol, R.OrderNo, R.FillPrice, R.FillQty * Sign)
            Case "刪單"
                ' A cancel passes quantity 0 along with the report's FillPrice.
                FenriRen.SetUpdateOrderbyNO("刪單", R.Symbol, R.OrderNo, R.FillPrice, 0)
            Case "刪單失敗"
                ' A failed cancel is only logged, and no row is updated.
                FenriRen.Log_Add("異常", "【" & BrokerName & "API】【委託書號 : " & R.OrderNo & "】【刪單失敗】" & R.Message, True, True)
        End Select
    End Sub
End Module

''' <summary>元大: one API for both markets.</summary>
Public Module API_Yuanta
    ''' <summary>
    ''' Here the market comes from the caller's IsTwd flag.
    ''' </summary>
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer, IsTwd As Boolean)
        API_Broker.SendOrder("元大", SymbCode, Qty, IsTwd)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        ' For module orders the market comes from the row: 交易所 equal to TAIFEX means TWD, and
        ' anything else means USD.
        API_Broker.SendOrder("元大", SelModule, Qty, SelModule("交易所") = "TAIFEX")
    End Sub
    ''' <summary>
    ''' This differs from the order overload above only by its third argument, and it cancels
    ''' instead of sending.
    ''' </summary>
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("元大", OrderNoModule, Qty)
    End Sub
    ''' <summary>
    ''' These queries only name the broker; the sign-in and the work happen in API_Broker.
    ''' </summary>
    Public Sub GetAccountOrder()
        API_Broker.GetAccountOrder("元大")
    End Sub
    Public Sub GetAccountMoney()
        API_Broker.GetAccountMoney("元大")
    End Sub
End Module

''' <summary>華南: domestic futures only; holdings and equity through its web query.</summary>
Public Module API_Huanan
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer)
        ' Every order overload in this module passes True, so its orders always carry TWD.
        API_Broker.SendOrder("華南", SymbCode, Qty, True)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("華南", SelModule, Qty, True)
    End Sub
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("華南", OrderNoModule, Qty)
    End Sub
    ''' <summary>
    ''' These run the same API_Broker queries as the other brokers' GetAccountOrder and
    ''' GetAccountMoney.
    ''' </summary>
    Public Sub GetAccOrder_Web()
        API_Broker.GetAccountOrder("華南")
    End Sub
    Public Sub GetAccMoney_Web()
        API_Broker.GetAccountMoney("華南")
    End Sub
End Module

''' <summary>永豐: SetSendOrder for domestic futures, SetSendOrderF for foreign.</summary>
Public Module API_SinoPac
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("永豐", SymbCode, Qty, True)
    End Sub
    ''' <summary>
    ''' The F overloads pass False, so their orders carry USD, while the plain overloads pass TWD.
    ''' </summary>
    Public Sub SetSendOrderF(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("永豐", SymbCode, Qty, False)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("永豐", SelModule, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("永豐", SelModule, Qty, False)
    End Sub
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("永豐", OrderNoModule, Qty)
    End Sub
    ''' <summary>
    ''' The F cancel sends exactly the same cancel as the plain overload, since a cancel goes by
    ''' order number alone.
    ''' </summary>
    Public Sub SetSendOrderF(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("永豐", OrderNoModule, Qty)
    End Sub
    Public Sub GetAccountOrder()
        API_Broker.GetAccountOrder("永豐")
    End Sub
    Public Sub GetAccountMoney()
        API_Broker.GetAccountMoney("永豐")
    End Sub
End Module

''' <summary>康和: SetSendOrder for domestic futures, SetSendOrderF for foreign.</summary>
Public Module API_Concord
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer)
        ' The broker name string is the key into SimBroker.Server and LoginID, so each wrapper
        ' must spell it the same way.
        API_Broker.SendOrder("康和", SymbCode, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("康和", SymbCode, Qty, False)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("康和", SelModule, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("康和", SelModule, Qty, False)
    End Sub
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("康和", OrderNoModule, Qty)
    End Sub
    Public Sub SetSendOrderF(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("康和", OrderNoModule, Qty)
    End Sub
    Public Sub GetAccountOrder()
        API_Broker.GetAccountOrder("康和")
    End Sub
    Public Sub GetAccountMoney()
        API_Broker.GetAccountMoney("康和")
    End Sub
End Module

''' <summary>凱基: SetSendOrder for domestic futures, SetSendOrderF for foreign.</summary>
Public Module API_KGI
    ''' <summary>
    ''' The same domestic and foreign mapping as the modules above, for broker 凱基.
    ''' </summary>
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("凱基", SymbCode, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("凱基", SymbCode, Qty, False)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("凱基", SelModule, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("凱基", SelModule, Qty, False)
    End Sub
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("凱基", OrderNoModule, Qty)
    End Sub
    Public Sub SetSendOrderF(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("凱基", OrderNoModule, Qty)
    End Sub
    Public Sub GetAccountOrder()
        API_Broker.GetAccountOrder("凱基")
    End Sub
    Public Sub GetAccountMoney()
        API_Broker.GetAccountMoney("凱基")
    End Sub
End Module

''' <summary>群益: SetSendOrder for domestic futures, SetSendOrderF for foreign.</summary>
Public Module API_Capital
    ''' <summary>
    ''' The same domestic and foreign mapping as the modules above, for broker 群益.
    ''' </summary>
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("群益", SymbCode, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("群益", SymbCode, Qty, False)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("群益", SelModule, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("群益", SelModule, Qty, False)
    End Sub
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("群益", OrderNoModule, Qty)
    End Sub
    Public Sub SetSendOrderF(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("群益", OrderNoModule, Qty)
    End Sub
    Public Sub GetAccountOrder()
        API_Broker.GetAccountOrder("群益")
    End Sub
    Public Sub GetAccountMoney()
        API_Broker.GetAccountMoney("群益")
    End Sub
End Module

''' <summary>統一: SetSendOrder for domestic futures, SetSendOrderF for foreign.</summary>
Public Module API_PFCF
    ''' <summary>
    ''' The same domestic and foreign mapping as the modules above, for broker 統一.
    ''' </summary>
    Public Sub SetSendOrder(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("統一", SymbCode, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SymbCode As String, Qty As Integer)
        API_Broker.SendOrder("統一", SymbCode, Qty, False)
    End Sub
    Public Sub SetSendOrder(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("統一", SelModule, Qty, True)
    End Sub
    Public Sub SetSendOrderF(SelModule As DataRow, Qty As Short)
        API_Broker.SendOrder("統一", SelModule, Qty, False)
    End Sub
    Public Sub SetSendOrder(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("統一", OrderNoModule, Qty)
    End Sub
    Public Sub SetSendOrderF(OrderNoModule As DataRow, Qty As Short, Exchange As String)
        API_Broker.CancelOrder("統一", OrderNoModule, Qty)
    End Sub
    Public Sub GetAccountOrder()
        API_Broker.GetAccountOrder("統一")
    End Sub
    Public Sub GetAccountMoney()
        ' Like every call here, this signs in first through GetAccount and leaves the labels
        ' unchanged if that fails.
        API_Broker.GetAccountMoney("統一")
    End Sub
End Module
