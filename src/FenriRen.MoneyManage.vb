' Ties the money-management window to the account figures. The current NTD and USD profit labels
' are passed into its loss and win checks. A tick counter calls Restart_Acc_Qty every N ticks,
' where N is the trackbar value. Each distinct held product can have its targets reset.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticks since the last broker refresh; reset to 0 each time a refresh runs.
    ''' </summary>
    Dim APISecondsCount As Integer   '劵商API更新權益頻度計數(秒)'

    ''' <summary>
    ''' 設定頁【設定資金管理】：於半透明幕布上開啟資金管理視窗，位置同 CTOpacityScreen_Move
    ''' </summary>
    Private Sub Btn_Setup_MoneyManage_Click(sender As Object, e As EventArgs) Handles Btn_Setup_MoneyManage.Click
        SetOpacityScreen()
        With CTMoneymanagement
            ' Moving is turned off while the window is placed and turned back on afterwards.
            .SetMoveStatus(False)
            .Location = New Point(Me.Location.X + pnMenu.Width + 6, Me.Location.Y + pnHeader.Height + 3)
            .SetMoveStatus(True)
            .TopMost = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 權益更新後：未平損益交給智能停損、智慧停利檢查(達預估停損、回落至預估停利即清倉)
    ''' </summary>
    Public Sub SetMoneyManageCheck()
        ' Val reads the label text, so blank or non-numeric text counts as 0 profit.
        CTMoneymanagement.SumActionLossMoney_TWD(Val(Lab_Acc_Profit_NTD.Text))
        CTMoneymanagement.SumActionLossMoney_USD(Val(Lab_Acc_Profit_USD.Text))
        CTMoneymanagement.SumActionWinMoney_TWD(Val(Lab_Acc_Profit_NTD.Text))
        CTMoneymanagement.SumActionWinMoney_USD(Val(Lab_Acc_Profit_USD.Text))
    End Sub

    ''' <summary>
    ''' 主畫面啟動：顯示台幣、外幣的停利金額與預估停損(資金管理設定)
    ''' </summary>
    Public Sub SetMoneyManageShow()
        For Each Currency In {"TWD", "USD"}
            CTMoneymanagement.SetMainWindowShow(Currency)
        Next
    End Sub

    ''' <summary>
    ''' 劵商API更新權益頻度：登入後每秒計數，達設定秒數(UcTrackBar_APISeconds)即更新庫存與權益
    ''' </summary>
    Private Sub Timer_SaveAccQty_Tick(sender As Object, e As EventArgs) Handles Timer_SaveAccQty.Tick
        APISecondsCount += 1
        ' With the trackbar at 4, every 4th tick refreshes. While the form is hidden the count
        ' keeps rising, so the refresh comes on the first tick after the form is visible again.
        If Me.Visible = False Or APISecondsCount < UcTrackBar_APISeconds.Value Then Exit Sub
        APISecondsCount = 0
        Restart_Acc_Qty()
    End Sub

    ''' <summary>
    ''' 劵商API更新權益頻度：拉桿旁標籤顯示設定秒數(如 4秒)
    ''' </summary>
    Private Sub UcTrackBar_APISeconds_ValueChanged(sender As Object, e As EventArgs) Handles UcTrackBar_APISeconds.ValueChanged
        Lab_APISeconds.Text = UcTrackBar_APISeconds.Value & "秒"
    End Sub

    ''' <summary>
    ''' 每日開盤重置資金管理：持有商品所屬市場依新權益重算目標
    ''' </summary>
    Public Sub SetReSetMoneyManage()
        ' Products are made distinct first, so a product held under several codes is reset only
        ' once.
        For Each Symb In dt_Acc_List.Select().Select(Function(DR) DR("商品").ToString).Distinct().ToArray()
            CTMoneymanagement.SetReSetMoneyManagement(Symb)
        Next
    End Sub
End Class
