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
End Class
