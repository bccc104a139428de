Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 設定交易模組：半透明幕布蓋住主畫面，模組視窗開在選單右側、標題列下方(與 CTOpacityScreen_Move 同位置)
    ''' </summary>
    Private Sub Btn_Setup_Module_Click(sender As Object, e As EventArgs) Handles Btn_Setup_Module.Click
        SetOpacityScreen()
        With FenriRenModule
            .Location = New Point(Left + pnMenu.Width + 6, Top + pnHeader.Height + 3)
            ' CloseFrom leaves the window at Opacity 0.
            .Opacity = 1
            .Show()
            .BringToFront()
            .TopMost = True
        End With
    End Sub
End Class
