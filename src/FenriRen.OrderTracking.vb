Imports System.Text.RegularExpressions

Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seconds a broker has to answer an order (its 建置 row) and to fill a market order.
    ''' </summary>
    Private Const OrderReplySeconds As Integer = 10

    ''' <summary>
    ''' 委託追蹤資料表：部位檢查、市價委託追蹤、選擇權庫存
    ''' </summary>
    Public Sub CreateOrderStatusTables()
        dt_OrderQtyStatus = New DataTable("OrderQtyStatus")
        With dt_OrderQtyStatus.Columns
            .Add("代碼", Type.GetType("System.String"))
            .Add("狀態", Type.GetType("System.Boolean"))
            .Add("通知", Type.GetType("System.Boolean"))
            .Add("時間", Type.GetType("System.String"))
        End With
        dt_OrderQtyStatus.PrimaryKey = {dt_OrderQtyStatus.Columns("代碼")}

        dt_OrderSendStatus = New DataTable("OrderSendStatus")
        dt_OrderSendStatus.Columns.Add("委託書號", Type.GetType("System.String"))
        dt_OrderSendStatus.Columns.Add("時間戳記", Type.GetType("System.DateTime"))
        dt_OrderSendStatus.PrimaryKey = {dt_OrderSendStatus.Columns("委託書號")}

        Try
            TextXML_Acc_ListOP = "UserAcc_ListOP"
            dt_Acc_ListOP = New DataTable("Acc_ListOP")
            With dt_Acc_ListOP.Columns
                .Add("代碼", Type.GetType("System.String"))
                .Add("庫存", Type.GetType("System.Int32"))
                .Add("均價", Type.GetType("System.Double"))
                .Add("更新時間", Type.GetType("System.String"))
            End With
            dt_Acc_ListOP.PrimaryKey = {dt_Acc_ListOP.Columns("代碼")}
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Acc_ListOP) Then dt_Acc_ListOP.ReadXml(Application.StartupPath & "/DB/" & TextXML_Acc_ListOP)
            BindingSource_Account_OP.DataSource = dt_Acc_ListOP
            NotificationPaint_OPCount.Text = dt_Acc_ListOP.Rows.Count
            NotificationPaint_OPCount.Visible = dt_Acc_ListOP.Rows.Count > 0
        Catch ex As Exception
            Log_Add("異常", "初始化選擇權庫存元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 帳戶 buttons show their page: 圖表, 庫存 (the cards), 選擇權 and 委託 (the order grid).
    ''' </summary>
    Private Sub Btn_Account_Page_Click(sender As Object, e As EventArgs) Handles Btn_Account_Chart.Click, Btn_Account_List.Click, Btn_Account_OP.Click, Btn_Account_API.Click
        If sender Is Btn_Account_Chart Then TabControl_Accont.SelectedTab = 帳戶圖表
        If sender Is Btn_Account_List Then TabControl_Accont.SelectedTab = 帳戶明細
        If sender Is Btn_Account_OP Then TabControl_Accont.SelectedTab = 帳戶選擇權
        If sender Is Btn_Account_API Then TabControl_Accont.SelectedTab = 帳戶委託
    End Sub

    Private Sub Btn_Update_Acc_Click(sender As Object, e As EventArgs) Handles Btn_Update_Acc.Click
        ' The progress ring takes the button's place until Timer_UpdateAcc ends the refresh.
        Btn_Update_Acc.Visible = False
        WinProgress_UpdateAcc.Visible = True
        Restart_Acc_Qty()
        Timer_UpdateAcc.Start()
    End Sub

    Private Sub Timer_UpdateAcc_Tick(sender As Object, e As EventArgs) Handles Timer_UpdateAcc.Tick
        Timer_UpdateAcc.Stop()
        WinProgress_UpdateAcc.Visible = False
        Btn_Update_Acc.Visible = True
    End Sub

    ''' <summary>
    ''' 委託單(同步補單/同步清倉)：補單 sends 訊號 - 庫存 lots at market, 清倉 closes the holding.
    ''' </summary>
    Public Sub SetSendBorkerOrder(Kind As String, DR As DataRow)
        If Kind = "清倉" Then
            SetSendBorkerOrder_Close(DR("代碼"), DR("庫存"), DR("商品"))
            Exit Sub
        End If

        SetAddOrderNO_byCloseSync(Kind, False, False, True)

        Dim SymbCode As String = DR("代碼")
        Dim OrderQty As Integer = DR("訊號") - DR("庫存")
        Dim IsTwd = FenriRenModule.GetTWExchange(DR("商品"))

        Select Case CircleBtn_Broker.Text
            Case "元大"
                API_Yuanta.SetSendOrder(SymbCode, OrderQty, IsTwd)
            Case "華南"
                API_Huanan.SetSendOrder(SymbCode, OrderQty)
            Case "永豐"
                If IsTwd Then API_SinoPac.SetSendOrder(SymbCode, OrderQty)
                If IsTwd = False Then API_SinoPac.SetSendOrderF(SymbCode, OrderQty)
            Case "康和"
                If IsTwd Then API_Concord.SetSendOrder(SymbCode, OrderQty)
                If IsTwd = False Then API_Concord.SetSendOrderF(SymbCode, OrderQty)
            Case "凱基"
                If IsTwd Then API_KGI.SetSendOrder(SymbCode, OrderQty)
                If IsTwd = False Then API_KGI.SetSendOrderF(SymbCode, OrderQty)
            Case "群益"
                If IsTwd Then API_Capital.SetSendOrder(SymbCode, OrderQty)
                If IsTwd = False Then API_Capital.SetSendOrderF(SymbCode, OrderQty)
            Case "統一"
                If IsTwd Then API_PFCF.SetSendOrder(SymbCode, OrderQty)
                If IsTwd = False Then API_PFCF.SetSendOrderF(SymbCode, OrderQty)
        End Select
    End Sub

    ''' <summary>
    ''' 刪除該商品委託中的單子：the sync order replaces them, so a ROD方式 3 order is not resent at market.
    ''' </summary>
    Public Sub SetCloseCurrentOrderNO(Kind As String, Code As Object)
        Dim Exchange = FenriRenModule.GetExchangeName(GetAccDatatable(Code)("商品"))
        Dim DR As DataRow() = dt_OrderNo.Select("商品代碼='" & Code.ToString.Replace("'", "''") & "' AND 狀態 IN ('成功','預掛','部份成交') AND 刪單時間 IS NULL")
        For Each OrderRow In DR
            OrderRow("ROD方式") = 1
            OrderRow("刪單方式") = Kind
            OrderRow("刪單時間") = Now.ToString("HH:mm:ss")
            Log_Add("委託", "【交易商品 : " & Code & "】【同步" & Kind & "，刪除委託中單子】【委託書號 : " & OrderRow("委託書號") & "】", True, False)
            SetSendBorkerOrder_CloseOrder(OrderRow, OrderRow("委託數量") - OrderRow("成交數量"), Exchange)
        Next
    End Sub

    ''' <summary>
    ''' ROD逾時：a limit order still open ROD秒數 after it was built is cancelled (ROD方式 3 then
    ''' resends the rest at market when the cancel is reported).
    ''' </summary>
    Private Sub Timer_ROD_Check_Tick(sender As Object, e As EventArgs) Handles Timer_ROD_Check.Tick
        Dim DR As DataRow() = dt_OrderNo.Select("ROD確認 = True AND 狀態 IN ('建置','成功','預掛','部份成交') AND 刪單時間 IS NULL")
        If DR.Count = 0 Then
            Timer_ROD_Check.Stop()
            Exit Sub
        End If
        For Each OrderRow In DR
            If OrderRow("狀態") = "建置" OrElse (Now - CDate(OrderRow("時間戳記"))).TotalSeconds < OrderRow("ROD秒數") Then Continue For
            OrderRow("刪單方式") = "ROD" & OrderRow("ROD方式")
            OrderRow("刪單時間") = Now.ToString("HH:mm:ss")
            Log_Add("委託", "【交易商品 : " & OrderRow("商品代碼") & "】【ROD逾時刪單】【交易模組 : " & OrderRow("交易模組") & "】【委託書號 : " & OrderRow("委託書號") & "】", True, False)
            SetSendBorkerOrder_CloseOrder(OrderRow, OrderRow("委託數量") - OrderRow("成交數量"), FenriRenModule.GetExchangeName(OrderRow("商品名稱")))
        Next
    End Sub

    ''' <summary>
    ''' 建置逾時：a row the broker never answered is removed, oldest first.
    ''' </summary>
    Private Sub Timer_Create_Check_Tick(sender As Object, e As EventArgs) Handles Timer_Create_Check.Tick
        Dim DR As DataRow() = dt_OrderNo.Select("狀態='建置'")
        If DR.Count = 0 Then
            Timer_Create_Check.Stop()
            Exit Sub
        End If
        For Each OrderRow In DR
            If (Now - CDate(OrderRow("時間戳記"))).TotalSeconds < OrderReplySeconds Then Exit For
            Log_Add("異常", "【交易模組 : " & OrderRow("交易模組") & "】【券商未回報委託，刪除建置單】", True, True)
            SetDelOrderNO_Error()
        Next
    End Sub

    ''' <summary>
    ''' 市價委託追蹤：the order number and the time it was first seen.
    ''' </summary>
    Public Sub SetOrderSendTable(DR As DataRow)
        If dt_OrderSendStatus.Rows.Find(DR("委託書號")) IsNot Nothing Then Exit Sub
        dt_OrderSendStatus.Rows.Add(DR("委託書號"), Now)
        Timer_CheckSendOrder.Start()
    End Sub

    ''' <summary>
    ''' 市價逾時：a tracked market order not filled, cancelled or refused in time is reported once.
    ''' </summary>
    Private Sub Timer_CheckSendOrder_Tick(sender As Object, e As EventArgs) Handles Timer_CheckSendOrder.Tick
        For Each SendRow In dt_OrderSendStatus.Select()
            Dim DR As DataRow = GetOrderID(SendRow("委託書號")).FirstOrDefault()
            If DR IsNot Nothing AndAlso {"成交", "刪單", "失敗"}.Contains(DR("狀態").ToString) = False Then
                If (Now - CDate(SendRow("時間戳記"))).TotalSeconds < OrderReplySeconds Then Continue For
                Log_Add("異常", "【交易商品 : " & DR("商品代碼") & "】【市價委託逾時未成交】【委託數量 : " & DR("委託數量") & "、成交數量 : " & DR("成交數量") & "】【交易模組 : " & DR("交易模組") & "】【委託書號 : " & DR("委託書號") & "】", True, True)
            End If
            SendRow.Delete()
        Next
        If dt_OrderSendStatus.Rows.Count = 0 Then Timer_CheckSendOrder.Stop()
    End Sub

    ''' <summary>
    ''' 成交數量 after a report: the lots it fills are added to the order and to the symbol's holding.
    ''' </summary>
    ''' <param name="OK_Price">True when the fill price differs from the row's last one.</param>
    Public Function Update_Acc_DealQty(Status As Object, Symb As Object, Price As Object, DealQty As Object, OK_Qty As Object, OK_Price As Object) As Object
        Dim Lots As Integer = Val(OK_Qty)
        If Lots = 0 Or Status = "刪單" Or Status = "失敗" Then Return DealQty

        Dim DR As DataRow = GetAccDatatable(Symb)
        If DR IsNot Nothing Then
            Dim Qty As Integer = If(IsDBNull(DR("庫存")), 0, DR("庫存"))
            DR("均價") = GetAvgPrice(Qty, If(IsDBNull(DR("均價")), 0, DR("均價")), Lots, Val(Price))
            DR("庫存") = Qty + Lots
            DR("狀態") = DR("訊號").Equals(DR("庫存"))
            DR("時間") = Now.ToString("HH:mm:ss")
            Update_Acc_Object(DR)
        End If
        Return Val(DealQty) + Lots
    End Function

    ''' <summary>
    ''' Average price after Lots more at Price: adding to a holding averages in, reducing keeps it,
    ''' turning it over starts at Price, and nothing held is 0.
    ''' </summary>
    Private Function GetAvgPrice(Qty As Integer, AvgPrice As Double, Lots As Integer, Price As Double) As Double
        If Qty + Lots = 0 Then Return 0
        If Qty = 0 Or Math.Sign(Qty) = Math.Sign(Lots) Then Return Math.Round((AvgPrice * Math.Abs(Qty) + Price * Math.Abs(Lots)) / Math.Abs(Qty + Lots), 2)
        If Math.Abs(Lots) > Math.Abs(Qty) Then Return Price
        Return AvgPrice
    End Function

    ''' <summary>
    ''' 券商庫存：dt holds 代碼, 商品, 庫存, 均價 of every position the broker reports; symbols not
    ''' reported hold nothing. Options go to the option list.
    ''' </summary>
    Public Sub Update_Acc_BrokerQty(dt As DataTable)
        Dim Held As New Dictionary(Of String, DataRow)
        For Each BR As DataRow In dt.Rows
            If GetIsOptionSymb(BR("代碼")) Then
                Update_Acc_OP_Qty(BR("代碼"), BR("均價"), BR("庫存"), False)
                Continue For
            End If
            Held(BR("代碼")) = BR
            If GetAccDatatable(BR("代碼")) Is Nothing Then
                Dim NewRow = dt_Acc_List.NewRow
                NewRow("代碼") = BR("代碼")
                NewRow("商品") = BR("商品")
                NewRow("訊號") = 0
                dt_Acc_List.Rows.Add(NewRow)
            End If
        Next
        For Each OP In dt_Acc_ListOP.Select()
            If dt.Select("代碼='" & OP("代碼").ToString.Replace("'", "''") & "'").Count = 0 Then Update_Acc_OP_Qty(OP("代碼"), 0, 0, False)
        Next

        For Each DR In dt_Acc_List.Select()
            DR("庫存") = If(Held.ContainsKey(DR("代碼")), Held(DR("代碼"))("庫存"), 0)
            DR("均價") = If(Held.ContainsKey(DR("代碼")), Held(DR("代碼"))("均價"), 0)
            DR("狀態") = DR("訊號").Equals(DR("庫存"))
            DR("時間") = Now.ToString("HH:mm:ss")
            Update_Acc_Object(DR)
        Next
        dt_Acc_List.WriteXml(Application.StartupPath & "/DB/" & TextXML_Acc_List)
        SetTotalStatus()
    End Sub

    ''' <summary>
    ''' 庫存卡片：the card of a holding is built the first time, then follows the row.
    ''' </summary>
    Public Sub Update_Acc_Object(DR As DataRow)
        Dim Code As String = DR("代碼")
        Dim QtyStatus As Boolean = DR("狀態") IsNot DBNull.Value AndAlso DR("狀態")
        If FlowLayoutPanel_Account_List.Controls.ContainsKey("AccPn_" & Code) = False Then
            Create_Acc_Object(DR("商品").ToString, Code, DR("均價").ToString, DR("訊號").ToString, DR("庫存").ToString, DR("時間").ToString, QtyStatus)
            Exit Sub
        End If
        With FlowLayoutPanel_Account_List.Controls("AccPn_" & Code).Controls
            .Item("AccAvgPrice_" & Code).Text = DR("均價").ToString
            .Item("AccSignalQty_" & Code).Text = DR("訊號").ToString
            .Item("AccQty_" & Code).Text = DR("庫存").ToString
            .Item("AccTime_" & Code).Text = DR("時間").ToString
            CType(.Item("AccStatus_" & Code), Guna.UI2.WinForms.Guna2CircleButton).Checked = QtyStatus
        End With
    End Sub

    ''' <summary>
    ''' An option code carries a strike and call or put: TXO17000L4 (TAIFEX), TXO202606C17000.
    ''' </summary>
    Public Function GetIsOptionSymb(Symb As String) As Boolean
        Return Regex.IsMatch(Symb, "^[A-Z]{2}[A-Z0-9](\d{3,}[A-X]\d|\d{6}[CP]\d+)$")
    End Function

    ''' <summary>
    ''' 選擇權庫存：Status True adds a fill of Qty lots at Price, False sets what the broker holds.
    ''' </summary>
    Public Sub Update_Acc_OP_Qty(Symb As Object, Price As Object, Qty As Object, Status As Boolean)
        Dim DR As DataRow = dt_Acc_ListOP.Rows.Find(Symb)
        If DR Is Nothing Then DR = dt_Acc_ListOP.Rows.Add(Symb, 0, 0)
        Dim NewQty As Integer = If(Status, DR("庫存") + Val(Qty), Val(Qty))
        DR("均價") = If(Status, GetAvgPrice(DR("庫存"), DR("均價"), Val(Qty), Val(Price)), Val(Price))
        DR("庫存") = NewQty
        DR("更新時間") = Now.ToString("HH:mm:ss")
        If NewQty = 0 Then DR.Delete()
        dt_Acc_ListOP.AcceptChanges()
        NotificationPaint_OPCount.Text = dt_Acc_ListOP.Rows.Count
        NotificationPaint_OPCount.Visible = dt_Acc_ListOP.Rows.Count > 0
        dt_Acc_ListOP.WriteXml(Application.StartupPath & "/DB/" & TextXML_Acc_ListOP)
    End Sub

    ''' <summary>
    ''' 部位通知 for a symbol waits for Timer_OrderNotSyncToNotice, so the fills of one order give one notice.
    ''' </summary>
    Public Sub SetOrderNotSyncToNotice(ByVal Symb As String)
        Dim DR As DataRow = GetAccDatatable(Symb)
        If DR Is Nothing Then Exit Sub
        SetCheckOrderQty(Symb, DR("狀態"), False)
        Timer_OrderNotSyncToNotice.Stop()
        Timer_OrderNotSyncToNotice.Start()
    End Sub

    Private Sub Timer_OrderNotSyncToNotice_Tick(sender As Object, e As EventArgs) Handles Timer_OrderNotSyncToNotice.Tick
        Timer_OrderNotSyncToNotice.Stop()
        For Each QtyRow In dt_OrderQtyStatus.Select("通知 = False")
            Dim DR As DataRow = GetAccDatatable(QtyRow("代碼"))
            If DR Is Nothing Then QtyRow.Delete() Else SetOrderNotSyncToNotice(DR)
        Next
    End Sub

    ''' <summary>
    ''' 部位檢查紀錄：a symbol's position status and whether it has been noticed.
    ''' </summary>
    Public Sub SetCheckOrderQty(Code As Object, Status As Object, Check As Boolean)
        Dim DR As DataRow = dt_OrderQtyStatus.Rows.Find(Code)
        If DR Is Nothing Then DR = dt_OrderQtyStatus.Rows.Add(Code)
        DR("狀態") = Status
        DR("通知") = Check
        DR("時間") = Now.ToString("HH:mm:ss")
    End Sub

    ''' <summary>
    ''' 部位正常 while every holding matches its signal.
    ''' </summary>
    Public Sub SetTotalStatus()
        Dim AllRight As Boolean = dt_Acc_List.Select("狀態 = False").Count = 0
        Lab_TotalStatus.Text = If(AllRight, "部位正常", "部位異常")
        Btn_TotalStatus.Checked = AllRight
    End Sub

    ''' <summary>
    ''' Status image of an order row: a working order shows 刪單 while its cancel is on the way.
    ''' </summary>
    Public Function GetBitmap(Status As Object, OrderType As Object, DR As DataRow) As Bitmap
        Select Case Status
            Case "建置" : Return My.Resources.建置
            Case "成交" : Return My.Resources.checkbox_circle_fill_g
            Case "部份成交" : Return My.Resources.checkbox_circle_fill_y
            Case "刪單" : Return My.Resources.刪單
            Case "失敗" : Return My.Resources.error_warning_line_p
        End Select
        If Not IsDBNull(DR("刪單時間")) Then Return My.Resources.刪單
        Return If(GetOrderIsMarketType(OrderType.ToString), My.Resources.checkbox_blank_circle_line_g, My.Resources.checkbox_circle_fill_b)
    End Function

    ''' <summary>
    ''' e模式：orders follow the copy-trading service instead of the broker.
    ''' </summary>
    Public Function GetIseToroModele() As Boolean
        Return eToroStatus
    End Function

    ''' <summary>
    ''' The order grid moves to the row just built.
    ''' </summary>
    Public Sub SetSelectLast_ROD_Table()
        BindingSource_OrderNO.MoveLast()
        If DataGridView_Account_API.Rows.Count > 0 Then DataGridView_Account_API.FirstDisplayedScrollingRowIndex = DataGridView_Account_API.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' A group's row after its trading state changed: 模擬Img follows 模擬Check, the list is saved and
    ''' the cards' signals are recomputed.
    ''' </summary>
    Public Sub Update_Signal_Object(DR As DataRow)
        Dim ImageToByTes As New System.Drawing.ImageConverter
        DR("模擬Img") = ImageToByTes.ConvertTo(If(DR("模擬Check"), My.Resources.toggle_line_g, My.Resources.checkbox_blank_line), Type.GetType("System.Byte[]"))
        dt_Group_Signal.WriteXml(Application.StartupPath & "/DB/" & TextXML_Group_Signal)
        Update_Acc_SignalQty()
    End Sub
End Class
