' Sets up the main form and its data. On Load it fixes the file names, creates the log, config,
' order and account tables, and reads the saved account and group tables from XML under DB. On
' Shown, which runs after Load, it builds the view helpers and opens the websocket connection.
' Websocket callbacks hand their work to the UI thread with BeginInvoke, and SetAdviserMessage
' routes each JSON message by its Type field. Log entries go to one of two tables, and Log_Save
' writes both tables to a daily file after the lines that earlier runs left there. GetDueday and
' GetSignalDueday share Btn_ShowDueday, and the permission reminder wins.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 主畫面啟動：檔名、資料表、計時器
    ''' </summary>
    Private Sub FenriRen_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dir = Application.StartupPath & "\"
        ' TodayDate is the date the log belongs to. Log_Save_OverToday compares it with Today to
        ' detect that the date has changed.
        TodayDate = Today
        TextXML_UserConfig = "UserConfig"
        TextXML_Acc_List = "UserAcc_List"
        TextXML_Group_Signal = "UserGroup_Signal"
        GetCreatFile(Application.StartupPath & "/DB")
        ' The log tables must exist before the table creators below run, because their Catch
        ' blocks call Log_Add, which writes into dt_Log or dt_Log2.
        CreateLogTable()
        CreateSystemConfig()
        ' Only the exact text that True.ToString produces turns trading on. Any other stored
        ' value, empty included, turns it off.
        SetTradingSwitch(GetUserConfig("交易開關") = True.ToString, "讀取交易開關設定")
        DateTimePicker_Log.Value = Today
        CreateOrderNoTable()
        CreateAccListTable()
        CreateGroupSignalTable()
        CreateOrderStatusTables()
        Timer_ClearMemory.Start()
    End Sub

    Private Sub FenriRen_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SetScrollBar()
        SetAccListObject()
        SetMoneyManageShow()
        Restart_Acc_Qty()
        ShownStatus = True
        CreateClientConnect()
        GetAPObject()
    End Sub

    Public Sub CreateLogTable()
        ' Every column is text. The time uses HH:mm:ss, so the textual sort by 時間 in Log_Save is
        ' also chronological within a day.
        dt_Log = New DataTable("Log")
        With dt_Log.Columns
            .Add("日期", Type.GetType("System.String"))
            .Add("時間", Type.GetType("System.String"))
            .Add("類別", Type.GetType("System.String"))
            .Add("訊息", Type.GetType("System.String"))
        End With
        ' Clone copies only the columns, so dt_Log2 starts empty with the same schema. It holds
        ' entries that are not shown, since only dt_Log is bound to the log page.
        dt_Log2 = dt_Log.Clone()
        BindingSource_Log.DataSource = dt_Log
    End Sub

    ''' <summary>
    ''' 庫存列表，主鍵為代碼
    ''' </summary>
    Public Sub CreateAccListTable()
        Try
            dt_Acc_List = New DataTable("Acc_List")
            With dt_Acc_List.Columns
                .Add("代碼", Type.GetType("System.String"))
                .Add("商品", Type.GetType("System.String"))
                .Add("訊號", Type.GetType("System.Int32"))
                .Add("庫存", Type.GetType("System.Int32"))
                .Add("均價", Type.GetType("System.Double"))
                .Add("狀態", Type.GetType("System.Boolean"))
                .Add("時間", Type.GetType("System.String"))
            End With
            ' Codes must be unique. A duplicate in the XML file raises a constraint error in
            ' ReadXml, which goes to the Catch and skips the binding line.
            dt_Acc_List.PrimaryKey = {dt_Acc_List.Columns("代碼")}
            ' The file name has no extension. When the file is missing, the table starts empty.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Acc_List) Then dt_Acc_List.ReadXml(Application.StartupPath & "/DB/" & TextXML_Acc_List)
            BindingSource_Acc_List.DataSource = dt_Acc_List
        Catch ex As Exception
            Log_Add("異常", "初始化庫存列表元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 群組訊號列表，主鍵為群組
    ''' </summary>
    Public Sub CreateGroupSignalTable()
        Try
            dt_Group_Signal = New DataTable("Group_Signal")
            With dt_Group_Signal.Columns
                ' Numeric-looking fields such as 報價 or 槓桿 are stored as strings here.
                For Each sName In {"No.", "紀錄日期", "群組", "代碼", "模組", "商品", "報價", "Max", "Qty", "槓桿", "比例值", "比例", "多單調控", "空單調控", "調控比例", "權重值", "動態權重", "訊號"}
                    .Add(sName, Type.GetType("System.String"))
                Next
                .Add("權重Check", Type.GetType("System.Boolean"))
                .Add("模擬Check", Type.GetType("System.Boolean"))
                For Each sName In {"權重Img", "模擬Img", "狀態Img", "清單Img", "設定Img"}
                    ' Byte[] columns hold image data for the grid cells.
                    .Add(sName, Type.GetType("System.Byte[]"))
                Next
            End With
            dt_Group_Signal.PrimaryKey = {dt_Group_Signal.Columns("群組")}
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Group_Signal) Then dt_Group_Signal.ReadXml(Application.StartupPath & "/DB/" & TextXML_Group_Signal)
            BindingSource_Group_Signal.DataSource = dt_Group_Signal
        Catch ex As Exception
            Log_Add("異常", "初始化群組訊號元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 寫入日誌；ShowLog=True 顯示於日誌頁，False 只記錄；SaveLog=True 立即存檔
    ''' </summary>
    Public Sub Log_Add(sKind As String, sMsg As String, ShowLog As Boolean, SaveLog As Boolean)
        ' Callers may be on websocket threads. The call is re-posted to the UI thread with the
        ' same arguments and this call returns at once without waiting, so rows are only added on
        ' the UI thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of String, String, Boolean, Boolean)(AddressOf Log_Add), sKind, sMsg, ShowLog, SaveLog)
            Exit Sub
        End If
        ' ShowLog picks the table: dt_Log is visible on the log page, while dt_Log2 is hidden but
        ' still saved by Log_Save.
        Dim DR As DataRow = If(ShowLog, dt_Log, dt_Log2).NewRow
        DR("日期") = Now.ToString("yyyy/MM/dd")
        DR("時間") = Now.ToString("HH:mm:ss")
        DR("類別") = sKind
        DR("訊息") = sMsg
        DR.Table.Rows.Add(DR)
        ' The file is named from TodayDate, not from the current clock, so entries keep going to
        ' the previous day's file until Log_Save_OverToday advances the date.
        If SaveLog Then Log_Save(TodayDate)
    End Sub

    ''' <summary>
    ''' 日誌類別按鈕：依類別篩選日誌(全部不篩選)
    ''' </summary>
    Private Sub Btn_Log_Click(sender As Object, e As EventArgs) Handles Btn_Log_ALL.Click, Btn_Log_System.Click, Btn_Log_Signal.Click, Btn_Log_Deal.Click, Btn_Log_Trust.Click, Btn_Log_Error.Click, Btn_Log_API.Click
        ' The button text is the filter value, so a category appears under a button only when the
        ' sKind passed to Log_Add equals that button's text. For example, the error button keeps
        ' only rows whose 類別 is 異常.
        BindingSource_Log.Filter = If(sender Is Btn_Log_ALL, "", "類別='" & sender.Text & "'")
    End Sub

    ''' <summary>
    ''' LogKept holds the lines the file already had before this run first saved to it, and
    ''' LogKeptDate is the date those lines belong to.
    ''' </summary>
    Private LogKeptDate As Date
    Private LogKept As String()

    ''' <summary>
    ''' 日誌存於 Log\yyyyMMdd.txt，保留當日先前執行的日誌
    ''' </summary>
    Public Sub Log_Save(sDate As Date)
        Try
            GetCreatFile(Application.StartupPath & "/Log")
            Dim FileName = Application.StartupPath & "/Log/" & sDate.ToString("yyyyMMdd") & ".txt"
            ' The existing file is read once per date. Later saves write LogKept followed by all
            ' current rows, so rows from this run are never repeated. For example, if a file holds
            ' 10 lines from an earlier run and this run has 3 rows, the file has 13 lines; after
            ' one more row it has 14, not 17.
            If LogKept Is Nothing OrElse LogKeptDate <> sDate Then
                LogKept = If(IO.File.Exists(FileName), IO.File.ReadAllLines(FileName), New String() {})
                LogKeptDate = sDate
            End If
            ' Shown rows come first and hidden rows second, each sorted by time on its own, so the
            ' two tables are not interleaved.
            Dim Lines = dt_Log.Select("", "時間").Concat(dt_Log2.Select("", "時間")).Select(Function(DR) CStr(DR("日期") & " " & DR("時間") & " 【" & DR("類別") & "】" & DR("訊息")))
            IO.File.WriteAllLines(FileName, LogKept.Concat(Lines))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' 跨日時保存前一日日誌並清空
    ''' </summary>
    Public Sub Log_Save_OverToday()
        ' This does nothing unless the date has changed. Otherwise both tables are saved under the
        ' old date and cleared before TodayDate moves on; the next save then reloads LogKept for
        ' the new date.
        If TodayDate = Today Then Exit Sub
        Log_Save(TodayDate)
        dt_Log.Clear()
        dt_Log2.Clear()
        TodayDate = Today
    End Sub

    Private Sub Btn_HomePage_Click(sender As Object, e As EventArgs) Handles Btn_HomePage.Click
        TabControl_Home.SelectedTab = 首頁
    End Sub

    Private Sub Btn_LogPage_Click(sender As Object, e As EventArgs) Handles Btn_LogPage.Click
        TabControl_Home.SelectedTab = 日誌
    End Sub

    Private Sub Btn_SetupPage_Click(sender As Object, e As EventArgs) Handles Btn_SetupPage.Click
        TabControl_Home.SelectedTab = 設定
    End Sub

    ''' <summary>
    ''' Dueday is the permission expiry date from the server. It keeps the Date default until a 到期日
    ''' message arrives, and GetDueday checks for that default.
    ''' </summary>
    Private Dueday As Date

    ''' <summary>
    ''' Adviser連線狀態顯示
    ''' </summary>
    Private Sub SetStrategyConnectStatus(sStatus As Boolean)
        Btn_Strategy_Connect.Checked = sStatus
        Btn_Strategy_Connect.Text = If(sStatus, "連線", "斷線")
        ' The button that offers a manual connect is visible only while disconnected.
        ShowBtn_Strategy_Connect.Visible = Not sStatus
    End Sub

    Private Sub Websocket_Opened(sender As Object, e As EventArgs)
        BeginInvoke(New Action(Of Boolean)(AddressOf SetStrategyConnectStatus), True)
        SetReturn_Str("下單機連線Adviser")
    End Sub

    Private Sub Websocket_Closed(sender As Object, e As EventArgs)
        ClientStatus = False
        BeginInvoke(New Action(Of Boolean)(AddressOf SetStrategyConnectStatus), False)
    End Sub

    Private Sub Websocket_Error(sender As Object, e As SuperSocket.ClientEngine.ErrorEventArgs)
        Log_Add("異常", "Adviser連線，" & e.Exception.Message, True, True)
    End Sub

    Private Sub Websocket_MessageReceived(sender As Object, e As WebSocket4Net.MessageReceivedEventArgs)
        ' Text frames and binary frames both end in SetAdviserMessage; binary data is decoded as
        ' UTF-8 first.
        BeginInvoke(New Action(Of String)(AddressOf SetAdviserMessage), e.Message)
    End Sub

    Private Sub Websocket_DataReceived(sender As Object, e As WebSocket4Net.DataReceivedEventArgs)
        BeginInvoke(New Action(Of String)(AddressOf SetAdviserMessage), System.Text.Encoding.UTF8.GetString(e.Data))
    End Sub

    ''' <summary>
    ''' Adviser訊息處理
    ''' </summary>
    Public Sub SetAdviserMessage(sMsg As String)
        Try
            ' The message must be a JSON object. Parse errors and any failure in the branches
            ' below are logged as 異常.
            Dim Msg = Newtonsoft.Json.Linq.JObject.Parse(sMsg)
            Select Case Msg.Value(Of String)("Type")
                Case "到期日"
                    ' An empty 到期日 keeps the previous Dueday. GetDueday runs first, so if it shows
                    ' the permission reminder, GetSignalDueday leaves the button alone.
                    If Msg.Value(Of String)("到期日") <> "" Then Dueday = CDate(Msg.Value(Of String)("到期日"))
                    GetDueday()
                    GetSignalDueday()
                Case "策略列表"
                    ' Each list message replaces the whole table. The two subscription columns
                    ' exist only on this side and are added after deserialization.
                    dt_StrategyList = GetAdviserTable(Msg, "策略名稱")
                    dt_StrategyList.Columns.Add("訂閱Check", Type.GetType("System.Boolean"))
                    dt_StrategyList.Columns.Add("訂閱Img", Type.GetType("System.Byte[]"))
                    BindingSource_StrategyList.DataSource = dt_StrategyList
                    SetUpdateSubStatus_GPT()
                    SetStrategySignalChange()
                Case "訂閱方案"
                    dt_SubSignal = GetAdviserTable(Msg, "訂閱方案")
                    GetSignalDueday()
                Case Else
                    ' Unknown types are logged to the hidden table and are not saved at once.
                    Log_Add("系統", "Adviser訊息，" & sMsg, False, False)
            End Select
        Catch ex As Exception
            Log_Add("異常", "Adviser訊息，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Adviser送來的列表(Data)轉為資料表，Key為主鍵
    ''' </summary>
    Private Function GetAdviserTable(Msg As Newtonsoft.Json.Linq.JObject, Key As String) As DataTable
        Dim DT = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(Msg("Data").ToString())
        DT.PrimaryKey = {DT.Columns(Key)}
        Return DT
    End Function

    ''' <summary>
    ''' 訂閱訊號7天內到期時提醒(使用權限提醒優先)
    ''' </summary>
    Public Sub GetSignalDueday()
        ' And binds tighter than OrElse, so this exits when there is no subscription table, or
        ' when the button is already showing the permission reminder.
        If dt_SubSignal Is Nothing OrElse Btn_ShowDueday.Visible And Btn_ShowDueday.Text.StartsWith("使用權限") Then Exit Sub
        ' For each subscription it counts the days to expiry, drops those already past and takes
        ' the smallest. With no rows left, Integer.MaxValue hides the button. For example,
        ' expiries 3 days ahead and 2 days ago give 3, so the button shows.
        Dim Days = dt_SubSignal.Select().Select(Function(DR) (CDate(DR("到期日")) - Today).Days).Where(Function(D) D >= 0).DefaultIfEmpty(Integer.MaxValue).Min()
        Btn_ShowDueday.Text = "訂閱訊號即將到期，剩餘天數 : " & Days
        Btn_ShowDueday.Visible = Days <= 7
    End Sub

    ''' <summary>
    ''' 每分鐘自動備份訊號與庫存
    ''' </summary>
    Public Sub SetAutoBackup()
        SetImBackup()
    End Sub

    ''' <summary>
    ''' 回傳字串給Adviser
    ''' </summary>
    Public Sub SetReturn_Str(sMsg As String)
        ' The message is sent only while the socket is open; otherwise it is dropped without
        ' notice.
        If websocket IsNot Nothing AndAlso websocket.State = WebSocket4Net.WebSocketState.Open Then websocket.Send(sMsg)
    End Sub

    ''' <summary>
    ''' Adviser斷線時重新連線
    ''' </summary>
    Public Sub SetStrategyConnect()
        If websocket IsNot Nothing AndAlso websocket.State = WebSocket4Net.WebSocketState.Closed Then ClientStatus = False
        CreateClientConnect()
    End Sub

    ''' <summary>
    ''' 顯示使用權限剩餘天數，7天內顯示提醒
    ''' </summary>
    Public Sub GetDueday()
        ' Comparing a Date with Nothing tests for Date.MinValue, which means no expiry date has
        ' been received yet.
        If Dueday = Nothing Then Exit Sub
        ' The result is negative once expired, which is still at most 7, so the reminder stays
        ' visible.
        Dim Days = (Dueday - Today).Days
        Btn_ShowDueday.Text = "使用權限即將到期，剩餘天數 : " & Days
        Btn_ShowDueday.Visible = Days <= 7
    End Sub

    ''' <summary>
    ''' 開盤時間(日盤08:45、夜盤15:00)更新庫存與權益，日盤開盤重置資金管理
    ''' </summary>
    Public Sub CheckOpeningTime()
        ' The check matches the current minute exactly, so the caller must run within that minute.
        ' Each call during that minute repeats the work. At 08:45 both steps run; at 15:00 only
        ' Restart_Acc_Qty runs.
        If Now.ToString("HH:mm") <> "08:45" And Now.ToString("HH:mm") <> "15:00" Then Exit Sub
        Restart_Acc_Qty()
        If Now.ToString("HH:mm") = "08:45" Then SetReSetMoneyManage()
    End Sub
End Class
