' Routes order, cancel and account requests from the form to the broker API object whose name is
' shown on CircleBtn_Broker, and for most brokers picks a domestic (TAIFEX) or foreign-futures
' method per order. The SetSendBorkerOrder_* subs differ only in how they get the symbol, quantity
' and market: from an order row, from a negated close quantity, from a position row, or fixed to
' domestic. One-click close runs GetCanCloseOrder first, then sends a "清倉" order through
' SetSendBorkerOrder for each non-zero holding in dt_Acc_List of that market, and optionally calls
' SetChangeSimulation to flip that market's live groups in dt_Group_Signal to simulation. The
' remaining members track the broker's connection state, status message and account refresh on
' form controls.
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports BelsaVel.Package
Imports Concord.API.Future.Client
Imports TSClient.Future
Imports BelsaVel.Package.Python
Imports BelsaVel.Package.websocket
Imports Newtonsoft.Json.Linq
Imports BelsaVel.BelsaVel.ApiBase
Imports System.Net.WebRequestMethods
Imports LiveCharts
Imports BelsaVel.Package.SignalR
Imports Guna.UI2.WinForms

Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 委託單(轉市價單)
    ''' </summary>
    ''' <param name="orderNO"></param>
    Public Sub SetSendBorkerOrder_ROD(orderNO As DataRow)
        ' SetAddOrderNO_byCloseSync runs before any broker call with the tag "轉市價" and flags
        ' (False, False, True); each caller passes a different tag and flag set.
        SetAddOrderNO_byCloseSync("轉市價", False, False, True)

        Dim SymbCode As String = orderNO("商品代碼")
        ' The remaining quantity is ordered minus filled, so 5 ordered and 2 filled gives 3. The
        ' late-bound subtraction result is converted to the String "3".
        Dim Origqty As String = orderNO("委託數量") - orderNO("成交數量")
        ' The market is decided from the product name column, not from the code.
        Dim IsTwd = FenriRenModule.GetTWExchange(orderNO("商品名稱"))

        ' A broker text that matches no Case sends nothing and raises no error. Yuanta takes the
        ' market as an argument, and Huanan gets the same call for both markets.
        Select Case CircleBtn_Broker.Text
            Case "元大"
                API_Yuanta.SetSendOrder(SymbCode, Origqty, IsTwd)
            Case "華南"
                API_Huanan.SetSendOrder(SymbCode, Origqty)
            Case "永豐"
                ' Two separate Ifs on one Boolean, so exactly one of the two methods runs.
                If IsTwd Then API_SinoPac.SetSendOrder(SymbCode, Origqty)
                If IsTwd = False Then API_SinoPac.SetSendOrderF(SymbCode, Origqty)
            Case "康和"
                If IsTwd Then API_Concord.SetSendOrder(SymbCode, Origqty)
                If IsTwd = False Then API_Concord.SetSendOrderF(SymbCode, Origqty)
            Case "凱基"
                If IsTwd Then API_KGI.SetSendOrder(SymbCode, Origqty)
                If IsTwd = False Then API_KGI.SetSendOrderF(SymbCode, Origqty)
            Case "群益"
                If IsTwd Then API_Capital.SetSendOrder(SymbCode, Origqty)
                If IsTwd = False Then API_Capital.SetSendOrderF(SymbCode, Origqty)
            Case "統一"
                If IsTwd Then API_PFCF.SetSendOrder(SymbCode, Origqty)
                If IsTwd = False Then API_PFCF.SetSendOrderF(SymbCode, Origqty)
        End Select
    End Sub

    ''' <summary>
    ''' 委託單(清倉)
    ''' </summary>
    ''' <param name="CloseSymb"></param>
    ''' <param name="CloseQty"></param>
    ''' <param name="NewSymb"></param>
    Public Sub SetSendBorkerOrder_Close(CloseSymb As String, CloseQty As Short, NewSymb As String)
        SetAddOrderNO_byCloseSync("清倉", True, False, False)

        Dim SymbCode = CloseSymb
        ' Negates the held quantity, so a holding of 2 sends -2 and a holding of -3 sends 3. A
        ' CloseQty of -32768 gives 32768, which does not fit Int16 and throws OverflowException.
        Dim OrderQty As Int16 = CloseQty * (-1)
        ' The market comes from NewSymb's exchange name, compared with "TAIFEX", while the order
        ' itself is sent for CloseSymb.
        Dim IsTwd = FenriRenModule.GetExchangeName(NewSymb) = "TAIFEX"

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
    ''' 委託單(轉倉)
    ''' </summary>
    ''' <param name="SelModule"></param>
    ''' <param name="DifOrderQty"></param>
    Public Sub SetSendBorkerOrder_Change(SelModule As DataRow, DifOrderQty As Short)
        SetAddOrderNO_byCloseSync("轉倉", False, True, False)

        ' The whole position row goes to the broker API, and each broker branch reads the market
        ' from the row's 交易所 column at call time.
        Select Case CircleBtn_Broker.Text
            Case "元大"
                API_Yuanta.SetSendOrder(SelModule, DifOrderQty)
            Case "華南"
                API_Huanan.SetSendOrder(SelModule, DifOrderQty)
            Case "永豐"
                If SelModule("交易所") = "TAIFEX" Then API_SinoPac.SetSendOrder(SelModule, DifOrderQty)
                If SelModule("交易所") <> "TAIFEX" Then API_SinoPac.SetSendOrderF(SelModule, DifOrderQty)
            Case "康和"
                If SelModule("交易所") = "TAIFEX" Then API_Concord.SetSendOrder(SelModule, DifOrderQty)
                If SelModule("交易所") <> "TAIFEX" Then API_Concord.SetSendOrderF(SelModule, DifOrderQty)
            Case "凱基"
                If SelModule("交易所") = "TAIFEX" Then API_KGI.SetSendOrder(SelModule, DifOrderQty)
                If SelModule("交易所") <> "TAIFEX" Then API_KGI.SetSendOrderF(SelModule, DifOrderQty)
            Case "群益"
                If SelModule("交易所") = "TAIFEX" Then API_Capital.SetSendOrder(SelModule, DifOrderQty)
                If SelModule("交易所") <> "TAIFEX" Then API_Capital.SetSendOrderF(SelModule, DifOrderQty)
            Case "統一"
                If SelModule("交易所") = "TAIFEX" Then API_PFCF.SetSendOrder(SelModule, DifOrderQty)
                If SelModule("交易所") <> "TAIFEX" Then API_PFCF.SetSendOrderF(SelModule, DifOrderQty)
        End Select
    End Sub

    ''' <summary>
    ''' 取消單邏輯
    ''' </summary>
    ''' <param name="OrderNoModule"></param>
    ''' <param name="DifOrderQty"></param>
    ''' <param name="Exchange"></param>
    Public Sub SetSendBorkerOrder_CloseOrder(OrderNoModule As DataRow, DifOrderQty As Short, Exchange As String)
        ' Every exception here is caught and logged, so a failed cancel is reported in the log.
        Try
            ' The same routing as the other senders, but the market comes from the Exchange
            ' argument.
            Select Case CircleBtn_Broker.Text
                Case "元大"
                    API_Yuanta.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                Case "華南"
                    API_Huanan.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                Case "永豐"
                    If Exchange = "TAIFEX" Then API_SinoPac.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                    If Exchange <> "TAIFEX" Then API_SinoPac.SetSendOrderF(OrderNoModule, DifOrderQty, Exchange)
                Case "康和"
                    If Exchange = "TAIFEX" Then API_Concord.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                    If Exchange <> "TAIFEX" Then API_Concord.SetSendOrderF(OrderNoModule, DifOrderQty, Exchange)
                Case "凱基"
                    If Exchange = "TAIFEX" Then API_KGI.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                    If Exchange <> "TAIFEX" Then API_KGI.SetSendOrderF(OrderNoModule, DifOrderQty, Exchange)
                Case "群益"
                    If Exchange = "TAIFEX" Then API_Capital.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                    If Exchange <> "TAIFEX" Then API_Capital.SetSendOrderF(OrderNoModule, DifOrderQty, Exchange)
                Case "統一"
                    If Exchange = "TAIFEX" Then API_PFCF.SetSendOrder(OrderNoModule, DifOrderQty, Exchange)
                    If Exchange <> "TAIFEX" Then API_PFCF.SetSendOrderF(OrderNoModule, DifOrderQty, Exchange)
            End Select

            ' This step is reached only when dispatch throws nothing, including when no broker
            ' matched. A failed cancel therefore keeps the row's previous status image.
            Dim ImgTemp = New ImageConverter
            ' The delete icon is stored as a byte array, so the 狀態Img column holds bytes rather
            ' than an Image.
            OrderNoModule("狀態Img") = ImgTemp.ConvertTo(My.Resources.刪單, Type.GetType("System.Byte[]"))

        Catch ex As Exception
            ' The log entry names the broker and the exception message and is tagged "異常".
            Log_Add("異常", "【" & CircleBtn_Broker.Text & "API】刪單失敗:" & ex.Message, True, False)
        End Try
    End Sub

    ''' <summary>
    ''' 執行一鍵平倉
    ''' </summary>
    ''' <param name="IsTwd">True=執行台股 ; False=執行外期</param>
    ''' <param name="OnlyClose">True=只執行平倉 ; False=執行平倉並轉成「模擬交易」</param>
    Public Sub SetCloseOrder(ByVal IsTwd As Boolean, ByVal OnlyClose As Boolean)
        ' Exits without sending anything unless at least one live group trades in the requested
        ' market.
        If GetCanCloseOrder(IsTwd) = False Then Exit Sub
        ' Select() with no filter returns a snapshot array of every row, so the loop walks a fixed
        ' list.
        Dim Dr_AccList As DataRow() = dt_Acc_List.Select()

        For i = 0 To Dr_AccList.Count - 1
            Dim SelSymb = Dr_AccList(i)("商品")

            ' Only holdings in the requested market are closed.
            If FenriRenModule.GetTWExchange(SelSymb) = IsTwd Then
                ' Zero holdings are skipped, and both long (positive) and short (negative)
                ' holdings are closed.
                If Dr_AccList(i)("庫存") <> 0 Then
                    SetSendBorkerOrder("清倉", Dr_AccList(i))
                End If
            End If
        Next

        ' Groups switch to simulation only after every close order has been dispatched.
        If OnlyClose = False Then
            SetChangeSimulation(IsTwd)
        End If

    End Sub

    ''' <summary>
    ''' 判斷是否可執行一鍵平倉
    ''' </summary>
    ''' <param name="IsTwd">True=判斷執行台股 ; False=判斷執行外期</param>
    ''' <returns></returns>
    Public Function GetCanCloseOrder(ByVal IsTwd As Boolean) As Boolean
        Dim MyReturn As Boolean = False

        ' The filter keeps only groups whose 模擬Check is False, that is, groups still trading live.
        Dim Dr_GroupList As DataRow() = dt_Group_Signal.Select("模擬Check='False'")
        ' With no live groups there is nothing to close, so the function returns False.
        If Dr_GroupList.Count = 0 Then Return MyReturn


        ' Returns True on the first live group in the requested market and stops scanning.
        For i = 0 To Dr_GroupList.Count - 1
            Dim SelSymb = Dr_GroupList(i)("商品")
            If FenriRenModule.GetTWExchange(SelSymb) = IsTwd Then
                MyReturn = True
                Exit For
            End If
        Next
        Return MyReturn
    End Function

    ''' <summary>
    ''' 將所有組別中的「執行狀態」改為「模擬交易」
    ''' </summary>
    ''' <param name="IsTwd"></param>
    Public Sub SetChangeSimulation(ByVal IsTwd As Boolean)
        ' The same live-group filter as GetCanCloseOrder, so exactly the groups that allowed the
        ' close are converted.
        Dim Dr_GroupList As DataRow() = dt_Group_Signal.Select("模擬Check='False'")
        For i = 0 To Dr_GroupList.Count - 1
            Dim SelSymb = Dr_GroupList(i)("商品")

            If FenriRenModule.GetTWExchange(SelSymb) = IsTwd Then
                ' Setting the flag also removes the group from later '模擬Check='False'' selections,
                ' so a repeat call skips it.
                Dr_GroupList(i)("模擬Check") = True
                ' The changed row goes to Update_Signal_Object right after it changes, followed by
                ' a per-group log entry.
                Update_Signal_Object(Dr_GroupList(i))

                Log_Add("系統", Dr_GroupList(i)("代碼").ToString & "觸發停利停損機制，交易狀態已轉模擬交易", False, False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' ROD單邏輯
    ''' </summary>
    ''' <param name="symbCode"></param>
    ''' <param name="DifOrderQty"></param>
    Public Sub SetSendBorkerOrder_OP(ByVal symbCode As String, ByVal DifOrderQty As Short, ByVal price As Double, ByVal CloseStatus As Boolean)
        ' In e mode the sub logs and returns before any broker is contacted.
        If GetIseToroModele() Then
            Log_Add("系統", "e模式不送委託單", True, False)
            Exit Sub
        End If

        ' IsTwd is fixed to True, so every broker receives its domestic call for this order.
        Dim IsTwd = True

        Select Case CircleBtn_Broker.Text
            Case "元大"
                API_Yuanta.SetSendOrder(symbCode, DifOrderQty, IsTwd)
            Case "華南"
                API_Huanan.SetSendOrder(symbCode, DifOrderQty)
            Case "永豐"
                If IsTwd Then API_SinoPac.SetSendOrder(symbCode, DifOrderQty)
                If IsTwd = False Then API_SinoPac.SetSendOrderF(symbCode, DifOrderQty)
            Case "康和"
                If IsTwd Then API_Concord.SetSendOrder(symbCode, DifOrderQty)
                If IsTwd = False Then API_Concord.SetSendOrderF(symbCode, DifOrderQty)
            Case "凱基"
                If IsTwd Then API_KGI.SetSendOrder(symbCode, DifOrderQty)
                If IsTwd = False Then API_KGI.SetSendOrderF(symbCode, DifOrderQty)
            Case "群益"
                If IsTwd Then API_Capital.SetSendOrder(symbCode, DifOrderQty)
                If IsTwd = False Then API_Capital.SetSendOrderF(symbCode, DifOrderQty)
            Case "統一"
                If IsTwd Then API_PFCF.SetSendOrder(symbCode, DifOrderQty)
                If IsTwd = False Then API_PFCF.SetSendOrderF(symbCode, DifOrderQty)
        End Select
    End Sub


    ''' <summary>
    ''' 設定【當前選擇券商】下單連線狀態
    ''' </summary>
    ''' <param name="sStatus">是否連線</param>
    Public Sub SetBrokerConnectStatus(ByVal sStatus As Boolean)
        ' Returns early when the state has not changed, so the log below records only transitions.
        If Btn_Broker_Connect.Checked = sStatus Then Exit Sub

        Btn_Broker_Connect.Checked = sStatus
        ' Visible is set from 0 or 1, converted to False or True, so the indicator shows only
        ' while disconnected.
        ShowBtn_Broker_Connect.Visible = If(sStatus, 0, 1)

        ' No log is written while the login panel is visible, and later only when OnceSignal is
        ' set.
        If CTLogin.Visible Then Exit Sub
        If OnceSignal Then
            Log_Add("異常", "【" & CircleBtn_Broker.Text & "API】" & If(sStatus, "API恢復連線", "API連線失敗!"), True, False)
        End If
    End Sub

    ''' <summary>
    ''' 取得【當前選擇券商】下單連線狀態
    ''' </summary>
    ''' <returns></returns>
    Public Function GetBrokerConnectStatus() As Boolean
        ' The connect button's Checked state is the single stored connection flag that
        ' SetBrokerConnectStatus maintains.
        Return Btn_Broker_Connect.Checked
    End Function

    ''' <summary>
    ''' 更新【當前選擇券商】資訊
    ''' </summary>
    ''' <param name="sStatus">是否連線</param>
    ''' <param name="msg">顯示訊息</param>
    Public Sub SetBrokerCast(sStatus As Boolean, msg As String)
        ' Sets the broker message button's checked state and its text together.
        Btn_Broker_Cast.Checked = sStatus
        Btn_Broker_Cast.Text = msg
    End Sub

    ''' <summary>
    ''' 取得資料庫庫存列表
    ''' </summary>
    Public Function GetAccDatatable(ByVal sSymbCode As String) As DataRow
        ' Rows.Find searches dt_Acc_List's primary key and returns Nothing when no row has this
        ' symbol. It throws if the table has no primary key.
        Return dt_Acc_List.Rows.Find(sSymbCode)
    End Function

    ''' <summary>
    ''' 取得【當前選擇券商】最新庫存與權益資訊
    ''' </summary>
    Public Sub Restart_Acc_Qty()
        ' Logs first, so the refresh is recorded even when the broker text matches no Case.
        Log_Add("系統", "【" & CircleBtn_Broker.Text & "API】更新當前庫存與權益資訊", False, True)

        ' Each broker queries orders and then money. Huanan uses its web variants, and an unknown
        ' broker triggers no query.
        Select Case CircleBtn_Broker.Text
            Case "元大"
                API_Yuanta.GetAccountOrder()
                API_Yuanta.GetAccountMoney()
            Case "永豐"
                API_SinoPac.GetAccountOrder()
                API_SinoPac.GetAccountMoney()
            Case "華南"
                API_Huanan.GetAccOrder_Web()
                API_Huanan.GetAccMoney_Web()
            Case "康和"
                API_Concord.GetAccountOrder()
                API_Concord.GetAccountMoney()
            Case "凱基"
                API_KGI.GetAccountOrder()
                API_KGI.GetAccountMoney()
            Case "群益"
                API_Capital.GetAccountOrder()
                API_Capital.GetAccountMoney()
            Case "統一"
                API_PFCF.GetAccountOrder()
                API_PFCF.GetAccountMoney()
        End Select
    End Sub

End Class
