Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 設定頁【設定資金管理】：於半透明幕布上開啟資金管理視窗，位置同 CTOpacityScreen_Move
    ''' </summary>
    Private Sub Btn_Setup_MoneyManage_Click(sender As Object, e As EventArgs) Handles Btn_Setup_MoneyManage.Click
        SetOpacityScreen()
        With CTMoneymanagement
            .SetMoveStatus(False)
            .Location = New Point(Me.Location.X + pnMenu.Width + 6, Me.Location.Y + pnHeader.Height + 3)
            .SetMoveStatus(True)
            .TopMost = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 權益更新後：未平損益交給智能停損檢查(達預估停損即清倉)
    ''' </summary>
    Public Sub SetMoneyManageCheck()
        CTMoneymanagement.SumActionLossMoney_TWD(Val(Lab_Acc_Profit_NTD.Text))
        CTMoneymanagement.SumActionLossMoney_USD(Val(Lab_Acc_Profit_USD.Text))
    End Sub

    ''' <summary>
    ''' 每日開盤重置資金管理：持有商品所屬市場依新權益重算目標
    ''' </summary>
    Public Sub SetReSetMoneyManage()
        For Each Symb In dt_Acc_List.Select().Select(Function(DR) DR("商品").ToString).Distinct().ToArray()
            CTMoneymanagement.SetReSetMoneyManagement(Symb)
        Next
    End Sub
End Class
