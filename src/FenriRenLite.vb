' Keeps the main trading form's support plumbing: it binds custom scroll bars to grids and panels,
' stores a one-row user configuration table in an XML file, and fetches or refreshes external DLLs
' and data files from a download server. Each download routine pairs a local path with a
' lower-cased file name, which is both the URL suffix and the key `GetExeDate` uses to decide
' whether a local copy is outdated. A one-minute timer trims memory and, while the form is
' visible, runs the periodic due-date, settlement, log, backup, strategy-connection and login
' checks. `CreateSystemConfig` must run before `SetUserConfig` or `GetUserConfig`, because it
' creates the shared `dt_UserConfig`.
Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    Public Sub SetScrollBar()
        ' Each helper ties a scroll bar to the content it scrolls. Helpers are created once here,
        ' and the Resize handlers below only refresh them, so this must run before those refreshes
        ' have any effect.
        vScrollHelper_Account_List = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Account_List, Guna2VScrollBar_Account_List, True)
        vScrollHelper_Account_List.UpdateScrollBar()
        ' For panel helpers the bar's maximum is also copied from the panel's own vertical scroll
        ' range right after the first refresh, so the bar covers the full content height.
        Guna2VScrollBar_Account_List.VerticalScroll.Maximum = FlowLayoutPanel_Account_List.VerticalScroll.Maximum

        vScrollHelper_Account_OPList = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Account_OP, Guna2VScrollBar_Account_OP, True)
        vScrollHelper_Account_OPList.UpdateScrollBar()
        ' Grids with wide column sets get a second helper on a horizontal bar, and both helpers
        ' must be refreshed when the grid resizes.
        hScrollHelper_Account_OPList = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Account_OP, Guna2HScrollBar_Account_OP, True)
        hScrollHelper_Account_OPList.UpdateScrollBar()

        vScrollHelper_Account_API = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Account_API, Guna2VScrollBar_Account_API, True)
        vScrollHelper_Account_API.UpdateScrollBar()

        vScrollHelper_Signal_Chart = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Signal_Chart, Guna2VScrollBar_Signal_Chart, True)
        vScrollHelper_Signal_Chart.UpdateScrollBar()
        Guna2VScrollBar_Signal_Chart.VerticalScroll.Maximum = FlowLayoutPanel_Signal_Chart.VerticalScroll.Maximum

        vScrollHelper_Log = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Log, Guna2VScrollBar_Log, True)
        vScrollHelper_Log.UpdateScrollBar()

        vScrollHelper_Setup = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Setup, Guna2VScrollBar_Setup, True)
        vScrollHelper_Setup.UpdateScrollBar()
        Guna2VScrollBar_Setup.VerticalScroll.Maximum = FlowLayoutPanel_Setup.VerticalScroll.Maximum

        vScrollHelper_Signal_List = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Group_Signal, Guna2VScrollBar_Signal_List, True)
        vScrollHelper_Signal_List.UpdateScrollBar()
        hScrollHelper_Signal_List = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Group_Signal, Guna2HScrollBar_Signal_List, True)
        hScrollHelper_Signal_List.UpdateScrollBar()

        vScrollHelper_Strategy_List = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_STList, Guna2VScrollBar_Strategy_List, True)
        vScrollHelper_Strategy_List.UpdateScrollBar()

        vScrollHelper_AccReport = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_AccReport, Guna2VScrollBar_Strategy_List, True)
        vScrollHelper_AccReport.UpdateScrollBar()

        vScrollHelper_SignalSetup = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_SignalSetup, Guna2VScrollBar_SignalSetup, True)
        vScrollHelper_SignalSetup.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_Group_Signal_Resize(sender As Object, e As EventArgs) Handles DataGridView_Group_Signal.Resize
        ' The null checks matter because Resize can fire during form layout before `SetScrollBar`
        ' has created the helpers; without them the handler would throw.
        If vScrollHelper_Signal_List IsNot Nothing Then vScrollHelper_Signal_List.UpdateScrollBar()
        If hScrollHelper_Signal_List IsNot Nothing Then hScrollHelper_Signal_List.UpdateScrollBar()
    End Sub

    Private Sub FlowLayoutPanel_Account_List_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Account_List.Resize
        If vScrollHelper_Account_List IsNot Nothing Then vScrollHelper_Account_List.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_Account_OP_Resize(sender As Object, e As EventArgs) Handles DataGridView_Account_OP.Resize
        If vScrollHelper_Account_OPList IsNot Nothing Then vScrollHelper_Account_OPList.UpdateScrollBar()
        If hScrollHelper_Account_OPList IsNot Nothing Then hScrollHelper_Account_OPList.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_Account_API_Resize(sender As Object, e As EventArgs) Handles DataGridView_Account_API.Resize
        If vScrollHelper_Account_API IsNot Nothing Then vScrollHelper_Account_API.UpdateScrollBar()
    End Sub

    ''' <summary>
    ''' Resizing the containing account panel changes the visible area of both the account list and
    ''' the API grid, so both helpers are refreshed here as well as in their own handlers.
    ''' </summary>
    Private Sub PnAccount_Resize(sender As Object, e As EventArgs) Handles PnAccount.Resize
        If vScrollHelper_Account_List IsNot Nothing Then vScrollHelper_Account_List.UpdateScrollBar()
        If vScrollHelper_Account_API IsNot Nothing Then vScrollHelper_Account_API.UpdateScrollBar()
    End Sub

    Private Sub FlowLayoutPanel_Signal_Chart_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Signal_Chart.Resize
        If vScrollHelper_Signal_Chart IsNot Nothing Then vScrollHelper_Signal_Chart.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_STList_Resize(sender As Object, e As EventArgs) Handles DataGridView_STList.Resize
        If vScrollHelper_Strategy_List IsNot Nothing Then vScrollHelper_Strategy_List.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_AccReport_Resize(sender As Object, e As EventArgs) Handles DataGridView_AccReport.Resize
        If vScrollHelper_AccReport IsNot Nothing Then vScrollHelper_AccReport.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_Log_Resize(sender As Object, e As EventArgs) Handles DataGridView_Log.Resize
        If vScrollHelper_Log IsNot Nothing Then vScrollHelper_Log.UpdateScrollBar()
    End Sub

    Private Sub FlowLayoutPanel_Setup_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Setup.Resize
        If vScrollHelper_Setup IsNot Nothing Then vScrollHelper_Setup.UpdateScrollBar()
    End Sub

    Private Sub DataGridView_SignalSetup_Resize(sender As Object, e As EventArgs) Handles DataGridView_SignalSetup.Resize
        If vScrollHelper_SignalSetup IsNot Nothing Then vScrollHelper_SignalSetup.UpdateScrollBar()
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' `CreateParams` is read when the window handle is created. Changing the base value
            ' here ORs one extra bit into the window class style while keeping all the base bits.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property

    Public Sub CreateSystemConfig()
        Try
            ' The table is rebuilt with five string columns before `ReadXml`, so the file is
            ' loaded into a known schema. An absent file leaves the table with zero rows, which
            ' `GetUserConfig` treats as "all settings empty".
            dt_UserConfig = New DataTable("UserConfig")
            With dt_UserConfig
                .Columns.Add("預設帳號", Type.GetType("System.String"))
                .Columns.Add("交易開關", Type.GetType("System.String"))
                .Columns.Add("註冊姓名", Type.GetType("System.String"))
                .Columns.Add("註冊電話", Type.GetType("System.String"))
                .Columns.Add("註冊信箱", Type.GetType("System.String"))
            End With
            ' Any failure while reading, such as a malformed XML file, is logged and the table
            ' keeps whatever it held at that point.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_UserConfig) = True Then dt_UserConfig.ReadXml(Application.StartupPath & "/DB/" & TextXML_UserConfig)
        Catch ex As Exception
            Log_Add("異常", "初始化系統配置元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Treats the table as a single settings record. The first call creates row 0 with only `item`
    ''' set, and later calls overwrite that item in row 0. An unknown column name throws, and the
    ''' error is logged with the item name.
    ''' </summary>
    Public Sub SetUserConfig(item As String, value As String)
        Try
            If dt_UserConfig.Rows.Count = 0 Then
                Dim DD1 As DataRow = dt_UserConfig.NewRow
                DD1.Item(item) = value
                dt_UserConfig.Rows.Add(DD1)
            Else
                dt_UserConfig.Rows(0).Item(item) = value
            End If
            ' The whole table is rewritten to disk on every change, so each setting persists
            ' immediately with no separate save step.
            dt_UserConfig.WriteXml(Application.StartupPath & "/DB/" & TextXML_UserConfig)
        Catch ex As Exception
            Log_Add("異常", "儲存系統配置，(" & item & ")" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an empty string when there are no rows or when reading fails, for example for an
    ''' unknown column. A column never set holds DBNull, whose `ToString` is also empty, so callers
    ''' cannot tell "unset" from "set to empty".
    ''' </summary>
    Public Function GetUserConfig(item As String) As String
        Try
            If dt_UserConfig.Rows.Count > 0 Then Return dt_UserConfig.Rows(0).Item(item).ToString
        Catch
        End Try
        Return ""
    End Function

    Public Sub GetAPPObject()
        ' The target folder is created first because `WebClient.DownloadFile` does not create
        ' missing directories. The three files are downloaded only when absent, with no date
        ' check.
        GetCreatFile("C:\Program Files\TS Support\MultiCharts64")
        GetDownloadObject1("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", "globalvariable.dll")
        GetDownloadObject1("C:\Program Files\TS Support\MultiCharts64\CTOutput64.dll", "ctoutput64.dll")
        GetDownloadObject1("C:\Program Files\TS Support\MultiCharts64\CTOutput32.dll", "ctoutput32.dll")
    End Sub

    Public Sub GetAPObject()
        Dim xName As String = ""

        ' Each library is checked in two places, the application root and a broker subfolder.
        ' `GetChangeObject` replaces a copy only where it already exists and `GetExeDate` judges
        ' it outdated, so missing files are not created by these calls. `Dir` is joined directly
        ' to relative names, so it must end with a path separator.
        xName = "Concord.API.Future.Client.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "Concord.SDK.Logging.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "Concord.SDK.Utility.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "Interop.ConcordsCAPIATLLib.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "log4net.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "ConcordsCAPIATL.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "ConcordsCAPIATLx64.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Concord\" & xName, xName.ToLower)

        ' The broker setting chooses where a missing copy of these two libraries is placed. When
        ' the setting equals the literal, the copy goes in the root; otherwise it goes in the
        ' subfolder. Exactly one of each pair of calls runs.
        xName = "ConcordsCAPIATL.dll"
        If My.Settings.Broker_Name = "康和" Then GetDownloadObject2(Dir & xName, xName.ToLower)
        If My.Settings.Broker_Name <> "康和" Then GetDownloadObject2(Dir & "API\Concord\" & xName, xName.ToLower)
        xName = "ConcordsCAPIATLx64.dll"
        If My.Settings.Broker_Name = "康和" Then GetDownloadObject2(Dir & xName, xName.ToLower)
        If My.Settings.Broker_Name <> "康和" Then GetDownloadObject2(Dir & "API\Concord\" & xName, xName.ToLower)

        ' This subfolder is created before its files are downloaded. All of these names map to
        ' `Return True` in `GetExeDate`, so each file is fetched exactly when it is absent.
        GetCreatFile(Dir & "API\PFCF")
        xName = "SQuotaAPI.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "RabbitMQ.Client.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "PFCFAPI.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "pfcf.trade.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "pfcf.tool.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "Interop.FSCAPIATLLib.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "ICSharpCode.SharpZipLib.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "com.ddsc.BI.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)
        xName = "CGCAPIDll64.dll"
        GetDownloadObject2(Dir & "API\PFCF\" & xName, xName.ToLower)

        xName = "com.ddsc.BI_Huanan.dll"
        ' This file is requested from the server under a suffixed name but saved as
        ' com.ddsc.BI.dll. `GetChangeObject_Huanan` strips the suffix from the save path when it
        ' contains an underscore.
        GetChangeObject_Huanan(Dir & "API\Huanan\com.ddsc.BI.dll", xName.ToLower)
        xName = "com.ddsc.core.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Huanan\" & xName, xName.ToLower)
        xName = "com.ddsc.nets.client.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Huanan\" & xName, xName.ToLower)
        xName = "com.ddsc.tool.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Huanan\" & xName, xName.ToLower)
        xName = "HNTradeAPI.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        GetChangeObject(Dir & "API\Huanan\" & xName, xName.ToLower)
        ' This library is only refreshed in the root, not in the subfolder.
        xName = "Newtonsoft.Json.dll"
        GetChangeObject(Dir & xName, xName.ToLower)
        xName = "SecuCompx64.dll"
        If My.Settings.Broker_Name = "華南" Then GetDownloadObject2(Dir & xName, xName.ToLower)
        If My.Settings.Broker_Name <> "華南" Then GetDownloadObject2(Dir & "API\Huanan\" & xName, xName.ToLower)

        xName = "UserExchange"
        ' These data files are fetched only when missing and are never replaced once present.
        GetDownloadObject1(Dir & "DB\" & xName, xName.ToLower)
        xName = "UserExchangeSettlement"
        GetDownloadObject1(Dir & "DB\" & xName, xName.ToLower)
    End Sub

    Public Sub GetUpdateVer()
        Dim xName As String = ""

        ' The updater executable is replaced only if it already exists and is older than its
        ' cutoff in `GetExeDate`.
        xName = "FenriRenLoteProUpdate.exe"
        GetChangeObject(Dir & xName, xName.ToLower)
    End Sub

    ''' <summary>
    ''' Creates the folder only when absent. Failures such as missing permissions are logged, not
    ''' thrown, so later downloads into the folder will fail and log on their own.
    ''' </summary>
    Public Sub GetCreatFile(sPath As String)
        Try
            If My.Computer.FileSystem.DirectoryExists(sPath) = False Then
                My.Computer.FileSystem.CreateDirectory(sPath)
            End If
        Catch ex As Exception
            Log_Add("異常", "建立元件資料夾事件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads only when the file is missing, with no age check. An existing file is never
    ''' overwritten.
    ''' </summary>
    Public Sub GetDownloadObject1(sPath As String, sFileName As String)
        Try
            If My.Computer.FileSystem.FileExists(sPath) = True Then Exit Sub
            Dim strURL As String = "https://downloads.example/files/" & sFileName
            Dim strSave As String = sPath
            Using request As New System.Net.WebClient
                request.DownloadFile(strURL, strSave)
            End Using
        Catch ex As Exception
            Log_Add("異常", "取得物件事件1，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads only when the file is missing and `GetExeDate` also returns True for the name.
    ''' Names not listed there return False, so such files are never fetched by this routine.
    ''' </summary>
    Public Sub GetDownloadObject2(sPath As String, sFileName As String)
        Try
            If My.Computer.FileSystem.FileExists(sPath) = True Then Exit Sub
            If GetExeDate(sPath, sFileName) = False Then Exit Sub
            Dim strURL As String = "https://downloads.example/files/" & sFileName
            Dim strSave As String = sPath
            Using request As New System.Net.WebClient
                request.DownloadFile(strURL, strSave)
            End Using
        Catch ex As Exception
            Log_Add("異常", "取得物件事件2，(" & sFileName & ")" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Unconditional download: any existing file at `sPath` is overwritten without checking
    ''' presence or age.
    ''' </summary>
    Public Sub GetDownloadObject3(sPath As String, sFileName As String)
        Try
            Dim strURL As String = "https://downloads.example/files/" & sFileName
            Dim strSave As String = sPath
            Using request As New System.Net.WebClient
                request.DownloadFile(strURL, strSave)
            End Using
        Catch ex As Exception
            Log_Add("異常", "取得物件事件3，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' The mirror of `GetDownloadObject2`: it acts only on files that already exist, overwriting
    ''' them when `GetExeDate` reports them outdated. An unknown name hits `Case Else` and is left
    ''' alone.
    ''' </summary>
    Public Sub GetChangeObject(sPath As String, sFileName As String)
        Try
            If My.Computer.FileSystem.FileExists(sPath) = False Then Exit Sub
            If GetExeDate(sPath, sFileName) = False Then Exit Sub
            Dim strURL As String = "https://downloads.example/files/" & sFileName
            Dim strSave As String = sPath
            Using request As New System.Net.WebClient
                request.DownloadFile(strURL, strSave)
            End Using
        Catch ex As Exception
            Log_Add("異常", "取得物件事件4，(" & sFileName & ")" & ex.Message, True, True)
        End Try
    End Sub

    Public Sub GetChangeObject_Huanan(sPath As String, sFileName As String)
        Try
            If GetExeDate(sPath, sFileName) = False Then Exit Sub
            Dim strURL As String = "https://downloads.example/files/" & sFileName
            ' Cuts the save path at the first underscore and appends ".dll". For example,
            ' "C:\A\x_y.dll" becomes "C:\A\x.dll". A path with no underscore is saved as given.
            Dim strSave As String = If(sPath.Split("_"c).Count > 1, sPath.Split("_"c)(0) & ".dll", sPath)
            Using request As New System.Net.WebClient
                request.DownloadFile(strURL, strSave)
            End Using
        Catch ex As Exception
            Log_Add("異常", "取得物件事件5，(" & sFileName & ")" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Decides per lower-cased file name whether the copy at `sPath` should be fetched. Most groups
    ''' compare the file's last write time against a fixed cutoff, so an older file gives True. Some
    ''' listed groups always return True, and unlisted names return False.
    ''' </summary>
    Public Function GetExeDate(sPath As String, xName As String) As Boolean
        Select Case xName
            Case "concord.sdk.logging.dll", "concord.sdk.utility.dll", "concordscapiatl.dll", "concordscapiatlx64.dll", "log4net.dll"
                ' `CDate` parses the literal using the current culture settings, so the cutoff is
                ' interpreted through those settings.
                Return My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < CDate("2022/01/21")
            Case "concord.api.future.client.dll"
                Return My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < CDate("2023/12/10")
            Case "interop.concordscapiatllib.dll"
                Return My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < CDate("2023/12/10")
            Case "fenrirenadviserupdate.exe", "fenrirenloteproupdate.exe"
                Return My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < CDate("2022/06/10")
            Case "com.ddsc.bi_huanan.dll", "com.ddsc.core.dll", "com.ddsc.nets.client.dll", "com.ddsc.tool.dll", "hntradeapi.dll", "secucompx64.dll", "newtonsoft.json.dll"
                Return My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < CDate("2021/3/1")
            Case "com.ddsc.bi.dll", "icsharpcode.sharpziplib.dll", "pfcf.tool.dll", "pfcf.trade.dll", "pfcfapi.dll", "rabbitmq.client.dll", "squotaapi.dll", "interop.fscapiatllib.dll", "cgcapidll64.dll"
                Return True
            Case "guna.ui2.dll"
                Dim fileDate As Date = My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime
                Dim limitDate As Date = CDate("2023/11/1")
                ' This branch returns True regardless of the file date computed above it.
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' A full collection followed by waiting for finalizers frees managed objects first.
    ''' `SetProcessWorkingSetSize` with -1, -1 then asks Windows to trim the process working set.
    ''' Every failure is swallowed, so this never throws to the timer.
    ''' </summary>
    Public Shared Sub ClearMemory()
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()

            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSize(Process.GetCurrentProcess().Handle, -1, -1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer_ClearMemory_Tick(sender As Object, e As EventArgs) Handles Timer_ClearMemory.Tick
        ' Whatever interval the timer starts with, from the first tick onward it runs once per
        ' minute.
        If Timer_ClearMemory.Interval <> 60000 Then Timer_ClearMemory.Interval = 60000
        ClearMemory()
        ' The periodic checks run only while the form is visible. `Me.Visible` is re-read before
        ' each one, so a check that hides the form stops the remaining checks in that tick. Memory
        ' trimming runs regardless.
        If Me.Visible = True Then GetDueday()
        If Me.Visible = True Then GetSignalDueday()
        If Me.Visible = True Then FenriRenModule.CheckSettlement()
        If Me.Visible = True Then Log_Save_OverToday()
        If Me.Visible = True Then SetAutoBackup()
        If Me.Visible = True Then SetStrategyConnect()
        If Me.Visible = True Then CheckOpeningTime()
        If Me.Visible = True Then SetCheckLoginTimerClose()
    End Sub

    Public Sub SetCheckLoginTimerClose()
        ' Stops automatic login retries once the host reports connected. `And` evaluates both
        ' operands, so the connection status and the timer state are read on every call.
        If CTLogin.GetCTHostConnectStatus = True And CTLogin.Timer_AutoLogin.Enabled = True Then
            CTLogin.Timer_AutoLogin.Stop()
        End If
    End Sub

    Public Sub CreateClientConnect()
        ' When already flagged as connected, it sends a status string and returns without opening
        ' a second socket.
        If ClientStatus = True Then SetReturn_Str("下單機連線Adviser")
        If ClientStatus = True Then Exit Sub
        websocket = New WebSocket4Net.WebSocket("ws://" & My.Settings.Apply_IP & ":" & My.Settings.Apply_Port, "", Nothing, Nothing, "", "", WebSocket4Net.WebSocketVersion.None, Nothing, System.Security.Authentication.SslProtocols.None, 0)
        AddHandler websocket.MessageReceived, AddressOf Websocket_MessageReceived
        AddHandler websocket.DataReceived, AddressOf Websocket_DataReceived
        AddHandler websocket.Opened, AddressOf Websocket_Opened
        AddHandler websocket.Closed, AddressOf Websocket_Closed
        AddHandler websocket.Error, AddressOf Websocket_Error
        ' The handlers are attached before `Open`, so the Opened, Error and Closed events cannot
        ' be missed. `ClientStatus` is set right after `Open` returns, before the Opened event
        ' confirms the connection.
        websocket.Open()
        ClientStatus = True
    End Sub

End Class
