' Keeps the trading form's smart take-profit and smart stop-loss in step for two currency groups,
' TWD and USD, each backed by one row of dt_MoneyManagement found by a key such as "智能停損TWD". In
' each row, 目標金額 holds the target amount and 預估 holds the current estimate. The setup functions
' compute these values from the form's inputs or from GetCurrentProfit, and the Update methods
' mirror them into this form's text boxes and into labels on FenriRen. SumActionLossMoney with a
' loss argument is the runtime check: it ratchets the estimate, compares the live loss with it and
' asks FenriRen to close orders. IsOrderClosing_TWD and IsOrderClosing_USD latch that close
' request until a zero loss is reported.
Partial Public Class CTMoneymanagement
    Inherits System.Windows.Forms.Form

    '##########################################智能停利##########################################
    ''' <summary>更新智能停利</summary>
    Public Sub UpdateAction(Currency As String, Action As String)
        ' An empty amount becomes 0, so the comparisons below and the log text never see a blank.
        If Action = "" Then Action = 0
        Select Case Currency
            Case "TWD"
                ' The text box and the FenriRen label are both rewritten when either one differs,
                ' so they come back into agreement even if only one of them drifted.
                If TB_Win_Action_TWD.Text <> Action Or FenriRen.Lab_StopWinMoney_TWD.Text <> Action Then
                    TB_Win_Action_TWD.Text = Action
                    FenriRen.Lab_StopWinMoney_TWD.Text = Action
                End If
                ' The tag text acts as a mode marker: UpdateTarget sets it to the target caption,
                ' and this check logs the switch to estimated take-profit only on the first call
                ' after that, not on every repeated update.
                If FenriRen.Tag_StopWin_TWD.Text <> "預估停利 : " Then
                    FenriRen.Tag_StopWin_TWD.Text = "預估停利 : "
                    FenriRen.Log_Add("系統", "已達目標金額(台幣)，【預估停利 : " & Action & "】，使用移動停利方式出場，最終停利金額將有所不同", True, False)
                End If
            Case "USD"
                If TB_Win_Action_USD.Text <> Action Or FenriRen.Lab_StopWinMoney_USD.Text <> Action Then
                    TB_Win_Action_USD.Text = Action
                    FenriRen.Lab_StopWinMoney_USD.Text = Action
                End If
                If FenriRen.Tag_StopWin_USD.Text <> "預估停利 : " Then
                    FenriRen.Tag_StopWin_USD.Text = "預估停利 : "
                    FenriRen.Log_Add("系統", "已達目標金額(外幣)，【預估停利 : " & Action & "】，使用移動停利方式出場，最終停利金額將有所不同", True, False)
                End If
        End Select
    End Sub
    ''' <summary>更新智慧停利</summary>
    Public Sub UpdateTarget(Currency As String, Target As String, Action As String)
        If Target = "" Then Target = 0
        If Action = "" Then Action = 0
        Select Case Currency
            Case "TWD"
                ' Compares the action box with Action but the FenriRen label with Target, since in
                ' target mode that label shows the target. A change in either rewrites both
                ' captions and logs the new target. It also resets the tag to the target caption,
                ' so the next UpdateAction logs again.
                If TB_Win_Action_TWD.Text <> Action Or FenriRen.Lab_StopWinMoney_TWD.Text <> Target Then
                    TB_Win_Action_TWD.Text = Action
                    Lab_Win_TargetMoney_TWD.Text = "目標金額 : " & Target
                    FenriRen.Tag_StopWin_TWD.Text = "目標金額 : "
                    FenriRen.Lab_StopWinMoney_TWD.Text = Target
                    FenriRen.Log_Add("系統", "更新智慧停利(台幣)，【目標金額 : " & Target & "】", True, True)
                End If
            Case "USD"
                If TB_Win_Action_USD.Text <> Action Or FenriRen.Lab_StopWinMoney_USD.Text <> Target Then
                    TB_Win_Action_USD.Text = Action
                    Lab_Win_TargetMoney_USD.Text = "目標金額 : " & Target
                    FenriRen.Tag_StopWin_USD.Text = "目標金額 : "
                    FenriRen.Lab_StopWinMoney_USD.Text = Target
                    FenriRen.Log_Add("系統", "更新智慧停利(外幣)，【目標金額 : " & Target & "】", True, True)
                End If
        End Select
    End Sub
    '##########################################智能停損##########################################
    ''' <summary>目標點數</summary>
    Private Sub TB_Loss_Target_TWD_TextChanged(sender As Object, e As EventArgs) Handles TB_Loss_Target_TWD.TextChanged '移動資產回跳'
        ' ActionGo gates recalculation, so text changes made while it is False leave the row and
        ' labels untouched.
        If ActionGo = False Then Return
        Dim TB As Guna.UI2.WinForms.Guna2TextBox = sender
        SumActionLossMoney_TWD()
    End Sub
    Private Sub TB_Loss_Target_USD_TextChanged(sender As Object, e As EventArgs) Handles TB_Loss_Target_USD.TextChanged '移動資產回跳'
        If ActionGo = False Then Return
        Dim TB As Guna.UI2.WinForms.Guna2TextBox = sender
        SumActionLossMoney_USD()
    End Sub
    ''' <summary>
    ''' Turns the TWD stop-loss input into a negative amount, stores it as both 目標金額 and 預估 and
    ''' returns it. It returns 0 when the input is empty or when anything throws.
    ''' </summary>
    Public Function SumActionLossMoney_TWD() As Integer  '目標金額'
        Try
            ' In ratio mode the input is a percentage, so anything above 100 is clamped to 100
            ' before use.
            If Btn_Loss_Ratio_TWD.Checked = True And Val(TB_Loss_Target_TWD.Text) > 100 Then TB_Loss_Target_TWD.Text = 100
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智能停損TWD")
            SumActionLossMoney_TWD = 0
            SetErrorShow("LossTWD", "", False)
            ' Empty input clears the action box and exits before the row is written.
            If TB_Loss_Target_TWD.Text = "" Then TB_Loss_Action_TWD.Text = ""
            If TB_Loss_Target_TWD.Text = "" Then Exit Function
            ' The computed target caption is shown only in ratio mode, where the amount differs
            ' from what was typed.
            Lab_Loss_TargetMoney_TWD.Visible = If(Btn_Loss_Money_TWD.Checked Or TB_Loss_Target_TWD.Text = "", False, True)
            ' Money mode takes the typed amount, while ratio mode multiplies the FenriRen account
            ' balance by the percent; either result is negated. For example, a balance of 500000
            ' at 2 gives 500000 × 2 × 0.01 = 10000, stored as -10000. Assigning to Integer rounds
            ' any fraction, and non-numeric text throws into the Catch.
            Dim LossMoney As Integer = If(Btn_Loss_Money_TWD.Checked, TB_Loss_Target_TWD.Text, CDbl(FenriRen.Lab_Acc_Money_NTD.Text) * CDbl(TB_Loss_Target_TWD.Text) * 0.01) * -1
            DTR("目標金額") = LossMoney
            DTR("預估") = LossMoney
            ' Format "##,#" renders 0 as an empty string, while the "#,##0" used for the text box
            ' shows "0".
            Lab_Loss_TargetMoney_TWD.Text = "目標金額 : " & LossMoney.ToString("##,#")
            TB_Loss_Action_TWD.Text = LossMoney.ToString("#,##0")
            SumActionLossMoney_TWD = LossMoney
        Catch ex As Exception
            SetErrorShow("LossTWD", ex.Message, True)
            Lab_Loss_TargetMoney_TWD.Visible = False
        End Try
        SumActionLossMoney_TWD = SumActionLossMoney_TWD '目標金額為負'
    End Function
    ''' <summary>
    ''' USD counterpart of the function above; it reads the USD balance and builds its caption
    ''' through GetUnit.
    ''' </summary>
    Public Function SumActionLossMoney_USD() As Integer  '目標金額'
        Try
            If Btn_Loss_Ratio_USD.Checked = True And Val(TB_Loss_Target_USD.Text) > 100 Then TB_Loss_Target_USD.Text = 100
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智能停損USD")
            SumActionLossMoney_USD = 0
            SetErrorShow("LossUSD", "", False)
            If TB_Loss_Target_USD.Text = "" Then TB_Loss_Action_USD.Text = ""
            If TB_Loss_Target_USD.Text = "" Then Exit Function
            Lab_Loss_TargetMoney_USD.Visible = If(Btn_Loss_Money_USD.Checked Or TB_Loss_Target_USD.Text = "", False, True)
            Dim LossMoney As Integer = If(Btn_Loss_Money_USD.Checked, TB_Loss_Target_USD.Text, CDbl(FenriRen.Lab_Acc_Money_USD.Text) * CDbl(TB_Loss_Target_USD.Text) * 0.01) * -1
            LossMoney = Math.Round(LossMoney, 6)
            DTR("目標金額") = LossMoney
            DTR("預估") = LossMoney
            Lab_Loss_TargetMoney_USD.Text = "目標金額 : " & GetUnit(LossMoney)
            TB_Loss_Action_USD.Text = LossMoney.ToString("#,##0")
            SumActionLossMoney_USD = LossMoney
        Catch ex As Exception
            Lab_Loss_TargetMoney_USD.Visible = False
            SetErrorShow("LossUSD", ex.Message, True)
        End Try
        SumActionLossMoney_USD = SumActionLossMoney_USD '目標金額為負'
    End Function

    '*************************************************************** 智能停損 ***************************************************************
    Public Sub SumActionLossMoney_TWD(LossMoney As Integer)
        ' Runtime stop-loss check for TWD, called with the current loss, which is negative when
        ' losing. It does nothing when 開關 is off, outside the 起始–結束 window, or when
        ' FenriRen.GetCanCloseOrder refuses.
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智能停損TWD")
            If DTR("開關") = False Then Return
            ' A zero loss is taken as the sign that the earlier close has finished, so the latch
            ' is cleared and a later loss can trigger again.
            If LossMoney = 0 And IsOrderClosing_TWD = True Then '停損訊息為0時給false'
                IsOrderClosing_TWD = False
            End If
            ' While the latch is set, no further close request is sent, so one loss episode
            ' produces one request.
            If IsOrderClosing_TWD Then Return

            If LossMoney = 0 Then Return
            If Not GetRunTime(DTR("起始"), DTR("結束"), True) Then Return
            If Not FenriRen.GetCanCloseOrder(True) Then Return
            Dim LossMoneyTarget As Integer = Int(DTR("目標金額"))
            Dim NewEstimate As Object = If(LossMoney < 0, Int(DTR("預估")), If(LossMoneyTarget > Int(DTR("預估")), LossMoneyTarget, Int(DTR("預估"))))
            ' UpdateAction_Loss returns the larger of the target and the stored estimate. The
            ' estimate can therefore only move up toward zero, and the UI is refreshed only when
            ' it moves.
            DTR("預估") = UpdateAction_Loss("TWD", LossMoneyTarget.ToString("##,#"), Format(Int(DTR("預估")), "##,#"))
            ' Fires when the loss reaches or passes the estimate; for example, an estimate of
            ' -10000 and a loss of -12000 gives -12000 <= -10000. It then logs, passes 僅清倉 to
            ' SetCloseOrder and sets the latch.
            If LossMoney <= Int(DTR("預估")) Then
                FenriRen.Log_Add("系統", "台幣智能停損程序，【虧損金額 : " & LossMoney & "、已達預估停損 : " & DTR("預估") & "】" & GetMynotice(DTR("僅清倉")) & "【" & FenriRen.NotificationPaint_Ver.Text & "】", True, True)
                FenriRen.SetCloseOrder(True, DTR("僅清倉"))
                IsOrderClosing_TWD = True
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "台幣智能停損程序，" & ex.Message, True, True)
        End Try
    End Sub
    Public Sub SumActionLossMoney_USD(LossMoney As Integer)
        ' USD counterpart of the check above, with the same latch, time window and ratchet rules
        ' but its own flag and a False currency argument.
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智能停損USD")
            If DTR("開關") = False Then Return
            If LossMoney = 0 And IsOrderClosing_USD = True Then '停損訊息為0時給false'
                IsOrderClosing_USD = False
            End If
            If IsOrderClosing_USD Then Return

            If LossMoney = 0 Then Return
            If Not GetRunTime(DTR("起始"), DTR("結束"), False) Then Return
            If Not FenriRen.GetCanCloseOrder(False) Then Return
            Dim LossMoneyTarget As Integer = Int(DTR("目標金額"))
            Dim NewEstimate As Object = If(LossMoney < 0, Int(DTR("預估")), If(LossMoneyTarget > Int(DTR("預估")), LossMoneyTarget, Int(DTR("預估"))))
            DTR("預估") = UpdateAction_Loss("USD", GetUnit(LossMoneyTarget), GetUnit(Int(DTR("預估"))))
            If LossMoney <= Int(DTR("預估")) Then
                FenriRen.Log_Add("系統", "外幣智能停損程序，【虧損金額 : " & LossMoney & "、已達預估停損 : " & DTR("預估") & "】" & GetMynotice(DTR("僅清倉")) & "【" & FenriRen.NotificationPaint_Ver.Text & "】", True, True)
                FenriRen.SetCloseOrder(False, DTR("僅清倉"))
                IsOrderClosing_USD = True
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "外幣智能停損程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the log suffix that says what the close will do. With FenriRen.Btn_Start2 unchecked,
    ''' it says clearing cannot run or that only the state changes to simulation. With it checked,
    ''' it says clearing runs, with or without the change to simulation, depending on OnlyClose.
    ''' </summary>
    Function GetMynotice(OnlyClose As Boolean) As String
        Dim IsBuy As Boolean = True
        Dim Notice As String = ""
        ' Case IsBuy matches True, because IsBuy is always True here.
        Select Case FenriRen.Btn_Start2.Checked
            Case False
                Notice = If(OnlyClose, "【交易按鈕未開啟，無法執行清倉】", "【交易按鈕未開啟，僅將狀態變更為模擬交易】")
            Case IsBuy
                Notice = If(OnlyClose, "【執行清倉】", "【執行清倉並將狀態變更為模擬交易】")
        End Select
        Return Notice
    End Function
    ''' <summary>
    ''' Returns the larger of NewLoss and OldLoss as an Integer, and writes NewLoss to the
    ''' currency's action box and FenriRen label only when it is larger. Empty strings count as 0,
    ''' and an unknown currency just returns OldLoss.
    ''' </summary>
    Public Function UpdateAction_Loss(Currency As String, NewLoss As String, OldLoss As String) As Integer
        If NewLoss = "" Then NewLoss = 0
        If OldLoss = "" Then OldLoss = 0
        Dim Oldati As Integer = OldLoss
        Select Case Currency
            Case "TWD"
                If Int(NewLoss) > Int(OldLoss) Then
                    Oldati = NewLoss
                    TB_Loss_Action_TWD.Text = NewLoss
                    FenriRen.Lab_StopLossMoney_TWD.Text = NewLoss
                End If
            Case "USD"
                If Int(NewLoss) > Int(OldLoss) Then
                    Oldati = NewLoss
                    TB_Loss_Action_USD.Text = NewLoss
                    FenriRen.Lab_StopLossMoney_USD.Text = NewLoss
                End If
        End Select
        Return Oldati
    End Function
    ''' <summary>更新智能停損</summary>
    Public Sub UpdateTarget_Loss(Currency As String, Target As String)
        ' Unlike the loss ratchet, this overwrites the caption, action box and FenriRen label
        ' unconditionally and always logs.
        If Target = "" Then Target = 0
        Select Case Currency
            Case "TWD"
                Lab_Loss_TargetMoney_TWD.Text = "目標金額 : " & Target
                TB_Loss_Action_TWD.Text = Target
                FenriRen.Lab_StopLossMoney_TWD.Text = Target
                FenriRen.Log_Add("系統", "更新智能停損(台幣)，【預估停損 : " & Target & "】", True, True)
            Case "USD"
                Lab_Loss_TargetMoney_USD.Text = "目標金額 : " & Target
                TB_Loss_Action_USD.Text = Target
                FenriRen.Lab_StopLossMoney_USD.Text = Target
                FenriRen.Log_Add("系統", "更新智能停損(外幣)，【預估停損 : " & Target & "】", True, True)
        End Select
    End Sub
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    ' ******************************* 智慧停利 *******************************
    Public Sub SetReSetMoneyManagement(Symb As String)
        ' GetTWExchange decides which currency group the symbol belongs to, and both the
        ' take-profit and the stop-loss of that group are recomputed.
        If FenriRenModule.GetTWExchange(Symb) Then
            SetReSetTWD()
        Else
            SetReSetUSD()
        End If
    End Sub
    Public Sub SetReSetTWD()
        SetReSetWinMoney_TWD()
        SetReSetLossMoney_TWD()
    End Sub
    Public Sub SetReSetUSD()
        SetReSetWinMoney_USD()
        SetReSetLossMoney_USD()
    End Sub
    ''' <summary>
    ''' Recomputes the TWD take-profit only while the row is switched on, zeroing HightMoney_twd
    ''' first.
    ''' </summary>
    Public Sub SetReSetWinMoney_TWD()
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智慧停利TWD")
            If DTR("開關") = False Then Return
            HightMoney_twd = 0
            ' When 方式 is true, the stored 目標金額 is kept as is; otherwise 目標 is a percent of
            ' GetCurrentProfit("TWD").
            Dim HightMoneyTarget As Integer = If(DTR("方式"), DTR("目標金額"), DTR("目標") * 0.01 * GetCurrentProfit("TWD"))
            ' The estimate is 保本 percent of the target; for example, a target of 20000 with 保本 50
            ' gives 10000. Math.Round to 0 digits rounds halves to even.
            Dim HightMoney As Integer = Math.Round(HightMoneyTarget * DTR("保本") * 0.01, 0)
            DTR("目標金額") = HightMoneyTarget
            ' The target is written to the row every time, but the UI and log change only when the
            ' estimate does, so repeated resets with the same numbers stay quiet.
            If DTR("預估") <> HightMoney Then
                DTR("預估") = HightMoney
                UpdateTarget("TWD", HightMoneyTarget.ToString("##,#"), HightMoney.ToString("##,#"))
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "台幣重置移動停利程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' USD counterpart; it zeroes HightMoney_usd and formats the amounts through GetUnit.
    ''' </summary>
    Public Sub SetReSetWinMoney_USD()
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智慧停利USD")
            If DTR("開關") = False Then Return
            HightMoney_usd = 0
            Dim HightMoneyTarget As Integer = If(DTR("方式"), DTR("目標金額"), DTR("目標") * 0.01 * GetCurrentProfit("USD"))
            Dim HightMoney As Integer = Math.Round(HightMoneyTarget * DTR("保本") * 0.01, 0)
            DTR("目標金額") = HightMoneyTarget
            If DTR("預估") <> HightMoney Then
                DTR("預估") = HightMoney
                UpdateTarget("USD", GetUnit(HightMoneyTarget), GetUnit(HightMoney))
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "外幣幣重置移動停利程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes the TWD stop-loss. In percent mode the target is negated; for example, 目標 3 on a
    ''' profit of 200000 gives 3 × 0.01 × 200000 × -1 = -6000.
    ''' </summary>
    Public Sub SetReSetLossMoney_TWD()
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智能停損TWD")
            If DTR("開關") = False Then Return
            Dim LossTarget As Integer = If(DTR("方式"), DTR("目標金額"), DTR("目標") * 0.01 * GetCurrentProfit("TWD") * -1)
            DTR("目標金額") = LossTarget
            ' Setting 預估 back to the target undoes any ratcheting done by the runtime check, and
            ' only a real change is pushed to the UI and logged.
            If DTR("預估") <> LossTarget Then
                DTR("預估") = LossTarget
                UpdateTarget_Loss("TWD", GetUnit(LossTarget))
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "台幣重置移動停損程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' USD counterpart of the stop-loss reset, reading GetCurrentProfit("USD").
    ''' </summary>
    Public Sub SetReSetLossMoney_USD()
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智能停損USD")
            If DTR("開關") = False Then Return
            Dim LossTarget As Integer = If(DTR("方式"), DTR("目標金額"), DTR("目標") * 0.01 * GetCurrentProfit("USD") * -1)
            DTR("目標金額") = LossTarget
            If DTR("預估") <> LossTarget Then
                DTR("預估") = LossTarget
                UpdateTarget_Loss("USD", GetUnit(LossTarget))
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "外幣重置移動停損程序，" & ex.Message, True, True)
        End Try
    End Sub

End Class
