' A confirmation dialog that centres itself over the main window FenriRen, with a dimming screen
' behind it, and shows the tab whose name matches the action key. SetActionCenter fills that tab's
' label from its arguments and stores what the OK handler will need in shared fields: LogMsg,
' LogGroup and DR_table. So SetActionCenter must run before the matching OK click. OK and cancel
' buttons each share one handler that dispatches on the button name. Both handlers end in
' CloseFrom, which keeps the dimming screen only when the module window must stay in front.
Imports System.ComponentModel
Imports Package
Imports Package.ExcelFunc
Imports System.Math
Imports Newtonsoft.Json.Linq
Imports Guna.UI2.WinForms.Helpers
Imports TradeCom.HNFutureTradeAPI
Imports Concord.API.Future.Client

Partial Public Class CTActionCenter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the group-signal table at load time, so GetSelectSignalStatus has a table to query.
    ''' </summary>
    Private Sub CTActionCenter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreatGroupSignal()
    End Sub

    Private Sub CTActionCenter_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Scroll helpers are created on Shown rather than Load, after the panels have their shown
        ' size; ActionGo is only raised once they exist.
        SetScrollBar()
        ActionGo = True
    End Sub

    '設定所有ScrollBar
    Public Sub SetScrollBar()
        '------------------------------------------------------
        vScrollHelper_Add_Group = New PanelScrollHelper(FlowLayoutPanel_Add_Group, Guna2VScrollBar_Add_Group, True)
        ' Copying the panel's vertical maximum onto the Guna bar keeps both scroll ranges equal;
        ' the same pattern repeats for the module and signal panels.
        vScrollHelper_Add_Group.UpdateScrollBar()
        Guna2VScrollBar_Add_Group.VerticalScroll.Maximum = FlowLayoutPanel_Add_Group.VerticalScroll.Maximum
        '------------------------------------------------------
        vScrollHelper_Add_Model = New PanelScrollHelper(FlowLayoutPanel_Add_Module, Guna2VScrollBar_Add_Module, True)
        vScrollHelper_Add_Model.UpdateScrollBar()
        Guna2VScrollBar_Add_Module.VerticalScroll.Maximum = FlowLayoutPanel_Add_Module.VerticalScroll.Maximum
        '------------------------------------------------------
        vScrollHelper_Add_Signal = New PanelScrollHelper(FlowLayoutPanel_Add_Signal, Guna2VScrollBar_Add_Signal, True)
        vScrollHelper_Add_Signal.UpdateScrollBar()
        Guna2VScrollBar_Add_Signal.VerticalScroll.Maximum = FlowLayoutPanel_Add_Signal.VerticalScroll.Maximum
    End Sub

    ''' <summary>
    ''' Resize can fire before Shown creates the helpers, hence the Nothing check in each of these
    ''' handlers.
    ''' </summary>
    Private Sub FlowLayoutPanel_Add_Group_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Add_Group.Resize
        '視窗縮放時要更新ScrollBar，不然scroll功能會有bug
        If vScrollHelper_Add_Group IsNot Nothing Then
            vScrollHelper_Add_Group.UpdateScrollBar()
        End If
    End Sub

    Private Sub DataGridView_NewSignal_Resize(sender As Object, e As EventArgs)
        '視窗縮放時要更新ScrollBar，不然scroll功能會有bug
        If vScrollHelper_Add2_Signal IsNot Nothing Then
            vScrollHelper_Add2_Signal.UpdateScrollBar()
        End If
    End Sub

    Private Sub FlowLayoutPanel_Add_Module_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Add_Module.Resize
        '視窗縮放時要更新ScrollBar，不然scroll功能會有bug
        If vScrollHelper_Add_Model IsNot Nothing Then
            vScrollHelper_Add_Model.UpdateScrollBar()
        End If
    End Sub

    Private Sub FlowLayoutPanel_Add_Signal_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Add_Signal.Resize
        '視窗縮放時要更新ScrollBar，不然scroll功能會有bug
        If vScrollHelper_Add_Signal IsNot Nothing Then
            vScrollHelper_Add_Signal.UpdateScrollBar()
        End If
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Clears one window-style bit from the base parameters and leaves all other style bits
            ' as they were.
            cp.Style = cp.Style And Not &H2000000
            Return cp
        End Get
    End Property

    Public Sub SetActionCenter(ActionKey As String, ActionName As String, Msg As String)
        FenriRen.SetOpacityScreen()
        SetMoveStatus(False)
        ' Centres on the main window, e.g. Left 100, Width 1000, dialog Width 400 gives 100 + 300
        ' = 400; moving is disabled while both coordinates change.
        Me.Left = FenriRen.Left + (FenriRen.Width - Me.Width) / 2
        Me.Top = FenriRen.Top + (FenriRen.Height - Me.Height) / 2
        SetMoveStatus(True)

        ' The action key also names the tab selected below, so every key must match a tab name;
        ' keys without a case here, such as 新增群組, only switch tabs.
        Select Case ActionKey
            Case "日誌上傳"

                ' Each <p> in these texts separates one displayed line of the label.
                Lab_Log_Upload.Text = "選取" & Format(FenriRen.DateTimePicker_Log.Value, "yyyy/MM/dd") & "日誌紀錄<p>上傳至客服並協助排除您的問題<p>確定上傳?"
            Case "新增群組", "免責聲明"
            Case "刪除模組"
                ' The module window drops TopMost so this dialog can appear above it; the OK and
                ' cancel handlers restore it.
                FenriRenModule.TopMost = False
                CTOpacityScreen.BringToFront()
                Lab_Del_Module.Text = "選取【" & ActionName & "】交易模組<p>從系統中移除該模組參數<p>確定刪除?"
                ' The module name is kept for the delete-module OK branch, which logs it and
                ' removes its signals.
                LogMsg = ActionName
            Case "刪除訊號"
                Lab_Del_Signal.Text = "選取【" & ActionName & "】群組訊號<p>從系統中移除該群組<p>確定刪除?"
                ' The group name is kept for the delete-signal OK branch.
                LogGroup = ActionName
            Case "批量刪除群組"
                Lab_Del_SignalList.Text = "選取【" & ActionName & "】個群組<p>從系統中移除該群組<p>確定刪除?"
            Case "批量刪除策略"
                Lab_Del_STrategyList.Text = "選取【" & ActionName & "】個策略<p>從系統中移除該策略<p>確定刪除?"
            Case "選擇模組"
                Btn_AddStrategyName.Text = ActionName
        End Select

        TabControlExt_ActionCenter.SelectTab(ActionKey)
        Me.Opacity = 1
        Me.TopMost = True
        Me.Show()

    End Sub

    ''' <summary>
    ''' Overload for account-sync prompts, reading the 代碼, 訊號 and 庫存 columns of the account row.
    ''' </summary>
    Public Sub SetActionCenter(ActionKey As String, AccDR As DataRow)
        FenriRen.SetOpacityScreen()
        SetMoveStatus(False)
        Me.Left = FenriRen.Left + (FenriRen.Width - Me.Width) / 2
        Me.Top = FenriRen.Top + (FenriRen.Height - Me.Height) / 2
        SetMoveStatus(True)
        Select Case ActionKey
            Case "同步補單"
                Lab_AccNo.Text = FenriRen.Cmb_Broker_Acc.Text
                ' Top-up lots are signal minus inventory, e.g. signal 3 and inventory 1 give 2.
                Lab_OrderSync.Text = "商品 : " & AccDR("代碼") & "<p>訊號部位 : " & AccDR("訊號") & "<p>庫存部位 : " & AccDR("庫存") & "<p><span style= color:Crimson;>補單口數 : " & AccDR("訊號") - AccDR("庫存") & "</span><p> 確定補單 ?"
                ' The row is kept so the OK handler sends the order for this product.
                DR_table = AccDR
            Case "同步清倉"
                Lab_AccNo_Close.Text = FenriRen.Cmb_Broker_Acc.Text
                ' Closing lots are the negated inventory, e.g. inventory 2 gives -2.
                Lab_OrderClose.Text = "商品 : " & AccDR("代碼") & "<p>訊號部位 : " & AccDR("訊號") & "<p>庫存部位 : " & AccDR("庫存") & "<p><span style= color:Crimson;>清倉口數 : " & 0 - AccDR("庫存") & "</span><p> 確定清倉 ?"
                DR_table = AccDR
            Case "查無訊號"
                Lab_NoSignal.Text = "商品 : " & AccDR("代碼") & "<p>訊號部位 : " & AccDR("訊號") & "<p>庫存部位 : " & AccDR("庫存") & "<p><span style= color:Crimson;>查無補單訊號 !</span>"
            Case "查無庫存"
                Lab_NoAccQty.Text = "商品 : " & AccDR("代碼") & "<p>訊號部位 : " & AccDR("訊號") & "<p>庫存部位 : " & AccDR("庫存") & "<p><span style= color:Crimson;>查無庫存資料 !</span>"
        End Select
        TabControlExt_ActionCenter.SelectTab(ActionKey)
        Me.Opacity = 1
        Me.TopMost = True
        Me.Show()
    End Sub

    '綁入所有ActionCenter按鈕事件
    Private Sub Bnt_Add_Group_OK_Click(sender As Object, e As EventArgs) Handles Btn_DelStrategy_OK.Click, Bnt_Add_Group_OK.Click, Btn_Log_ProblemUpload_OK.Click, Btn_OnlineUpdate_OK.Click, Btn_ReBackup_OK.Click, Btn_Del_Module_OK.Click, Btn_Add_Module_OK.Click, Btn_TradSwitch_OK.Click, Btn_Del_Signal_OK.Click, Btn_OrderSync_OK.Click, Btn_OrderClose_OK.Click, Btn_Del_GroupList_OK.Click, Btn_NoSignal_OK.Click, Btn_NoAccQty_OK.Click

        ' Every wired sender is a Guna2Button, and its Name selects the branch.
        Dim clickButton As Guna.UI2.WinForms.Guna2Button = DirectCast(sender, Guna.UI2.WinForms.Guna2Button)
        ' True means CloseFrom also hides the dimming screen.
        Dim AvtionCenterSwitch As Boolean = True
        Select Case clickButton.Name
            Case "Btn_Log_ProblemUpload_OK" 'OK，上傳問題紀錄
                ' UploadStatus was set earlier by the log-upload tab and decides whether the
                ' notify timer starts.
                CTLogin.SetProblemUpload(SetProblemMsg())
                If UploadStatus Then Invoke(Sub()
                                                CTNotify.Timer_CT_TG.Start()
                                            End Sub)
                ' Reset so the next problem report does not inherit this choice.
                UploadStatus = False
            Case "Btn_OnlineUpdate_OK" 'OK，更新
                FenriRen.UpdatetOnline()
            Case "Btn_Exit_System_OK", "Btn_ReBackup_OK" 'OK，關閉系統
                FenriRen.Log_Add("系統", "關閉系統設定備份", False, True)
                FenriRen.Close()
            Case "Btn_Del_Module_OK" 'OK，刪除模組
                FenriRen.Log_Add("系統", "刪除了一個交易模組參數，【模組 : " & LogMsg & "】", True, True)
                ' The module is deleted first, then the signals tied to that module name are
                ' removed.
                FenriRenModule.SetDelModuleProgram()
                FenriRen.Del_Signal_byModule(LogMsg)

                ' The dimming screen and module window stay in front, because the user is returned
                ' to the module window rather than the main form.
                CTOpacityScreen.BringToFront()
                FenriRenModule.BringToFront()
                FenriRenModule.TopMost = True
                AvtionCenterSwitch = False
            Case "Btn_Add_Module_OK" 'OK，新增模組
                SetAddModule_byLite()
            Case "Btn_TradSwitch_OK" 'OK，交易開關
                With FenriRen
                    .Btn_Start2.Checked = True
                    .SetTradingSwitch(True, "手動開啟交易")
                End With
            Case "Btn_Del_Signal_OK" 'OK，刪除訊號
                ' After deletion the subscription status and strategy connections are refreshed,
                ' then the action is logged.
                FenriRen.Del_Signal_Action(LogGroup)
                FenriRen.SetUpdateSubStatus_GPT()
                FenriRen.SetStrategyConnect()
                FenriRen.Log_Add("訊號", "刪除了一個群組訊號，【群組 : " & LogGroup & "】", True, True)
            Case "Btn_OrderSync_OK" 'OK 同步補單
                ' When ticked, current orders for the product are cancelled before the new order
                ' is sent.
                If CheckBox_OrderSync.Checked Then FenriRen.SetCloseCurrentOrderNO("補單", DR_table("代碼"))
                FenriRen.SetSendBorkerOrder("補單", DR_table)
            Case "Btn_OrderClose_OK" 'OK 同步清倉
                If CheckBox_OrderClose.Checked Then FenriRen.SetCloseCurrentOrderNO("清倉", DR_table("代碼"))
                FenriRen.SetSendBorkerOrder("清倉", DR_table)
            Case "Btn_Del_GroupList_OK" 'OK 群組批量清單
                FenriRen.SetSelectDelGroup()
            Case "Btn_DelStrategy_OK" 'OK 策略批量清單
                FenriRen.SetSelectDelStrategy()
        End Select
        ' Every OK path ends here; only delete-module passes False.
        CloseFrom(AvtionCenterSwitch)
    End Sub

    Private Sub Btn_Exit_OK_Click(sender As Object, e As EventArgs) Handles Btn_Exit_OK.Click
        ' The logout report is sent before the dialog closes and the program exits.
        CTLogin.SetLoginReturn("登出回報")
        CloseFrom(True)
        FenriRen.SetExit()
    End Sub

    Private Sub Bnt_Add_Group_Cancel_Click(sender As Object, e As EventArgs) Handles Bnt_Add_Group_Cancel.Click, Btn_Log_ProblemUpload_Cancel.Click, Btn_OnlineUpdate_Cancel.Click, Btn_ReBackup_Cancel.Click, Btn_Del_Module_Cancel.Click, Btn_Add_Signal_Cancel.Click, Btn_Add_Module_Cancel.Click, Btn_Del_Signal_Cancel.Click, Btn_TradSwitch_Cancel.Click, Btn_OrderSync_Cancel.Click, Btn_OrderClose_Cancel.Click, Btn_Exit_Cancel.Click, Btn_Del_GroupList_Cancel.Click, Btn_Strategy_Cancel.Click, Btn_SearchNoMoulde_Cancel.Click
        Dim clickButton As Guna.UI2.WinForms.Guna2Button = DirectCast(sender, Guna.UI2.WinForms.Guna2Button)
        ' Cancel mirrors OK: only the delete-module cancel keeps the dimming screen and puts the
        ' module window back on top.
        Dim AvtionCenterSwitch As Boolean = True
        Select Case clickButton.Name
            Case "Btn_Del_Module_Cancel" 'X 刪除模組
                FenriRenModule.TopMost = True
                AvtionCenterSwitch = False
            Case "Btn_Add_Signal_Cancel"
        End Select
        CloseFrom(AvtionCenterSwitch)
    End Sub

    ''' <summary>
    ''' Both log-upload buttons lead to the 問題回報 tab; UploadStatus records the choice, and the
    ''' problem-upload OK branch uses it later.
    ''' </summary>
    Private Sub Btn_Log_Upload_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Log_Upload_Cancel.Click, Btn_Log_Upload_OK.Click
        Dim clickButton As Guna.UI2.WinForms.Guna2Button = DirectCast(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case clickButton.Name
            Case "Btn_Log_Upload_Cancel"
                UploadStatus = False
            Case Else
                UploadStatus = True
        End Select
        TabControlExt_ActionCenter.SelectTab("問題回報")
    End Sub

    ''' <summary>
    ''' With False the dimming screen stays visible, so the main form is not brought forward at the
    ''' last step.
    ''' </summary>
    Public Sub CloseFrom(OpacitySwitch As Boolean)
        If OpacitySwitch Then
            CTOpacityScreen.Hide()
        End If
        Me.Hide()
        ' The no-signal-selected error is hidden so it does not show on the next opening.
        Error_Add_Signal.Hide()
        If CTOpacityScreen.Visible = False Then FenriRen.SetBringToFront()
    End Sub

    Public Function SetProblemMsg() As String
        ' Non-empty lines of the problem box are joined with "|", e.g. lines "a", "", "b" give
        ' "a|b"; if nothing is entered the result is an empty string.
        Dim ProBlemMsg As String = ""
        Try
            For i = 0 To TB_ProblemMsg.Lines.Length - 1
                If TB_ProblemMsg.Lines(i) = "" Then Continue For
                ProBlemMsg &= If(ProBlemMsg <> "", "|", "") & TB_ProblemMsg.Lines(i)
            Next
        Catch ex As Exception
            ' On failure the error is logged and whatever was joined so far is returned.
            FenriRen.Log_Add("異常", "建立問題回報彙整程序，" & ex.Message, True, True)
        End Try
        Return ProBlemMsg
    End Function

    Public Sub CreatGroupSignal()
        Try
            ' A new table replaces any earlier one each time this runs.
            dt_GroupSignal = New DataTable("GroupSignal")
            With dt_GroupSignal
                .Columns.Add("選取", Type.GetType("System.Boolean"))
                .Columns.Add("已使用", Type.GetType("System.Boolean"))
                .Columns.Add("群組名稱", Type.GetType("System.String"))
                ' The group name is the primary key, so adding a row with a duplicate name throws.
                .PrimaryKey = New DataColumn() { .Columns("群組名稱")}
            End With
        Catch ex As Exception
            FenriRen.Log_Add("異常", "建立群組訊號資料表程序，" & ex.Message, True, True)
        End Try
    End Sub
    Public Function GetSelectSignalStatus() As Boolean
        ' The boolean column is filtered by its text form; with no row selected, the error control
        ' is shown by transition.
        If dt_GroupSignal.Select("選取='True'").Count = 0 Then
            Guna2Transition1.ShowSync(Error_Add_Signal, False, Nothing)
        Else
            Error_Add_Signal.Hide()
        End If
        ' True when at least one group is selected; the filter runs again to produce the result.
        Return dt_GroupSignal.Select("選取='True'").Count <> 0
    End Function
End Class
