' Keeps trading modules and their contract rollover schedules, stored as XML tables under DB. The
' constructor builds four tables and loads them, accepting the changes so that loaded rows count
' as saved. Rollover rows built in the form stay pending until Btn_Edit_Save_Click commits them,
' or until ReleaseSettlement throws them away. GetCurrectSymbCode joins a module's product with
' its nearest unexpired month, taking a completed rollover into account. CheckSettlement, run
' periodically, carries out due rollovers by closing the old contract and opening the new one
' through FenriRen.
Partial Public Class FenriRenModule
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' The names have no extension and must be set before CreateModuleTable reads the files.
        TextXML_Module = "UserModule"
        TextXML_Settlement = "UserSettlement"
        TextXML_ExchangeSymb = "UserExchange"
        TextXML_ExchangeSettlement = "UserExchangeSettlement"
        CreateModuleTable()
        ' This runs after the tables exist, because it lists the modules from dt_Module.
        SetModule_INI()
    End Sub

#Region "資料表"

    ''' <summary>
    ''' 交易模組(主鍵模組名稱)、換倉明細、交易所商品清單、交易所結算日，皆存於 DB\
    ''' </summary>
    Sub CreateModuleTable()
        ' Any failure, including a bad XML file, is logged, and the steps after the failing one do
        ' not run.
        Try
            dt_Module = New DataTable("Module")
            With dt_Module.Columns
                For Each sName In {"模組名稱", "商品", "交易所", "委託方式"}
                    .Add(sName, Type.GetType("System.String"))
                Next
                .Add("讓點", Type.GetType("System.Double"))
                .Add("ROD方式", Type.GetType("System.String"))
                .Add("ROD秒數", Type.GetType("System.Int32"))
                .Add("口數方式", Type.GetType("System.String"))
                .Add("最大口數", Type.GetType("System.Int32"))
            End With
            ' Module names are unique. Find on a string key honours the table's case setting,
            ' which by default ignores case.
            dt_Module.PrimaryKey = {dt_Module.Columns("模組名稱")}

            ' This table has no key, and a module can own many rows. Rows are found by filtering
            ' on 模組名稱.
            dt_Settlement = New DataTable("Settlement")
            With dt_Settlement.Columns
                For Each sName In {"模組名稱", "商品", "日期", "時間", "舊月份", "新月份"}
                    .Add(sName, Type.GetType("System.String"))
                Next
                .Add("啟用", Type.GetType("System.Boolean"))
                .Add("狀態", Type.GetType("System.Boolean"))
            End With

            dt_ExchangeList = New DataTable("ExchangeList")
            With dt_ExchangeList.Columns
                For Each sName In {"交易所", "商品代碼", "中文名稱"}
                    .Add(sName, Type.GetType("System.String"))
                Next
            End With
            ' A product code can belong to only one exchange.
            dt_ExchangeList.PrimaryKey = {dt_ExchangeList.Columns("商品代碼")}

            dt_ExchangeSettlement = New DataTable("ExchangeSettlement")
            With dt_ExchangeSettlement.Columns
                .Add("交易所", Type.GetType("System.String"))
                .Add("月份", Type.GetType("System.String"))
                ' 結算日 is typed DateTime, so comparisons with Today compare dates rather than text.
                .Add("結算日", Type.GetType("System.DateTime"))
            End With

            ReadDataTable(dt_Module, TextXML_Module)
            ReadDataTable(dt_Settlement, TextXML_Settlement)
            ReadDataTable(dt_ExchangeList, TextXML_ExchangeSymb)
            ReadDataTable(dt_ExchangeSettlement, TextXML_ExchangeSettlement)

            ' With automatic columns off, the grid shows only the columns set in the designer. The
            ' empty-name filter shows no rows until a module is selected.
            DataGridView_Settlement.AutoGenerateColumns = False
            BindingSource_Settlement.DataSource = dt_Settlement
            BindingSource_Settlement.Filter = "模組名稱=''"

            ComboBox_Exchange.Items.Clear()
            ' Exchange names are listed once each, in the order they first appear in the table.
            ComboBox_Exchange.Items.AddRange(dt_ExchangeList.Select().Select(Function(DR) DR("交易所")).Distinct().ToArray())
        Catch ex As Exception
            FenriRen.Log_Add("異常", "初始化交易模組元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 讀入的資料列視為已儲存，ReleaseSettlement 只退回之後未儲存的變更
    ''' </summary>
    Sub ReadDataTable(dt As DataTable, FileName As String)
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & FileName) Then dt.ReadXml(Application.StartupPath & "/DB/" & FileName)
        ' AcceptChanges marks every loaded row Unchanged. CheckSettlement skips rows that are
        ' still Added, so loaded rows can run while rows built but not saved cannot.
        dt.AcceptChanges()
    End Sub

    Public Function GetModule(ModuleName As String) As DataRow
        Return dt_Module.Rows.Find(ModuleName)
    End Function

    Public Function GetModuleTable() As DataRow()
        Return dt_Module.Select("", "模組名稱")
    End Function

    ''' <summary>
    ''' 回傳模組表本身，建立或刪除模組後，呼叫端看到的是同一份資料
    ''' </summary>
    Public Function GetModuleDataTable() As DataTable
        Return dt_Module
    End Function

    ''' <summary>
    ''' 商品代碼(如 TXF、NQ)所屬交易所，查無則為空字串
    ''' </summary>
    Public Function GetExchangeName(Symb As String) As String
        ' Appending an empty string turns Nothing into text before the lookup.
        Dim DR As DataRow = dt_ExchangeList.Rows.Find(Symb & "")
        If DR Is Nothing Then Return ""
        Return DR("交易所")
    End Function

    ''' <summary>
    ''' True=台灣期交所(TAIFEX)商品 ; False=外期
    ''' </summary>
    Public Function GetTWExchange(Symb As Object) As Boolean
        Return GetExchangeName(Symb & "") = "TAIFEX"
    End Function

    ''' <summary>
    ''' 模組目前交易的合約代碼：商品 + 近月(結算日未過的第一個月份，yyyyMM)；該月已依換倉明細換倉者為新月份
    ''' </summary>
    Public Function GetCurrectSymbCode(ModuleName As String) As String
        Dim SelModule As DataRow = GetModule(ModuleName)
        If SelModule Is Nothing Then Return ""
        ' Months are sorted as yyyyMM text, which is chronological. The first month of the
        ' module's exchange that settles today or later is chosen. For example, if 202405 has
        ' already settled and 202406 has not, the result is 202406.
        Dim NearMonth As DataRow = dt_ExchangeSettlement.Select("", "月份").FirstOrDefault(Function(DR) DR("交易所") = SelModule("交易所") AndAlso DR("結算日") >= Today)
        ' With no settlement data, the current calendar month is used.
        Dim Month As String = If(NearMonth Is Nothing, Today.ToString("yyyyMM"), NearMonth("月份"))
        ' A completed row (狀態 True) for this module whose old month is the chosen month switches
        ' to its new month. For example, product TXF with 202405 rolled to 202406 returns
        ' TXF202406.
        Dim Rolled As DataRow = dt_Settlement.Select().FirstOrDefault(Function(DR) DR("模組名稱") = ModuleName AndAlso DR("舊月份") = Month AndAlso DR("狀態") = True)
        If Rolled IsNot Nothing Then Month = Rolled("新月份")
        Return SelModule("商品") & Month
    End Function

#End Region

#Region "換倉"

    ''' <summary>
    ''' 每分鐘由主畫面呼叫：已儲存、啟用且未執行的換倉明細到了日期時間，平舊月份庫存、建新月份同口數
    ''' </summary>
    Public Sub CheckSettlement()
        Try
            ' A row is due when it is enabled, not yet done, not a pending Added row, and its date
            ' and time are not later than now. The text must match the yyyy/MM/dd HH:mm form that
            ' Btn_SettlementList_Click writes. ToArray fixes the list before the rows are changed.
            Dim DueList = dt_Settlement.Select("啟用=True AND 狀態=False").Where(Function(DR) DR.RowState <> DataRowState.Added AndAlso Date.ParseExact(DR("日期") & " " & DR("時間"), "yyyy/MM/dd HH:mm", Nothing) <= Now).ToArray()
            For Each DR In DueList
                ' Marked done before the orders go out, so a failed send is logged once, not resent every minute.
                DR("狀態") = True
                ' Accepting the change on this row alone keeps ReleaseSettlement from reverting
                ' the completed mark.
                DR.AcceptChanges()
                ' The old contract code is product plus old month, which is the key used to look
                ' up the holding.
                Dim OldSymb As String = DR("商品") & DR("舊月份")
                FenriRen.Log_Add("系統", "執行換倉，【模組 : " & DR("模組名稱") & "、商品 : " & DR("商品") & "、" & DR("舊月份") & "→" & DR("新月份") & "】", True, True)
                Dim SelModule As DataRow = GetModule(DR("模組名稱"))
                Dim AccDR As DataRow = FenriRen.GetAccDatatable(OldSymb)
                ' If the module or the holding is missing, the row stays marked done and no order
                ' is sent.
                If SelModule Is Nothing OrElse AccDR Is Nothing Then Continue For
                If AccDR("庫存") = 0 Then Continue For
                ' The old contract is closed first, then the same quantity is opened through the
                ' module's settings.
                FenriRen.SetSendBorkerOrder_Close(OldSymb, AccDR("庫存"), DR("商品"))
                FenriRen.SetSendBorkerOrder_Change(SelModule, AccDR("庫存"))
            Next
            ' A list being built and not yet saved stays out of the file.
            If DueList.Length > 0 AndAlso CreateSettlementListStatus = False Then SaveDataTable()
        Catch ex As Exception
            FenriRen.Log_Add("異常", "檢查換倉明細程序，" & ex.Message, True, True)
        End Try
    End Sub

    Private Sub Btn_SettlementList_Click(sender As Object, e As EventArgs) Handles Btn_SettlementList.Click
        Dim SelModule As DataRow = GetModule(Cmb_Module.Text)
        ' This requires the edit tab (index 1) and an existing module.
        If TabControlExt_ModuleName.SelectedIndex <> 1 OrElse SelModule Is Nothing Then
            SetMsgCondition(False, "請先建立並選擇交易模組")
            Exit Sub
        End If
        ' Months come from the exchange in the combo box, not from the module's saved exchange.
        Dim Months = dt_ExchangeSettlement.Select("", "月份").Where(Function(DR) DR("交易所") = ComboBox_Exchange.Text AndAlso DR("結算日") >= Today).ToArray()
        ' Each row pairs a month with the next one, so at least two unexpired months are needed.
        If Months.Length < 2 Then
            SetMsgCondition(False, "查無【" & ComboBox_Exchange.Text & "】結算日資料")
            Exit Sub
        End If

        ' Earlier rows of this module are deleted. Loaded rows become Deleted and can be restored
        ' by ReleaseSettlement, while rows still Added are removed outright.
        For Each DR In dt_Settlement.Select().Where(Function(R) R("模組名稱") = SelModule("模組名稱")).ToArray()
            DR.Delete()
        Next
        ' 自訂換倉日期只建近月一筆，其餘規則每個未結算月份一筆：舊月份→下一個月份
        Dim Count As Integer = If(RaBtn_Settlement_Custom.Checked, 1, Months.Length - 1)
        ' Val reads the leading number and a blank box gives 0. For example, 8 and 5 become 08:05.
        Dim ChangeTime As String = Val(TB_Settlement_HH.Text).ToString("00") & ":" & Val(TB_Settlement_MM.Text).ToString("00")
        ' For example, three unexpired months give two rows: month 0 to month 1 and month 1 to
        ' month 2. The custom rule gives one row, month 0 to month 1.
        For i = 0 To Count - 1
            ' The values follow the column order, with 啟用 True and 狀態 False. New rows are Added,
            ' so CheckSettlement ignores them until they are saved.
            dt_Settlement.Rows.Add(SelModule("模組名稱"), ComboBox_Symb.Text, GetRolloverDay(Months(i)("結算日")).ToString("yyyy/MM/dd"), ChangeTime, Months(i)("月份"), Months(i + 1)("月份"), True, False)
        Next

        ' While this flag is set, leaving the edit tab is blocked and CheckSettlement does not
        ' write the file. The module combo and delete panels are locked until saving.
        CreateSettlementListStatus = True
        pnEditCombox.Enabled = False
        pnDelBtn.Enabled = False
        If vScrollHelper_Settlement IsNot Nothing Then vScrollHelper_Settlement.UpdateScrollBar()
        SetMsgCondition(True, "已建立【" & SelModule("模組名稱") & "】換倉明細，請儲存設定")
    End Sub

    ''' <summary>
    ''' 依換倉設定算出該月換倉日，交易日以週一至週五計
    ''' </summary>
    Function GetRolloverDay(SettleDay As Date) As Date
        ' This counts calendar days back, weekends included.
        If RaBtn_Settlement_OnlineAuto.Checked Then Return SettleDay.AddDays(-NumericUpDown_earlyDay.Value)
        ' It counts back from the first day of the next month. For example, with a count of 1, a
        ' month ending on a Sunday gives its last Friday, and a month ending on a Wednesday gives
        ' that Wednesday.
        If RaBtn_Settlement_Last.Checked Then Return AddTradeDays(New Date(SettleDay.Year, SettleDay.Month, 1).AddMonths(1), NumericUpDown_Last.Value)
        ' This counts back a number of weekdays before the settlement day, never counting the
        ' settlement day itself.
        If RaBtn_Settlement_NoDay.Checked Then Return AddTradeDays(SettleDay, NumericUpDown_NoDay.Value)
        ' The custom rule uses the picker's date for every month.
        If RaBtn_Settlement_Custom.Checked Then Return DateTimePicker_Settltment.Value.Date
        If RaBtn_Settlement_Fixed.Checked Then
            Dim Day As New Date(SettleDay.Year, SettleDay.Month, 1)
            ' Weekday numbers follow DayOfWeek, with Sunday as 0. The loop finds the first
            ' matching weekday of the month and then adds whole weeks. For example, weekday 3 and
            ' week 3 give the third Wednesday.
            Do While Day.DayOfWeek <> NumericUpDown_Weekday.Value
                Day = Day.AddDays(1)
            Loop
            Return Day.AddDays(7 * (NumericUpDown_Week.Value - 1))
        End If
        Return SettleDay
    End Function

    ''' <summary>
    ''' Day 之前第 Count 個交易日
    ''' </summary>
    Function AddTradeDays(Day As Date, Count As Integer) As Date
        ' A count of zero or less returns Day unchanged. Otherwise Day itself is not counted, so a
        ' Monday with a count of 1 gives the previous Friday. Holidays are not considered.
        Do While Count > 0
            Day = Day.AddDays(-1)
            If Day.DayOfWeek <> DayOfWeek.Saturday AndAlso Day.DayOfWeek <> DayOfWeek.Sunday Then Count -= 1
        Loop
        Return Day
    End Function

    ''' <summary>
    ''' 退回尚未儲存的換倉明細
    ''' </summary>
    Public Sub ReleaseSettlement()
        ' Added rows are removed, Deleted and modified rows are restored, and rows already
        ' accepted stay as they are.
        dt_Settlement.RejectChanges()
        CreateSettlementListStatus = False
    End Sub

    ''' <summary>
    ''' 收起換倉明細上的日期選擇
    ''' </summary>
    Public Sub SetDPKclose()
        DateTimePicker_Settltment2.Visible = False
    End Sub

#End Region

#Region "建立、編輯、刪除模組"

    ''' <summary>
    ''' 視窗初始狀態：重列模組清單，有模組時在編輯頁選第一個，沒有時在建立頁
    ''' </summary>
    Public Sub SetModule_INI()
        ' The list is rebuilt in name order from the table.
        Cmb_Module.Items.Clear()
        Cmb_Module.Items.AddRange(GetModuleTable().Select(Function(DR) DR("模組名稱")).ToArray())
        If Cmb_Module.Items.Count = 0 Then
            TabControlExt_ModuleName.SelectedTab = 建立模組
            ' An empty-name filter hides all rollover rows in the create tab.
            BindingSource_Settlement.Filter = "模組名稱=''"
        Else
            TabControlExt_ModuleName.SelectedTab = 編輯模組
            ' After Clear the index is -1, so setting 0 raises SelectedIndexChanged, which loads
            ' the module's settings and filters its rollover rows.
            Cmb_Module.SelectedIndex = 0
        End If
    End Sub

    Public Sub SetCreateModule()
        TabControlExt_ModuleName.SelectedTab = 建立模組
        TB_Create_ModuleName.Text = ""
        BindingSource_Settlement.Filter = "模組名稱=''"
        SetMsgCondition(True, "請輸入模組名稱並完成設定，建立新的交易模組")
        TB_Create_ModuleName.Focus()
    End Sub

    Private Sub Btn_Choose_Next_Click(sender As Object, e As EventArgs) Handles Btn_Choose_Next.Click
        SetCreateModule()
    End Sub

    Private Sub Btn_Create_Next_Click(sender As Object, e As EventArgs) Handles Btn_Create_Next.Click, Btn_Save.Click
        Dim ModuleName As String = TB_Create_ModuleName.Text.Trim()
        If ModuleName = "" Then
            SetMsgCondition(False, "請輸入模組名稱")
        ElseIf GetModule(ModuleName) IsNot Nothing Then
            SetMsgCondition(False, "模組名稱【" & ModuleName & "】已存在")
        ElseIf ComboBox_Symb.Text = "" Then
            SetMsgCondition(False, "請選擇交易商品")
        Else
            Dim DR As DataRow = dt_Module.NewRow
            DR("模組名稱") = ModuleName
            GetModuleSetting(DR)
            dt_Module.Rows.Add(DR)
            ' Only the module table is committed here; SaveDataTable then writes both files.
            dt_Module.AcceptChanges()
            SaveDataTable()
            CTActionCenter.AddModuleIfNotExist(ModuleName)
            FenriRen.Log_Add("系統", "建立了一個交易模組，【模組 : " & ModuleName & "】", True, True)
            TB_Create_ModuleName.Text = ""
            SetModule_INI()
            ' This comes after SetModule_INI, which selected the first module; choosing the new
            ' name loads its settings and rows.
            Cmb_Module.SelectedItem = ModuleName
            SetMsgCondition(True, "已建立交易模組【" & ModuleName & "】")
        End If
    End Sub

    Private Sub Cmb_Module_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Module.SelectedIndexChanged
        Dim DR As DataRow = GetModule(Cmb_Module.Text)
        If DR Is Nothing Then Exit Sub
        SetModuleSetting(DR)
        ' Single quotes are doubled to fit the filter syntax. For example, a name A'B becomes
        ' 'A''B'.
        BindingSource_Settlement.Filter = "模組名稱='" & Cmb_Module.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub Btn_Edit_Save_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Save.Click
        Dim DR As DataRow = GetModule(Cmb_Module.Text)
        If DR Is Nothing Then
            SetMsgCondition(False, "請選擇交易模組")
            Exit Sub
        End If
        ' Committing both tables here also saves any rollover rows built since the last save,
        ' which makes them eligible for CheckSettlement.
        GetModuleSetting(DR)
        dt_Module.AcceptChanges()
        dt_Settlement.AcceptChanges()
        CreateSettlementListStatus = False
        pnEditCombox.Enabled = True
        pnDelBtn.Enabled = True
        SaveDataTable()
        FenriRen.Log_Add("系統", "修改了一個交易模組參數，【模組 : " & DR("模組名稱") & "】", True, True)
        SetMsgCondition(True, "已儲存交易模組【" & DR("模組名稱") & "】")
    End Sub

    ''' <summary>
    ''' 刪除前先由操作中心確認，確定後回到 SetDelModuleProgram
    ''' </summary>
    Private Sub Btn_Edit_Del_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Del.Click
        If GetModule(Cmb_Module.Text) Is Nothing Then
            SetMsgCondition(False, "請選擇交易模組")
            Exit Sub
        End If
        ' Nothing is removed in this method; only the selected name is passed on.
        CTActionCenter.SetActionCenter("刪除模組", Cmb_Module.Text, "")
    End Sub

    ''' <summary>
    ''' 刪除編輯頁選取的模組與其換倉明細
    ''' </summary>
    Public Sub SetDelModuleProgram()
        ' The name is read from the combo box when this runs, not when the delete button was
        ' pressed.
        Dim ModuleName As String = Cmb_Module.Text
        Dim DR As DataRow = GetModule(ModuleName)
        If DR Is Nothing Then Exit Sub
        DR.Delete()
        For Each SR In dt_Settlement.Select().Where(Function(R) R("模組名稱") = ModuleName).ToArray()
            SR.Delete()
        Next
        ' Deletions are accepted at once, so ReleaseSettlement cannot bring them back.
        dt_Module.AcceptChanges()
        dt_Settlement.AcceptChanges()
        SaveDataTable()
        CTActionCenter.RemoveModule(ModuleName)
        SetModule_INI()
        SetMsgCondition(True, "已刪除交易模組【" & ModuleName & "】")
    End Sub

    ''' <summary>
    ''' 畫面設定寫入模組
    ''' </summary>
    Sub GetModuleSetting(DR As DataRow)
        DR("交易所") = ComboBox_Exchange.Text
        DR("商品") = ComboBox_Symb.Text
        ' Market is the fallback when neither of the first two buttons is checked.
        DR("委託方式") = If(RaBtn_OrderType_PriceLimit.Checked, "限價", If(RaBtn_OrderType_PriceRange.Checked, "範圍市價", "市價"))
        ' The offset is stored signed. For example, 2 with the negative button becomes -2.
        DR("讓點") = NumericUpDown_Limit.Value * If(Btn_Negative.Checked, -1, 1)
        DR("ROD方式") = If(RaBtn_OrderType_ROD3.Checked, "3", If(RaBtn_OrderType_ROD2.Checked, "2", "1"))
        ' Mode 1 stores 0 seconds. The numeric control's Decimal value is converted for the Int32
        ' column.
        DR("ROD秒數") = If(RaBtn_OrderType_ROD3.Checked, NumericUpDown_ROD3.Value, If(RaBtn_OrderType_ROD2.Checked, NumericUpDown_ROD2.Value, 0))
        DR("口數方式") = If(RaBtn_OrderWeights_BySignal.Checked, "依訊號來源", If(RaBtn_OrderWeights_ByAccMoney.Checked, "浮動權益數", "最大口數"))
        DR("最大口數") = NumericUpDown_CustomQty.Value
    End Sub

    ''' <summary>
    ''' 模組設定顯示於畫面
    ''' </summary>
    Sub SetModuleSetting(DR As DataRow)
        ' The exchange must be set before the product, because changing the exchange refills the
        ' product list.
        ComboBox_Exchange.SelectedItem = DR("交易所")
        ComboBox_Symb.SelectedItem = DR("商品")
        RaBtn_OrderType_PriceLimit.Checked = DR("委託方式") = "限價"
        RaBtn_OrderType_PriceRange.Checked = DR("委託方式") = "範圍市價"
        RaBtn_OrderType_NowPrice.Checked = DR("委託方式") = "市價"
        ' The signed offset is split back into a magnitude and a sign button, the reverse of
        ' GetModuleSetting.
        NumericUpDown_Limit.Value = Math.Abs(DR("讓點"))
        Btn_Negative.Checked = DR("讓點") < 0
        Btn_Positive.Checked = DR("讓點") >= 0
        RaBtn_OrderType_ROD1.Checked = DR("ROD方式") = "1"
        RaBtn_OrderType_ROD2.Checked = DR("ROD方式") = "2"
        RaBtn_OrderType_ROD3.Checked = DR("ROD方式") = "3"
        ' Seconds are restored only for modes 2 and 3; mode 1 leaves both boxes as they were.
        If DR("ROD方式") = "2" Then NumericUpDown_ROD2.Value = DR("ROD秒數")
        If DR("ROD方式") = "3" Then NumericUpDown_ROD3.Value = DR("ROD秒數")
        RaBtn_OrderWeights_BySignal.Checked = DR("口數方式") = "依訊號來源"
        RaBtn_OrderWeights_ByAccMoney.Checked = DR("口數方式") = "浮動權益數"
        RaBtn_OrderWeights_Custom.Checked = DR("口數方式") = "最大口數"
        NumericUpDown_CustomQty.Value = DR("最大口數")
    End Sub

    Private Sub ComboBox_Exchange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Exchange.SelectedIndexChanged
        ComboBox_Symb.Items.Clear()
        ' Only products of the selected exchange are listed, and the first one is selected when
        ' any exist.
        ComboBox_Symb.Items.AddRange(dt_ExchangeList.Select().Where(Function(DR) DR("交易所") = ComboBox_Exchange.Text).Select(Function(DR) DR("商品代碼")).ToArray())
        If ComboBox_Symb.Items.Count > 0 Then ComboBox_Symb.SelectedIndex = 0
        ' Whether the range-market option is available is checked again for the new exchange.
        SetSpecalCondition()
    End Sub

#End Region

#Region "畫面"

    ''' <summary>
    ''' 簡易模式收起進階設定(買賣比例、小數進位、監控報價)，選擇存於 My.Settings.TRModule_EasyModel
    ''' </summary>
    Public Sub SetEasyModel(Status As Boolean)
        RaBtn_Easy.Checked = Status
        RaBtn_Advanced.Checked = Not Status
        RaBtn_Advanced.Visible = True
        ' These panels are hidden in easy mode and shown in advanced mode.
        For Each Pn As Control In {PnBuyRation, PnSellRatio, PnDecimalPlace, Guna2Panel5}
            Pn.Visible = Not Status
        Next
        ' The choice is saved on every call, including the call made during Load.
        My.Settings.TRModule_EasyModel = Status
        My.Settings.Save()
        If vScrollHelper_Module IsNot Nothing Then vScrollHelper_Module.UpdateScrollBar()
    End Sub

    Private Sub RaBtn_Easy_CheckedChanged(sender As Object, e As EventArgs) Handles RaBtn_Easy.CheckedChanged
        ' ActionGo stays False until Shown, so the change made by SetEasyModel during Load does
        ' not call it again.
        If ActionGo Then SetEasyModel(RaBtn_Easy.Checked)
    End Sub

    ''' <summary>
    ''' 範圍市價只限台指(TAIFEX)，永豐 SorAPI 亦不提供：不能用時以 pn_dontUse 蓋住該選項
    ''' </summary>
    Public Sub SetSpecalCondition()
        SorAPICondition = My.Settings.Broker_Name = "永豐"
        ' The option is unusable when the broker setting matches the tested name or the exchange
        ' is not TAIFEX.
        Dim DontUse As Boolean = SorAPICondition OrElse ComboBox_Exchange.Text <> "TAIFEX"
        pn_dontUse.Visible = DontUse
        RaBtn_OrderType_PriceRange.Visible = Not DontUse
        ' Market is selected instead, so a hidden option is never left as the choice.
        If DontUse AndAlso RaBtn_OrderType_PriceRange.Checked Then RaBtn_OrderType_NowPrice.Checked = True
    End Sub

    ''' <summary>
    ''' 上方訊息列：Status=True 提示，False 警示
    ''' </summary>
    Public Sub SetMsgCondition(Status As Boolean, Msg As String)
        Lab_Msg.Text = Msg
        ' Status True shows a gold tone and icon, and False shows a pink warning tone and icon.
        Lab_Msg.ForeColor = If(Status, Color.FromArgb(202, 164, 82), Color.FromArgb(250, 171, 163))
        ImgBtn_Add.Image = If(Status, My.Resources.checkbox_circle_fill_g, My.Resources.error_warning_line_p)
        pn_Msg.BringToFront()
        ' The panel is animated in only when it is hidden; if it is already visible, only its text
        ' and colour change.
        If pn_Msg.Visible = False Then Guna2Transition1.ShowSync(pn_Msg)
    End Sub

    Public Sub SetMsgHide()
        If pn_Msg.Visible Then Guna2Transition1.HideSync(pn_Msg)
    End Sub

#End Region

End Class
