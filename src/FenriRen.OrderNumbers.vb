' Keeps the order-number table that tracks each order from the moment it is placed to its final
' fill or cancellation, and saves it as XML under the DB folder. Placing an order first adds a
' placeholder row with status 建置. The next broker acknowledgement fills the first such
' placeholder. A report for an order not placed here first gets a fresh 其他平台 placeholder, which is
' then filled. Fill and cancel reports find the row by its full order number or by its last six
' characters. They then move the status forward and trigger logging, position checks, ROD resends
' and account updates. Placeholders carry no key, so a report pairs with whichever 建置 row the
' table returns first.
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports BelsaVel.CTStruct
Imports HNTradeAPI
Imports Telegram.Bot

Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The schema is built before the saved XML is loaded, so stored rows are read into these typed
    ''' columns. Any 建置 rows carried over from the file are then dropped so a new report cannot pair
    ''' with a stale placeholder.
    ''' </summary>
    Public Sub CreateOrderNoTable()
        Try
            Me.dt_OrderNo = New DataTable("OrderNo")

            With Me.dt_OrderNo
                .Columns.Add("狀態", System.Type.GetType("System.String"))
                .Columns.Add("狀態Img", System.Type.GetType("System.Byte[]"))

                .Columns.Add("商品名稱", System.Type.GetType("System.String"))
                .Columns.Add("商品代碼", System.Type.GetType("System.String"))

                .Columns.Add("下單種類", System.Type.GetType("System.String"))
                .Columns.Add("買賣別", System.Type.GetType("System.String"))

                .Columns.Add("委託書號", System.Type.GetType("System.String"))
                .Columns.Add("委託價格", System.Type.GetType("System.String"))
                .Columns.Add("委託數量", System.Type.GetType("System.String"))

                .Columns.Add("成交價格", System.Type.GetType("System.String"))
                .Columns.Add("成交數量", System.Type.GetType("System.String"))

                .Columns.Add("交易模組", System.Type.GetType("System.String"))

                .Columns.Add("ROD確認", System.Type.GetType("System.Boolean"))
                .Columns.Add("ROD方式", System.Type.GetType("System.String"))
                .Columns.Add("ROD秒數", System.Type.GetType("System.Int32"))

                .Columns.Add("刪單方式", System.Type.GetType("System.String"))
                .Columns.Add("刪單時間", System.Type.GetType("System.String"))
                .Columns.Add("更新時間", System.Type.GetType("System.String"))

                .Columns.Add("資控清倉", System.Type.GetType("System.Boolean"))
                .Columns.Add("市價轉倉", System.Type.GetType("System.Boolean"))
                .Columns.Add("同步補單", System.Type.GetType("System.Boolean"))

                .Columns.Add("時間戳記", System.Type.GetType("System.DateTime"))
            End With

            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/DB/UserOrderNO") Then
                Me.dt_OrderNo.ReadXml(Application.StartupPath + "/DB/UserOrderNO")
            End If

            BindingSource_OrderNO.DataSource = Me.dt_OrderNo

            SetDelCreateOrderTable()

        Catch ex As Exception
            Log_Add("異常", "初始化委託單明細元件，" + ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every row still in the 建置 state; when there are none, the loop body never runs.
    ''' </summary>
    Public Sub SetDelCreateOrderTable()
        Dim DR = Me.dt_OrderNo.Select("狀態='建置'")
        Dim Count = DR.Count - 1
        For index = Count To 0 Step -1
            DR(index).Delete()
        Next
    End Sub

    ''' <summary>
    ''' Adds the placeholder for an order a trading module is about to send, copying the product and
    ''' module from the module row. The broker fields stay empty until SetUpdateOrderNO fills this
    ''' row.
    ''' </summary>
    Public Sub SetAddOrderNO(ByVal SelModule As DataRow, CloseQty As Boolean, ChangeQty As Boolean, SyncQty As Boolean)
        Dim ImageToByTes As New System.Drawing.ImageConverter
        With Me.dt_OrderNo
            Dim DR As DataRow = .NewRow

            DR("狀態") = "建置"
            DR("狀態Img") = ImageToByTes.ConvertTo(My.Resources.建置, Type.GetType("System.Byte[]"))
            DR("商品名稱") = SelModule("商品")
            DR("商品代碼") = FenriRenModule.GetCurrectSymbCode(SelModule("模組名稱"))
            DR("交易模組") = SelModule("模組名稱")
            DR("成交價格") = 0
            DR("成交數量") = 0
            ' ROD確認 is True only for limit orders whose ROD方式 is above 1: "2" gives True, "1"
            ' gives False, and any non-limit order gets 0.
            DR("ROD確認") = If(SelModule("委託方式") = "限價", Int(SelModule("ROD方式")) > 1, 0)
            DR("ROD方式") = SelModule("ROD方式")
            DR("ROD秒數") = SelModule("ROD秒數")
            DR("資控清倉") = CloseQty
            DR("市價轉倉") = ChangeQty
            DR("市價轉倉") = ChangeQty
            DR("同步補單") = SyncQty
            DR("時間戳記") = Date.Now
            .Rows.Add(DR)
            SetSelectLast_ROD_Table()

            ' Only this builder starts the ROD timer; the other placeholder builders start just
            ' the creation-check timer.
            Timer_ROD_Check.Start()
            Timer_Create_Check.Start()
        End With
    End Sub

    ''' <summary>
    ''' Placeholder keyed only by the given item name, with ROD switched off through ROD方式 1.
    ''' Product fields are left for the broker report to fill.
    ''' </summary>
    Public Sub SetAddOrderNO_byCloseSync(ByVal ItemName As String, CloseQty As Boolean, ChangeQty As Boolean, SyncQty As Boolean)
        Dim ImageToByTes As New System.Drawing.ImageConverter
        With Me.dt_OrderNo
            Dim DR As DataRow = .NewRow

            DR("狀態") = "建置"
            DR("狀態Img") = ImageToByTes.ConvertTo(My.Resources.建置, Type.GetType("System.Byte[]"))
            DR("交易模組") = ItemName
            DR("成交價格") = 0
            DR("成交數量") = 0
            DR("ROD確認") = False
            DR("ROD方式") = 1
            DR("ROD秒數") = False
            DR("資控清倉") = CloseQty
            DR("市價轉倉") = ChangeQty
            DR("同步補單") = SyncQty
            DR("時間戳記") = Date.Now
            .Rows.Add(DR)
            SetSelectLast_ROD_Table()
            Timer_Create_Check.Start()
        End With
    End Sub

    ''' <summary>
    ''' Creates a placeholder for a broker report about an order this program did not place. It does
    ''' so only when nothing else could claim the report: no open 建置 row and no row already holding
    ''' the number.
    ''' </summary>
    Public Sub SetAddOrderNO_byOtherStation(ByVal OrderNO As String, ByVal Price As String, ByVal Qty As String,
                                        ByVal OK_Price As String, ByVal OK_Qty As String)
        Try
            '有建置中的單子則不建新單
            Dim DR_Check As DataRow() = Me.dt_OrderNo.Select("狀態='建置'")
            If DR_Check.Count <> 0 Then Exit Sub

            '完整書號已存在則不建新單
            DR_Check = Me.dt_OrderNo.Select("委託書號 ='" + OrderNO + "'")
            If DR_Check.Count <> 0 Then Exit Sub

            '後六碼書號已存在則不建新單
            DR_Check = Me.dt_OrderNo.Select("委託書號 like '%" + Strings.Right(OrderNO, 6) + "%'")
            If DR_Check.Count <> 0 Then Exit Sub

            Dim ImageToByTes As New System.Drawing.ImageConverter
            With Me.dt_OrderNo
                Dim DR As DataRow = .NewRow

                DR("狀態") = "建置"
                DR("商品代碼") = ""
                DR("狀態Img") = ImageToByTes.ConvertTo(My.Resources.建置, Type.GetType("System.Byte[]"))
                ' 其他平台 marks rows that did not come from a local trading module.
                DR("交易模組") = "其他平台"
                DR("委託書號") = OrderNO
                DR("委託價格") = 0
                DR("委託數量") = 0
                DR("成交價格") = OK_Price
                DR("成交數量") = OK_Qty
                DR("成交價格") = 0
                DR("成交數量") = 0
                DR("下單種類") = ""
                DR("ROD確認") = False
                DR("ROD方式") = 1
                DR("ROD秒數") = False
                DR("資控清倉") = False
                DR("市價轉倉") = False
                DR("同步補單") = False
                DR("時間戳記") = DateTime.Now
                .Rows.Add(DR)
                SetSelectLast_ROD_Table()
                Timer_Create_Check.Start()
            End With
        Catch ex As Exception
            Log_Add("異常", "建置一筆委託單其他平台交易事件，" + ex.Message, True, True)

        End Try
    End Sub
    ''' <summary>
    ''' Drops just the first 建置 row and leaves any others for later reports; with none it returns.
    ''' </summary>
    Public Sub SetDelOrderNO_Error()
        Dim ImageToByTes As New System.Drawing.ImageConverter

        Dim CreateList As DataRow() = Me.dt_OrderNo.Select("狀態='建置'")

        If CreateList.Count = 0 Then Exit Sub

        CreateList(0).Delete()

    End Sub
    ''' <summary>
    ''' Handles an order acknowledgement by writing the report into the first 建置 row, which is how a
    ''' locally placed order gets its broker number. If no placeholder exists and the number is new,
    ''' SetAddOrderNO_byOtherStation creates one first. If the number is already known and nothing
    ''' is pending, the method exits unchanged.
    ''' </summary>
    Public Sub SetUpdateOrderNO(ByVal Status As String, ByVal Symb As String, ByVal OrderType As String, ByVal BS As String, ByVal OrderNO As String,
                                ByVal Price As String, ByVal Qty As String,
                                ByVal OK_Price As String, ByVal OK_Qty As String)
        Try

            '先判斷該委託單是否有創建，如果沒有則以其他平台交易進行創建
            SetAddOrderNO_byOtherStation(OrderNO, Price, Qty, OK_Price, OK_Qty)

            '取得建置中委託單
            Dim DRUpdate As DataRow = Me.dt_OrderNo.Select("狀態='建置'").FirstOrDefault()

            If DRUpdate Is Nothing Then Exit Sub

            Dim ImageToByTes As New System.Drawing.ImageConverter

            ' Compared before the row is overwritten, so Update_Acc_DealQty can tell whether the
            ' fill price moved.
            Dim UpdateOK_Price As Boolean = DRUpdate("成交價格") <> OK_Price

            DRUpdate("狀態") = Status
            DRUpdate("商品代碼") = Symb
            DRUpdate("下單種類") = OrderType
            DRUpdate("買賣別") = BS
            DRUpdate("委託書號") = OrderNO
            DRUpdate("委託價格") = Price
            DRUpdate("委託數量") = Qty
            DRUpdate("成交價格") = OK_Price
            ' The previous 成交數量 is passed in, so the stored quantity is whatever that helper
            ' returns rather than OK_Qty itself.
            DRUpdate("成交數量") = Update_Acc_DealQty(Status, Symb, Price, DRUpdate("成交數量"), OK_Qty, UpdateOK_Price)
            DRUpdate("更新時間") = Now.ToString("HH:mm:ss")
            DRUpdate("狀態Img") = ImageToByTes.ConvertTo(GetBitmap(DRUpdate("狀態"), OrderType, DRUpdate), Type.GetType("System.Byte[]"))

            If Status = "成功" Then Log_Add("委託", "【交易商品 : " + Symb + "】【委託成功】【委託方式 : " + OrderType + "、委託價格 : " & DRUpdate("委託價格") & "、委託數量 : " & Qty & "】【交易模組 : " & DRUpdate("交易模組") & "】【委託書號 : " & OrderNO & "】", True, False)
            If Status = "預掛" Then Log_Add("委託", "【交易商品 : " + Symb + "】【掛單成功】【委託方式 : " + OrderType + "、委託價格 : " & DRUpdate("委託價格") & "、委託數量 : " & Qty & "】【交易模組 : " & DRUpdate("交易模組") & "】【委託書號 : " & OrderNO & "】", True, False)

            ' Only 預掛 and 失敗 are saved here; rows in other states are written out when
            ' SetUpdateOrderbyNO handles a fill or cancel.
            If Status = "預掛" Or Status = "失敗" Then
                Me.dt_OrderNo.WriteXml(Application.StartupPath + "/DB/UserOrderNO")
            End If

            '市價委託要放入Table記錄下單時間，用來追蹤是否逾時
            If GetOrderIsMarketType(OrderType) Then SetOrderSendTable(DRUpdate)

        Catch ex As Exception
            Log_Add("異常", "更新委託事件，" + ex.Message, True, True)

        End Try
    End Sub
    ''' <summary>
    ''' Handles fill and cancel reports. It finds the row through GetOrderID's exact-then-suffix
    ''' search, updates status, quantities, logs and account state, and then saves both tables.
    ''' </summary>
    Public Sub SetUpdateOrderbyNO(ByVal Status As String, ByVal Symb As String, ByVal OrderNO As String,
                                  ByVal OK_Price As String, ByVal OK_Qty As String)
        Try
            '先判斷該委託單是否有創建，如果沒有則以其他平台交易進行創建
            SetAddOrderNO_byOtherStation(OrderNO, 0, 0, OK_Price, OK_Qty)

            Dim DR As DataRow() = GetOrderID(OrderNO)

            If DR.Count = 0 Then Exit Sub

            Dim ImageToByTes As New System.Drawing.ImageConverter

            Dim UpdateOK_Price As Boolean = DR(0)("成交價格").ToString <> OK_Price
            ' Computed before the status changes, so a repeated 刪單 report for a row already
            ' cancelled does not trigger the ROD resend below.
            Dim IsDelete As Boolean = Status = "刪單" And DR(0)("狀態").ToString <> "刪單"

            If DR(0)("商品代碼") = "" Then DR(0)("商品代碼") = Symb
            DR(0)("成交價格") = OK_Price
            DR(0)("成交數量") = Update_Acc_DealQty(Status, DR(0)("商品代碼"), OK_Price, DR(0)("成交數量"), OK_Qty, UpdateOK_Price)
            DR(0)("更新時間") = Now.ToString("HH:mm:ss")
            ' Status moves forward in three steps. A filled or partly filled row keeps its status,
            ' a full quantity forces 成交, and 成交 with unequal quantities becomes 部份成交. E.g. with
            ' 委託數量 3 and a 成交 report giving a total of 1, step one yields 成交 and step three turns
            ' it into 部份成交. At a total of 3, step two restores 成交.
            DR(0)("狀態") = If(DR(0)("狀態") = "成交" Or DR(0)("狀態") = "部份成交", DR(0)("狀態"), Status)
            DR(0)("狀態") = If(DR(0)("成交數量") = DR(0)("委託數量"), "成交", DR(0)("狀態"))
            DR(0)("狀態") = If(DR(0)("狀態") = "成交" And DR(0)("成交數量") <> DR(0)("委託數量"), "部份成交", DR(0)("狀態"))
            DR(0)("狀態Img") = ImageToByTes.ConvertTo(GetBitmap(DR(0)("狀態"), DR(0)("下單種類").ToString, DR(0)), Type.GetType("System.Byte[]"))

            ' The unfilled remainder is logged as the cancelled quantity; e.g. 5 ordered and 2
            ' filled logs 3.
            Dim DelQty As Short = DR(0)("委託數量") - DR(0)("成交數量")

            ' 成交 and 部份成交 fold into 成功, so the fill log, sync notice and market-order tracking
            ' below run for any kind of fill.
            If Status = "成功" Or Status = "成交" Or Status = "部份成交" Then Status = "成功"

            If Status = "成功" Then Log_Add("成交", "【交易商品 : " & DR(0)("商品代碼") & "】【委託成交】" & "【委託方式 : " & DR(0)("下單種類").ToString & "、成交價格 : " & OK_Price & "、成交數量 : " & OK_Qty & "】" & "【交易模組 : " & DR(0)("交易模組") & "】【委託書號 : " & OrderNO & "】", True, False)
            If Status = "刪單" Then Log_Add("委託", "【交易商品 : " & DR(0)("商品代碼") & "】【刪單成功】" & "【委託方式 : " & DR(0)("下單種類").ToString & "、委託價格 : " & DR(0)("委託價格") & "、刪減數量 : " & DelQty & "】" & "【交易模組 : " & DR(0)("交易模組") & "】【委託書號 : " & OrderNO & "】", True, False)

            If Status = "成功" Then SetOrderNotSyncToNotice(DR(0)("商品代碼"))

            If Status = "成功" And GetOrderIsMarketType(DR(0)("下單種類").ToString) Then SetOrderSendTable(DR(0))

            ' Orders with ROD方式 3 are resent through SetSendBorkerOrder_ROD on their first
            ' cancellation only.
            If IsDelete And DR(0)("ROD方式") = 3 Then SetSendBorkerOrder_ROD(DR(0))

            If GetIseToroModele() Then CTFollowTrading.SeteToroFun2(dt_Acc_List, DR(0)("商品代碼"))

            ' The option check uses the reported symbol, not the code stored in the row.
            If GetIsOptionSymb(Symb) Then Update_Acc_OP_Qty(Symb, OK_Price, OK_Qty, True)

            CTFollowTrading.SeteToroFun3(dt_Acc_List)

            ' Both tables are written on every fill or cancel report that reaches this point.
            Me.dt_OrderNo.WriteXml(Application.StartupPath + "/DB/UserOrderNO")
            dt_Acc_List.WriteXml(Application.StartupPath + "/DB/" + TextXML_Acc_List)

        Catch ex As Exception
            Log_Add("異常", "更新成交事件，" + ex.Message, True, True)

        End Try
    End Sub
    ''' <summary>
    ''' Returns True for 市價, 範圍市價 and MARKET; any other text, including an empty string, gives
    ''' False.
    ''' </summary>
    Public Function GetOrderIsMarketType(ByVal msg As String) As Boolean
        GetOrderIsMarketType = False
        Try
            Select Case msg
                Case "市價", "範圍市價", "MARKET"
                    GetOrderIsMarketType = True
                Case Else
                    GetOrderIsMarketType = False
            End Select
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Tries an exact order-number match first. If none is found, it falls back to rows whose
    ''' number contains the last six characters, which can return several rows; callers use only the
    ''' first. Strings.Right returns the whole string when it is shorter than six. If the fallback
    ''' throws, the exact-match result already assigned is returned.
    ''' </summary>
    Public Function GetOrderID(ByVal OrderNO As String) As DataRow()
        GetOrderID = Me.dt_OrderNo.Select("委託書號='" + OrderNO + "'")

        Try
            '以另外的AP下單，如果AP掛出委託書號跟永豐本身的書號不一樣，則判斷後六碼
            If Me.dt_OrderNo.Select("委託書號='" + OrderNO + "'").Length = 0 Then
                Dim DR As DataRow() = Me.dt_OrderNo.Select("委託書號 like '%" + Strings.Right(OrderNO, 6) + "%'")
                Return DR
            End If


        Catch ex As Exception
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Takes a position-check row holding 代碼, 訊號, 庫存, 均價 and a boolean 狀態, and logs whether the
    ''' position is correct or abnormal. It then passes the result to SetCheckOrderQty and refreshes
    ''' the overall status.
    ''' </summary>
    Public Sub SetOrderNotSyncToNotice(ByVal DR As DataRow)
        Try
            If DR("狀態") = True Then Log_Add("系統", "【交易商品 : " & DR("代碼") & "、訊號 : " & DR("訊號") & "、庫存 : " & DR("庫存") & "、均價 : " & DR("均價") & "】" & "【部位正確】", False, False)
            If DR("狀態") = False Then Log_Add("異常", "【交易商品 : " & DR("代碼") & "、訊號 : " & DR("訊號") & "、庫存 : " & DR("庫存") & "、均價 : " & DR("均價") & "】" & "【部位異常】", False, False)
            SetCheckOrderQty(DR("代碼"), DR("狀態"), True)
            SetTotalStatus()
        Catch ex As Exception
            Log_Add("異常", "部位異常通知事件1，" + ex.Message, True, True)
        End Try
    End Sub

End Class
