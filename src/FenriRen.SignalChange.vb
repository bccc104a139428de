' Copies each changed adviser-strategy signal into the groups named after that strategy, saves the
' group list, recomputes the card signals, then places orders for each affected symbol.
' SetStrategySignalChange collects each changed symbol once, however many of its groups changed,
' and passes it to SetSignalOrder. That method stops if the trade button is off or every group is
' simulated; otherwise it cancels working orders and sends the signal-minus-holding difference.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adviser策略列表：訊號變動的策略，其群組(群組名稱即策略名稱)改用新訊號並保存，庫存卡片訊號隨之更新，再依交易開關下單
    ''' </summary>
    Public Sub SetStrategySignalChange()
        Try
            Dim ChangeCode As New List(Of String)
            For Each DR As DataRow In dt_Group_Signal.Select()
                Dim StrategyDR As DataRow = dt_StrategyList.Rows.Find(DR("群組"))
                If StrategyDR Is Nothing OrElse StrategyDR("訊號").ToString = DR("訊號").ToString Then Continue For
                DR("訊號") = StrategyDR("訊號")
                If ChangeCode.Contains(DR("代碼").ToString) = False Then ChangeCode.Add(DR("代碼").ToString)
                Log_Add("訊號", "群組訊號變動，【群組 : " & DR("群組") & "】【訊號 : " & DR("訊號") & "】", True, False)
            Next
            ' If no signal changed, nothing is saved or sent.
            If ChangeCode.Count = 0 Then Exit Sub
            dt_Group_Signal.WriteXml(Application.StartupPath & "/DB/" & TextXML_Group_Signal)
            Update_Acc_SignalQty()
            For Each Code In ChangeCode
                SetSignalOrder(Code)
            Next
        Catch ex As Exception
            Log_Add("異常", "策略訊號變動程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 代碼訊號變動時，先刪除該代碼委託中單子，訊號與庫存不符再以該代碼非模擬群組的交易模組送出差額委託；交易按鈕未開啟或群組皆為模擬交易則不刪不送
    ''' </summary>
    Public Sub SetSignalOrder(Code As String)
        Dim AccDR As DataRow = GetAccDatatable(Code)
        If AccDR Is Nothing Then Exit Sub
        If Btn_Start2.Checked = False Then
            If AccDR("訊號") <> AccDR("庫存") Then Log_Add("系統", "【交易商品 : " & Code & "】【交易按鈕未開啟，不送委託單】", True, False)
            Exit Sub
        End If
        Dim LiveDR As DataRow() = dt_Group_Signal.Select("代碼='" & Code.Replace("'", "''") & "' AND 模擬Check='False'")
        If LiveDR.Count = 0 Then
            If AccDR("訊號") <> AccDR("庫存") Then Log_Add("系統", "【交易商品 : " & Code & "】【模擬交易，不送委託單】", True, False)
            Exit Sub
        End If
        ' Working orders are cancelled before the equality check, so they are removed even when
        ' the holding already matches the signal.
        SetCloseCurrentOrderNO("補單", Code)
        If AccDR("訊號") = AccDR("庫存") Then Exit Sub
        SetAddOrderNO(FenriRenModule.GetModule(LiveDR(0)("模組")), False, False, False)
        ' The order size is signal minus holding: signal 2 with holding -1 sends 3 lots. Only the
        ' first live group's module and quote are used.
        SetSendBorkerOrder_OP(Code, AccDR("訊號") - AccDR("庫存"), Val(LiveDR(0)("報價").ToString), False)
    End Sub
End Class
