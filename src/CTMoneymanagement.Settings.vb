' Keeps the smart take-profit and smart stop-loss settings for TWD and USD in a DataTable keyed by
' item name, saved as XML under the DB folder. The constructor builds or loads the table and
' copies each row into its controls. After Shown sets ActionGo, every control change rewrites its
' row and may recompute the target amounts, and the back button saves the table and refreshes the
' main window labels. The take-profit overloads that receive a live profit follow the peak profit
' inside the GetRunTime window and close positions once profit falls back to the estimate. Error
' panels block typing until the shared timer hides them.
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Helpers

Partial Public Class CTMoneymanagement
    Inherits System.Windows.Forms.Form

    ''' <summary>錯誤訊息顯示後自動收起，收起前阻擋輸入(SetErrorShow2)</summary>
    Private WithEvents Timer_ErrorHide As New Timer With {.Interval = 3000}

    ''' <summary>
    ''' The table is filled and the controls are set here, while ActionGo is still False, so their
    ''' Changed events return at once and write nothing back.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        CreateMoneyManagementTable()
    End Sub

    Private Sub CTMoneymanagement_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        vScrollHelper_Money = New PanelScrollHelper(FlowLayoutPanel_Money, Guna2VScrollBar_Money, True)
        vScrollHelper_Money.UpdateScrollBar()
        ' From here on, SetMoneyManagementChange and the Move handler act on events.
        ActionGo = True
    End Sub

    '##########################################資料表##########################################
    ''' <summary>
    ''' 資金管理設定，主鍵為項目：智慧停利TWD、智慧停利USD、智能停損TWD、智能停損USD。
    ''' 方式 True=固定金額、False=權益百分比；目標為輸入值；保本為鎖定獲利百分比；起始/結束為 HH:MM。
    ''' </summary>
    Public Sub CreateMoneyManagementTable()
        Try
            TextXML_MoneyManagement = "UserMoneyManagement"
            dt_MoneyManagement = New DataTable("MoneyManagement")
            With dt_MoneyManagement.Columns
                .Add("項目", Type.GetType("System.String"))
                .Add("開關", Type.GetType("System.Boolean"))
                .Add("方式", Type.GetType("System.Boolean"))
                .Add("目標", Type.GetType("System.Double"))
                .Add("保本", Type.GetType("System.Double"))
                .Add("目標金額", Type.GetType("System.Double"))
                .Add("預估", Type.GetType("System.Double"))
                .Add("起始", Type.GetType("System.String"))
                .Add("結束", Type.GetType("System.String"))
                .Add("僅清倉", Type.GetType("System.Boolean"))
            End With
            ' The key on 項目 lets Rows.Find look up each of the four setting rows by name.
            dt_MoneyManagement.PrimaryKey = {dt_MoneyManagement.Columns("項目")}
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_MoneyManagement) Then dt_MoneyManagement.ReadXml(Application.StartupPath & "/DB/" & TextXML_MoneyManagement)
            ' Adds any of the four rows that the file lacked, with defaults: off, fixed-amount
            ' mode, zero values, and 00:00–00:00, which GetRunTime treats as all day. Rows loaded
            ' from the file are kept.
            For Each Key In {"智慧停利TWD", "智慧停利USD", "智能停損TWD", "智能停損USD"}
                If dt_MoneyManagement.Rows.Find(Key) Is Nothing Then dt_MoneyManagement.Rows.Add(Key, False, True, 0, 0, 0, 0, "00:00", "00:00", False)
            Next
            For Each Kind In {"Win", "Loss"}
                For Each Currency In {"TWD", "USD"}
                    SetMoneyManagementObject(Kind, Currency)
                Next
            Next
        Catch ex As Exception
            ' Logs any failure, and the table may be left part built.
            FenriRen.Log_Add("異常", "初始化資金管理元件，" & ex.Message, True, True)
        End Try
    End Sub

    Sub SaveDataTable()
        Try
            FenriRen.GetCreatFile(Application.StartupPath & "/DB")
            ' Writes every row, including the computed 目標金額 and 預估, over the previous file.
            dt_MoneyManagement.WriteXml(Application.StartupPath & "/DB/" & TextXML_MoneyManagement)
        Catch ex As Exception
            FenriRen.Log_Add("異常", "儲存資金管理設定，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>Kind：Win=智慧停利、Loss=智能停損</summary>
    Function GetMoneyManagementRow(Kind As String, Currency As String) As DataRow
        ' Any Kind other than "Win" maps to the stop-loss row, e.g. ("Loss","USD") gives 智能停損USD.
        Return dt_MoneyManagement.Rows.Find(If(Kind = "Win", "智慧停利", "智能停損") & Currency)
    End Function

    Function GetMoneyObject(Name As String) As Object
        ' Searches all nested controls. Indexing item 0 throws when no control has the name, so
        ' every name built from Kind and Currency must exist on the form.
        Return Me.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>將設定值放回畫面（ActionGo 之前，不觸發計算）</summary>
    Sub SetMoneyManagementObject(Kind As String, Currency As String)
        Dim DTR As DataRow = GetMoneyManagementRow(Kind, Currency)
        GetMoneyObject("Btn_" & Kind & "_StartBtn_" & Currency).Checked = DTR("開關")
        ' 方式 True checks the fixed-amount button and False checks the ratio button.
        GetMoneyObject(If(DTR("方式"), "Btn_" & Kind & "_Money_", "Btn_" & Kind & "_Ratio_") & Currency).Checked = True
        GetMoneyObject("CheckBox_Only" & Kind & "Close_" & Currency).Checked = DTR("僅清倉")
        ' A zero target is shown as an empty box.
        GetMoneyObject("TB_" & Kind & "_Target_" & Currency).Text = If(DTR("目標") = 0, "", DTR("目標").ToString)
        If Kind = "Win" Then GetMoneyObject("TB_Win_Ratio_" & Currency).Text = If(DTR("保本") = 0, "", DTR("保本").ToString)
        ' 起始 and 結束 are stored as "HH:MM" and split into the hour and minute boxes.
        GetMoneyObject("TB_" & Kind & "_Start_HH_" & Currency).Text = DTR("起始").Split(":")(0)
        GetMoneyObject("TB_" & Kind & "_Start_MM_" & Currency).Text = DTR("起始").Split(":")(1)
        GetMoneyObject("TB_" & Kind & "_Stop_HH_" & Currency).Text = DTR("結束").Split(":")(0)
        GetMoneyObject("TB_" & Kind & "_Stop_MM_" & Currency).Text = DTR("結束").Split(":")(1)
        ' With no target, the target label and the estimate box keep their current text.
        If DTR("目標") = 0 Then Return
        GetMoneyObject("Lab_" & Kind & "_TargetMoney_" & Currency).Text = "目標金額 : " & GetUnit(DTR("目標金額"))
        ' The target-amount label shows only in ratio mode, because in fixed mode it would just
        ' repeat the input.
        GetMoneyObject("Lab_" & Kind & "_TargetMoney_" & Currency).Visible = Not DTR("方式")
        GetMoneyObject("TB_" & Kind & "_Action_" & Currency).Text = Format(DTR("預估"), "#,##0")
    End Sub

    ''' <summary>開關、方式、僅清倉、目標、保本與時段變更時寫入設定；切換方式時重新計算目標金額</summary>
    Private Sub SetMoneyManagementChange(sender As Object, e As EventArgs) Handles _
            Btn_Win_StartBtn_TWD.CheckedChanged, Btn_Win_StartBtn_USD.CheckedChanged, Btn_Loss_StartBtn_TWD.CheckedChanged, Btn_Loss_StartBtn_USD.CheckedChanged,
            Btn_Win_Money_TWD.CheckedChanged, Btn_Win_Money_USD.CheckedChanged, Btn_Loss_Money_TWD.CheckedChanged, Btn_Loss_Money_USD.CheckedChanged,
            CheckBox_OnlyWinClose_TWD.CheckedChanged, CheckBox_OnlyWinClose_USD.CheckedChanged, CheckBox_OnlyLossClose_TWD.CheckedChanged, CheckBox_OnlyLossClose_USD.CheckedChanged,
            TB_Win_Target_TWD.TextChanged, TB_Win_Target_USD.TextChanged, TB_Loss_Target_TWD.TextChanged, TB_Loss_Target_USD.TextChanged,
            TB_Win_Ratio_TWD.TextChanged, TB_Win_Ratio_USD.TextChanged,
            TB_Win_Start_HH_TWD.TextChanged, TB_Win_Start_MM_TWD.TextChanged, TB_Win_Stop_HH_TWD.TextChanged, TB_Win_Stop_MM_TWD.TextChanged,
            TB_Win_Start_HH_USD.TextChanged, TB_Win_Start_MM_USD.TextChanged, TB_Win_Stop_HH_USD.TextChanged, TB_Win_Stop_MM_USD.TextChanged,
            TB_Loss_Start_HH_TWD.TextChanged, TB_Loss_Start_MM_TWD.TextChanged, TB_Loss_Stop_HH_TWD.TextChanged, TB_Loss_Stop_MM_TWD.TextChanged,
            TB_Loss_Start_HH_USD.TextChanged, TB_Loss_Start_MM_USD.TextChanged, TB_Loss_Stop_HH_USD.TextChanged, TB_Loss_Stop_MM_USD.TextChanged
        If ActionGo = False Then Return
        Dim Name As String = sender.Name
        ' Kind and currency come from the sender's name, e.g. TB_Loss_Start_MM_USD gives Loss and
        ' USD.
        Dim Kind As String = If(Name.Contains("Win"), "Win", "Loss")
        Dim Currency As String = Name.Substring(Name.Length - 3)
        Dim DTR As DataRow = GetMoneyManagementRow(Kind, Currency)
        ' The whole row is rebuilt from all of its controls, whichever control fired.
        Dim Target As String = GetMoneyObject("TB_" & Kind & "_Target_" & Currency).Text
        DTR("開關") = GetMoneyObject("Btn_" & Kind & "_StartBtn_" & Currency).Checked
        ' Only the fixed-amount button is read; its unchecked state is stored as ratio mode.
        DTR("方式") = GetMoneyObject("Btn_" & Kind & "_Money_" & Currency).Checked
        DTR("僅清倉") = GetMoneyObject("CheckBox_Only" & Kind & "Close_" & Currency).Checked
        ' A non-numeric target is stored as 0.
        DTR("目標") = If(IsNumeric(Target), CDbl(Target), 0)
        If Kind = "Win" Then DTR("保本") = Val(GetMoneyObject("TB_Win_Ratio_" & Currency).Text)
        ' Each part is padded to two digits, e.g. hour "9" and an empty minute give "09:00".
        DTR("起始") = Format(Val(GetMoneyObject("TB_" & Kind & "_Start_HH_" & Currency).Text), "00") & ":" & Format(Val(GetMoneyObject("TB_" & Kind & "_Start_MM_" & Currency).Text), "00")
        DTR("結束") = Format(Val(GetMoneyObject("TB_" & Kind & "_Stop_HH_" & Currency).Text), "00") & ":" & Format(Val(GetMoneyObject("TB_" & Kind & "_Stop_MM_" & Currency).Text), "00")
        ' Only a mode switch, a take-profit target edit or a 保本 edit triggers a recompute; start,
        ' stop and stop-loss target edits only update the row.
        If Name.StartsWith("Btn_" & Kind & "_Money_") Or Name.StartsWith("TB_Win_Target_") Or Name.StartsWith("TB_Win_Ratio_") Then
            Select Case Kind & Currency
                Case "WinTWD" : SumActionWinMoney_TWD()
                Case "WinUSD" : SumActionWinMoney_USD()
                Case "LossTWD" : SumActionLossMoney_TWD()
                Case "LossUSD" : SumActionLossMoney_USD()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Saves first, then pushes both currencies' settings to the main window before hiding this
    ''' form and the overlay.
    ''' </summary>
    Private Sub Btn_BackPage_Click(sender As Object, e As EventArgs) Handles Btn_BackPage.Click
        SaveDataTable()
        For Each Currency In {"TWD", "USD"}
            SetMainWindowShow(Currency)
        Next
        CTOpacityScreen.Hide()
        Me.Hide()
        If CTOpacityScreen.Visible = False Then FenriRen.SetBringToFront()
    End Sub

    ''' <summary>主畫面停利/停損欄：啟用時顯示目標金額，未啟用顯示停用</summary>
    Sub SetMainWindowShow(Currency As String)
        Dim Lab_StopWinMoney As Guna2HtmlLabel = If(Currency = "TWD", FenriRen.Lab_StopWinMoney_TWD, FenriRen.Lab_StopWinMoney_USD)
        Dim Lab_StopLossMoney As Guna2HtmlLabel = If(Currency = "TWD", FenriRen.Lab_StopLossMoney_TWD, FenriRen.Lab_StopLossMoney_USD)
        Dim DTR As DataRow = GetMoneyManagementRow("Win", Currency)
        ' When take-profit is on, the formatted 目標金額 and 預估 are handed to UpdateTarget; otherwise
        ' the label reads 停用.
        If DTR("開關") Then
            UpdateTarget(Currency, GetUnit(DTR("目標金額")), GetUnit(DTR("預估")))
        Else
            Lab_StopWinMoney.Text = "停用"
        End If
        DTR = GetMoneyManagementRow("Loss", Currency)
        If Not DTR("開關") Then
            Lab_StopLossMoney.Text = "停用"
        ElseIf Lab_StopLossMoney.Text <> GetUnit(DTR("目標金額")) Then
            UpdateTarget_Loss(Currency, GetUnit(DTR("目標金額")))
        End If
    End Sub

    '##########################################智慧停利##########################################
    Public Function SumActionWinMoney_TWD() As Integer  '目標金額'
        Try
            ' In ratio mode the target is a percentage, so "150" is cut to 100.
            If Btn_Win_Ratio_TWD.Checked = True And Val(TB_Win_Target_TWD.Text) > 100 Then TB_Win_Target_TWD.Text = 100
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智慧停利TWD")
            SumActionWinMoney_TWD = 0
            SetErrorShow("WinTWD", "", False)
            ' An empty target blanks the estimate and returns 0, and leaves the row's stored
            ' amounts unchanged.
            If TB_Win_Target_TWD.Text = "" Then TB_Win_Action_TWD.Text = ""
            If TB_Win_Target_TWD.Text = "" Then Exit Function
            Lab_Win_TargetMoney_TWD.Visible = Not Btn_Win_Money_TWD.Checked
            ' 權益 500,000 × 5% = 10,000；鎖定獲利 30% → 預估停利 3,000
            Dim WinMoney As Integer = If(Btn_Win_Money_TWD.Checked, CDbl(TB_Win_Target_TWD.Text), GetCurrentProfit("TWD") * CDbl(TB_Win_Target_TWD.Text) * 0.01)
            ' An empty 保本 box counts as 0, so the estimate becomes 0.
            Dim HightMoney As Integer = Math.Round(WinMoney * GetNullChange(TB_Win_Ratio_TWD.Text) * 0.01, 0)
            DTR("目標金額") = WinMoney
            DTR("預估") = HightMoney
            ' The "##,#" format turns 0 into an empty string.
            Lab_Win_TargetMoney_TWD.Text = "目標金額 : " & WinMoney.ToString("##,#")
            TB_Win_Action_TWD.Text = HightMoney.ToString("#,##0")
            ' Returns the target amount, or 0 on empty input or an error.
            SumActionWinMoney_TWD = WinMoney
        Catch ex As Exception
            ' Showing the error also restarts the hide timer, and KeyPress handlers block input to
            ' the field until it is hidden.
            SetErrorShow("WinTWD", ex.Message, True)
            Lab_Win_TargetMoney_TWD.Visible = False
        End Try
    End Function
    ''' <summary>
    ''' Works like the TWD version with the USD controls and row; the label is formatted through
    ''' GetUnit, so 0 shows as "0".
    ''' </summary>
    Public Function SumActionWinMoney_USD() As Integer  '目標金額'
        Try
            If Btn_Win_Ratio_USD.Checked = True And Val(TB_Win_Target_USD.Text) > 100 Then TB_Win_Target_USD.Text = 100
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智慧停利USD")
            SumActionWinMoney_USD = 0
            SetErrorShow("WinUSD", "", False)
            If TB_Win_Target_USD.Text = "" Then TB_Win_Action_USD.Text = ""
            If TB_Win_Target_USD.Text = "" Then Exit Function
            Lab_Win_TargetMoney_USD.Visible = Not Btn_Win_Money_USD.Checked
            Dim WinMoney As Integer = If(Btn_Win_Money_USD.Checked, CDbl(TB_Win_Target_USD.Text), GetCurrentProfit("USD") * CDbl(TB_Win_Target_USD.Text) * 0.01)
            Dim HightMoney As Integer = Math.Round(WinMoney * GetNullChange(TB_Win_Ratio_USD.Text) * 0.01, 0)
            DTR("目標金額") = WinMoney
            DTR("預估") = HightMoney
            Lab_Win_TargetMoney_USD.Text = "目標金額 : " & GetUnit(WinMoney)
            TB_Win_Action_USD.Text = HightMoney.ToString("#,##0")
            SumActionWinMoney_USD = WinMoney
        Catch ex As Exception
            SetErrorShow("WinUSD", ex.Message, True)
            Lab_Win_TargetMoney_USD.Visible = False
        End Try
    End Function

    '*************************************************************** 智慧停利 ***************************************************************
    ''' <summary>
    ''' 未平損益達目標金額後記錄最高獲利，預估停利 = 最高獲利 × 保本%(UpdateAction)；
    ''' 獲利回落至預估停利即清倉一次，同智能停損以平倉狀態標記，未平損益為0時解除
    ''' </summary>
    Public Sub SumActionWinMoney_TWD(WinMoney As Integer)
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智慧停利TWD")
            If DTR("開關") = False Then Return
            ' The closing flag is cleared only when a zero profit arrives; until then the next
            ' line ignores every update after a close.
            If WinMoney = 0 And IsOrderClosing_TWD = True Then '停利訊息為0時給false'
                IsOrderClosing_TWD = False
            End If
            If IsOrderClosing_TWD Then Return

            If WinMoney = 0 Then Return
            ' Outside the time window nothing happens, but the stored peak is kept.
            If Not GetRunTime(DTR("起始"), DTR("結束"), True) Then Return
            If Not FenriRen.GetCanCloseOrder(True) Then Return
            ' Tracking starts only once profit first reaches the target. After that the peak is
            ' nonzero, so later drops below the target are still followed.
            If HightMoney_twd = 0 And WinMoney < Int(DTR("目標金額")) Then Return '未達目標金額'
            If WinMoney > HightMoney_twd Then HightMoney_twd = WinMoney
            ' Example with target 10,000 and 保本 30: a profit of 12,000 gives an estimate of 3,600;
            ' 15,000 raises it to 4,500; a profit of 4,400 is then ≤ 4,500 and closes.
            DTR("預估") = Math.Round(HightMoney_twd * DTR("保本") * 0.01, 0)
            UpdateAction("TWD", Format(Int(DTR("預估")), "##,#"))
            If WinMoney <= Int(DTR("預估")) Then
                FenriRen.Log_Add("系統", "台幣智慧停利程序，【獲利金額 : " & WinMoney & "、已達預估停利 : " & DTR("預估") & "】" & GetMynotice(DTR("僅清倉")) & "【" & FenriRen.NotificationPaint_Ver.Text & "】", True, True)
                FenriRen.SetCloseOrder(True, DTR("僅清倉"))
                ' Clearing the peak and setting the flag makes later updates wait for a zero
                ' profit before tracking starts again.
                HightMoney_twd = 0
                IsOrderClosing_TWD = True
                ' 清倉後不再有預估停利：預估回到目標金額 × 保本%，主畫面改回顯示目標金額
                DTR("預估") = Math.Round(DTR("目標金額") * DTR("保本") * 0.01, 0)
                SetMainWindowShow("TWD")
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "台幣智慧停利程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the TWD version, with its own peak (HightMoney_usd), its own closing flag and
    ''' GetUnit formatting.
    ''' </summary>
    Public Sub SumActionWinMoney_USD(WinMoney As Integer)
        Try
            Dim DTR As DataRow = dt_MoneyManagement.Rows.Find("智慧停利USD")
            If DTR("開關") = False Then Return
            If WinMoney = 0 And IsOrderClosing_USD = True Then '停利訊息為0時給false'
                IsOrderClosing_USD = False
            End If
            If IsOrderClosing_USD Then Return

            If WinMoney = 0 Then Return
            If Not GetRunTime(DTR("起始"), DTR("結束"), False) Then Return
            If Not FenriRen.GetCanCloseOrder(False) Then Return
            If HightMoney_usd = 0 And WinMoney < Int(DTR("目標金額")) Then Return '未達目標金額'
            If WinMoney > HightMoney_usd Then HightMoney_usd = WinMoney
            DTR("預估") = Math.Round(HightMoney_usd * DTR("保本") * 0.01, 0)
            UpdateAction("USD", GetUnit(Int(DTR("預估"))))
            If WinMoney <= Int(DTR("預估")) Then
                FenriRen.Log_Add("系統", "外幣智慧停利程序，【獲利金額 : " & WinMoney & "、已達預估停利 : " & DTR("預估") & "】" & GetMynotice(DTR("僅清倉")) & "【" & FenriRen.NotificationPaint_Ver.Text & "】", True, True)
                FenriRen.SetCloseOrder(False, DTR("僅清倉"))
                HightMoney_usd = 0
                IsOrderClosing_USD = True
                ' 清倉後不再有預估停利：預估回到目標金額 × 保本%，主畫面改回顯示目標金額
                DTR("預估") = Math.Round(DTR("目標金額") * DTR("保本") * 0.01, 0)
                SetMainWindowShow("USD")
            End If
        Catch ex As Exception
            FenriRen.Log_Add("異常", "外幣智慧停利程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>帳戶權益數：主畫面權益總數(台幣 Lab_Acc_Money_NTD、外幣 Lab_Acc_Money_USD)</summary>
    Public Function GetCurrentProfit(Currency As String) As Double
        ' An empty equity label counts as 0, so ratio-mode targets then compute to 0.
        Return GetNullChange(If(Currency = "TWD", FenriRen.Lab_Acc_Money_NTD.Text, FenriRen.Lab_Acc_Money_USD.Text))
    End Function

    ''' <summary>
    ''' 現在是否在執行時段內（含起訖分鐘）；起始大於結束為跨夜時段，起訖相同為全日。
    ''' Status：True=台幣、False=外幣，時段無法讀取時記錄於日誌。
    ''' </summary>
    Public Function GetRunTime(StartTime As Object, EndTime As Object, Status As Boolean) As Boolean
        Try
            ' Times are compared as minutes since midnight, e.g. 22:30 is 1350.
            Dim NowTime As Integer = Now.Hour * 60 + Now.Minute
            Dim StartMinute As Integer = CInt(StartTime.Split(":")(0)) * 60 + CInt(StartTime.Split(":")(1))
            Dim EndMinute As Integer = CInt(EndTime.Split(":")(0)) * 60 + CInt(EndTime.Split(":")(1))
            ' Equal start and end, including the default 00:00–00:00, mean all day.
            If StartMinute = EndMinute Then Return True
            ' A same-day window includes both ends, e.g. 08:45–13:45 matches from 525 to 825.
            If StartMinute < EndMinute Then Return NowTime >= StartMinute And NowTime <= EndMinute
            ' An overnight window such as 15:00–05:00 matches 900 and later or 300 and earlier, so
            ' 02:00 (120) is inside.
            Return NowTime >= StartMinute Or NowTime <= EndMinute
        Catch ex As Exception
            FenriRen.Log_Add("異常", If(Status, "台幣", "外幣") & "資金管理執行時段，" & ex.Message, True, True)
            ' Times that cannot be parsed return False, which blocks the take-profit run.
            Return False
        End Try
    End Function

    ''' <summary>Key 為 Win/Loss 加幣別，例如 LossTWD → pn_LossError_TWD、Lab_LossError_TWD</summary>
    Public Sub SetErrorShow(Key As String, Msg As String, Status As Boolean)
        ' Turns the key into control names, e.g. "WinTWD" gives "WinError_TWD".
        Dim Name As String = Key.Substring(0, Key.Length - 3) & "Error_" & Key.Substring(Key.Length - 3)
        GetMoneyObject("Lab_" & Name).Text = Msg
        GetMoneyObject("pn_" & Name).Visible = Status
        ' Restarting gives the latest error the full 3 seconds. All panels share one timer, so a
        ' newer error also extends the older ones.
        If Status Then Timer_ErrorHide.Stop() : Timer_ErrorHide.Start()
    End Sub

    ''' <summary>該欄位錯誤訊息顯示中</summary>
    Public Function SetErrorShow2(PropertiesName As String) As Boolean
        ' Uses the same name mapping; True while that panel is visible.
        Return GetMoneyObject("pn_" & PropertiesName.Substring(0, PropertiesName.Length - 3) & "Error_" & PropertiesName.Substring(PropertiesName.Length - 3)).Visible
    End Function

    Private Sub Timer_ErrorHide_Tick(sender As Object, e As EventArgs) Handles Timer_ErrorHide.Tick
        ' One tick hides all four panels, whichever one started the timer.
        Timer_ErrorHide.Stop()
        For Each Key In {"WinTWD", "WinUSD", "LossTWD", "LossUSD"}
            SetErrorShow(Key, "", False)
        Next
    End Sub
End Class
