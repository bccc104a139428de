' Handles the trading window's action buttons, logout, online update, the trading switch,
' group-signal deletion and the account-list panels. Most buttons only pass a keyword, and
' sometimes a count, to CTActionCenter.SetActionCenter. The public methods here carry out the
' matching actions. A bulk delete turns the grid selection into rows through GetSelectRows and
' deletes each group through Del_Signal_Action, which saves the XML, recalculates weights and
' refreshes signal quantities. SetUpdateSubStatus_GPT runs once afterwards to refresh the strategy
' list's subscription marks.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

#Region "操作中心與透明幕布"
    ''' <summary>
    ''' 透明幕布蓋在交易視窗上(同位置、同大小)
    ''' </summary>
    Public Sub SetOpacityScreen()
        ' Only the location is copied here, not the size.
        With CTOpacityScreen
            .Location = Me.Location
            .Show()
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' 幕布收起後交易視窗回到最上層
    ''' </summary>
    Public Sub SetBringToFront()
        Me.BringToFront()
        Me.Activate()
    End Sub

    '左鍵 : 登出 | 右鍵 : 最小化
    Private Sub Btn_Close_MouseClick(sender As Object, e As MouseEventArgs) Handles Btn_Close.MouseClick
        ' Clicks with any other mouse button do nothing.
        Select Case e.Button
            Case MouseButtons.Left : CTActionCenter.SetActionCenter("系統登出", "", "")
            Case MouseButtons.Right : Me.WindowState = FormWindowState.Minimized
        End Select
    End Sub

    Private Sub Btn_LogUpload_Click(sender As Object, e As EventArgs) Handles Btn_LogUpload.Click
        CTActionCenter.SetActionCenter("日誌上傳", "", "")
    End Sub

    Private Sub Btn_Version_Click(sender As Object, e As EventArgs) Handles Btn_Version.Click
        TabControl_Home.SelectedTab = 版本
    End Sub

    Private Sub Btn_OnlineUpdate_Click(sender As Object, e As EventArgs) Handles Btn_OnlineUpdate.Click, Btn_OnlineUpdate2.Click
        CTActionCenter.SetActionCenter("軟體更新", "", "")
    End Sub

    ''' <summary>
    ''' 開啟交易前先確認免責聲明(確定後才開啟)；關閉交易直接執行
    ''' </summary>
    Private Sub Btn_Start2_Click(sender As Object, e As EventArgs) Handles Btn_Start2.Click
        If Btn_Start2.Checked Then
            ' The click has already toggled the button on. It is set back to off, so the switch
            ' shows stopped while the disclaimer is pending.
            Btn_Start2.Checked = False
            CTActionCenter.SetActionCenter("免責聲明", "", "")
        Else
            SetTradingSwitch(False, "手動關閉交易")
        End If
    End Sub

    Private Sub 批量刪除群組_Click(sender As Object, e As EventArgs) Handles 批量刪除群組.Click
        CTActionCenter.SetActionCenter("批量刪除群組", GetSelectRows(DataGridView_Group_Signal).Count, "")
    End Sub

    Private Sub 批量刪除策略_Click(sender As Object, e As EventArgs) Handles 批量刪除策略.Click
        CTActionCenter.SetActionCenter("批量刪除策略", GetSelectRows(DataGridView_STList).Count, "")
    End Sub

    ''' <summary>
    ''' 列表中被選取的資料列(選取儲存格所在的列，不重複)
    ''' </summary>
    Private Function GetSelectRows(Grid As DataGridView) As DataRow()
        ' Distinct collapses several selected cells in the same row into one row.
        Return Grid.SelectedCells.Cast(Of DataGridViewCell).Select(Function(C) C.OwningRow).Distinct().
            Select(Function(R) DirectCast(R.DataBoundItem, DataRowView).Row).ToArray()
    End Function
#End Region

#Region "系統登出、線上更新、交易開關"
    ''' <summary>
    ''' 系統登出：記錄並保存日誌，關閉交易視窗與登入視窗(主表單)，程式結束
    ''' </summary>
    Public Sub SetExit()
        Log_Add("系統", "系統登出", True, True)
        ' The trading window is closed first, then the login window.
        Me.Close()
        CTLogin.Close()
    End Sub

    ''' <summary>
    ''' 線上更新：取得更新程式並執行，由更新程式接手後本程式登出
    ''' </summary>
    Public Sub UpdatetOnline()
        Try
            Log_Add("系統", "執行線上更新", True, True)
            GetUpdateVer()
            Process.Start(Dir & "FenriRenLoteProUpdate.exe")
            ' 操作中心收起後才結束
            BeginInvoke(New Action(AddressOf SetExit))
        Catch ex As Exception
            Log_Add("異常", "線上更新事件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 交易開關：按鈕狀態、使用者設定(交易開關)與日誌
    ''' </summary>
    Public Sub SetTradingSwitch(Status As Boolean, Msg As String)
        ' The setting is stored as Boolean.ToString, that is "True" or "False".
        Btn_Start2.Checked = Status
        Btn_Start2.Text = If(Status, "已開啟交易", "已停止交易")
        SetUserConfig("交易開關", Status.ToString)
        Log_Add("系統", Msg, True, True)
    End Sub
#End Region

#Region "刪除群組訊號"
    ''' <summary>
    ''' 刪除一個群組訊號並保存，重算權重與庫存列表的訊號部位
    ''' </summary>
    Public Sub Del_Signal_Action(Group As String)
        Try
            Dim DR As DataRow = dt_Group_Signal.Rows.Find(Group)
            ' A group that is not found is ignored, so deleting the same group twice does no harm.
            If DR Is Nothing Then Exit Sub
            dt_Group_Signal.Rows.Remove(DR)
            dt_Group_Signal.WriteXml(Application.StartupPath & "/DB/" & TextXML_Group_Signal)
            SetReSumWeight()
            Update_Acc_SignalQty()
        Catch ex As Exception
            Log_Add("異常", "刪除群組訊號事件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 交易模組刪除後，刪除使用該模組的所有群組訊號
    ''' </summary>
    Public Sub Del_Signal_byModule(ModuleName As String)
        ' ToArray collects the names before any row is removed, because Del_Signal_Action changes
        ' dt_Group_Signal during the loop.
        For Each Group In dt_Group_Signal.Select().Where(Function(DR) DR("模組").ToString = ModuleName).Select(Function(DR) DR("群組").ToString).ToArray()
            Del_Signal_Action(Group)
            Log_Add("訊號", "刪除了一個群組訊號，【群組 : " & Group & "】", True, True)
        Next
    End Sub

    ''' <summary>
    ''' 批量刪除群組：群組訊號列表中選取的群組
    ''' </summary>
    Public Sub SetSelectDelGroup()
        ' Group names are taken from the selection up front, because each delete changes the bound
        ' table and therefore the grid.
        For Each Group In GetSelectRows(DataGridView_Group_Signal).Select(Function(DR) DR("群組").ToString).ToArray()
            Del_Signal_Action(Group)
            Log_Add("訊號", "刪除了一個群組訊號，【群組 : " & Group & "】", True, True)
        Next
        SetUpdateSubStatus_GPT()
    End Sub

    ''' <summary>
    ''' 批量刪除策略：策略列表中選取的策略，從系統移除其群組訊號(群組名稱即策略名稱)
    ''' </summary>
    Public Sub SetSelectDelStrategy()
        For Each Strategy In GetSelectRows(DataGridView_STList).Select(Function(DR) DR("策略名稱").ToString).ToArray()
            ' Strategies without a group signal are skipped and not logged.
            If dt_Group_Signal.Rows.Find(Strategy) Is Nothing Then Continue For
            Del_Signal_Action(Strategy)
            Log_Add("訊號", "刪除了一個策略訊號，【策略 : " & Strategy & "】", True, True)
        Next
        SetUpdateSubStatus_GPT()
    End Sub

    ''' <summary>
    ''' 策略列表的訂閱狀態：有群組訊號使用該策略即為訂閱
    ''' </summary>
    Public Sub SetUpdateSubStatus_GPT()
        If dt_StrategyList Is Nothing Then Exit Sub
        Try
            Dim ImgTemp As New ImageConverter
            For Each DR As DataRow In dt_StrategyList.Rows
                Dim SubStatus As Boolean = dt_Group_Signal.Rows.Find(DR("策略名稱")) IsNot Nothing
                DR("訂閱Check") = SubStatus
                ' ImageConverter turns the icon into a byte array for storage in the row.
                DR("訂閱Img") = ImgTemp.ConvertTo(If(SubStatus, My.Resources.checkbox_circle_fill_g, My.Resources.checkbox_blank_circle_line_g), Type.GetType("System.Byte[]"))
            Next
        Catch ex As Exception
            Log_Add("異常", "更新策略訂閱狀態事件，" & ex.Message, True, True)
        End Try
    End Sub
#End Region

#Region "庫存列表"
    ''' <summary>
    ''' 庫存列表(dt_Acc_List)每個商品一個庫存物件：補建缺少的，移除已不在列表的
    ''' </summary>
    Public Sub SetAccListObject()
        With FlowLayoutPanel_Account_List
            ' Each panel's name minus the "AccPn_" prefix is its symbol. Panels whose symbol is no
            ' longer in dt_Acc_List are disposed, and ToArray keeps the enumeration stable while
            ' Dispose removes them from Controls.
            For Each AccPn In .Controls.Cast(Of Control).Where(Function(C) dt_Acc_List.Rows.Find(C.Name.Substring("AccPn_".Length)) Is Nothing).ToArray()
                AccPn.Dispose()
            Next
            ' 依庫存列表的排序(BindingSource_Acc_List.Sort)依序建立
            For Each DR As DataRow In BindingSource_Acc_List.List.Cast(Of DataRowView).Select(Function(DRV) DRV.Row).ToArray()
                ' Every row in the current sort order goes through Update_Acc_Object.
                Update_Acc_Object(DR)
            Next
        End With
        ' Totals and the scrollbar are refreshed after the panel set has changed.
        SetTotalStatus()
        If vScrollHelper_Account_List IsNot Nothing Then vScrollHelper_Account_List.UpdateScrollBar()
    End Sub
#End Region

End Class
