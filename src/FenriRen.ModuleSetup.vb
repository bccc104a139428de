' Opens the trading-module window over the translucent screen when the setup-module button is
' clicked.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 設定交易模組：模組視窗開在半透明幕布上(ShowModule)
    ''' </summary>
    Private Sub Btn_Setup_Module_Click(sender As Object, e As EventArgs) Handles Btn_Setup_Module.Click
        ShowModule()
    End Sub
End Class
