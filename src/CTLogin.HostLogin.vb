' Connects to the CT host over a WebSocket when the window is shown, and tracks the link in
' ConectStatus through the Opened and Closed events. Messages from the host are passed to
' SetHostMessage on the form's thread. Every send goes through SetHostSend, which first calls
' GetCTHostReconnect, so a host that was down gets another connection attempt of up to three
' seconds. The login button sends a JSON login request; a 登入回報 reply either opens the main window
' or shows the host's error text.
Imports Newtonsoft.Json.Linq

Partial Public Class CTLogin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 視窗顯示後連線CT主機
    ''' </summary>
    Private Sub CTLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        websocket = New WebSocket4Net.WebSocket("ws://" & My.Settings.Apply_IP & ":" & My.Settings.Apply_Port)
        AddHandler websocket.Opened, Sub() ConectStatus = True
        AddHandler websocket.Closed, Sub() ConectStatus = False
        ' BeginInvoke runs SetHostMessage on the form's thread, so it can touch controls, and it
        ' does not hold up the socket's callback.
        AddHandler websocket.MessageReceived, Sub(s, m) BeginInvoke(New Action(Of String)(AddressOf SetHostMessage), m.Message)
        websocket.Open()
    End Sub

    Public Function GetCTHostConnectStatus() As Boolean
        Return ConectStatus
    End Function

    ''' <summary>
    ''' 需要時重新連線CT主機(主機晚於程式啟動或已重啟)，等候連線結果
    ''' </summary>
    Private Function GetCTHostReconnect() As Boolean
        If ConectStatus Then Return True
        ' Reuses the Shown handler to build and open a new socket; ConectStatus turns True only
        ' when that socket raises Opened.
        CTLogin_Shown(Me, EventArgs.Empty)
        Dim Until = Now.AddSeconds(3)
        ' Pumps window messages in 20 ms steps while waiting. It stops early once the socket
        ' reports Closed and gives up after 3 seconds, then returns whatever the flag holds.
        While ConectStatus = False And websocket.State <> WebSocket4Net.WebSocketState.Closed And Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return ConectStatus
    End Function

    Private Sub Btn_Login_Click(sender As Object, e As EventArgs) Handles Btn_Login.Click
        If TB_Login_ID.Text = "" Or TB_Login_PW.Text = "" Then
            SetCreateError("請輸入帳號與密碼")
        ElseIf GetCTHostReconnect() = False Then
            SetCreateError("無法連線主機")
        Else
            GroupBox_CreateError.Hide()
            Pn_Login.Show()
            UID = TB_Login_ID.Text
            ' The login button's text goes to the host as Broker, and after a successful login it
            ' also labels the main window's broker button.
            SetHostSend(New JObject From {{"Type", "登入"}, {"ID", UID}, {"PW", TB_Login_PW.Text}, {"Broker", Btn_Login.Text}})
        End If
    End Sub

    Private Sub SetCreateError(sMsg As String)
        Lab_CreateError.Text = sMsg
        GroupBox_CreateError.Show()
    End Sub

    Private Sub SetHostSend(Msg As JObject)
        If GetCTHostReconnect() Then websocket.Send(Msg.ToString(Newtonsoft.Json.Formatting.None))
    End Sub

    ''' <summary>
    ''' 主機回報：登入成功開啟主畫面，失敗顯示原因
    ''' </summary>
    Private Sub SetHostMessage(sMsg As String)
        Dim Msg = JObject.Parse(sMsg)
        If Msg.Value(Of String)("Type") <> "登入回報" Then Exit Sub
        Pn_Login.Hide()
        ' LogingSuccess is True only when Result is exactly 成功; any other value shows the Msg
        ' field instead.
        LogingSuccess = Msg.Value(Of String)("Result") = "成功"
        If LogingSuccess Then
            Me.Hide()
            FenriRen.CircleBtn_Broker.Text = Btn_Login.Text
            FenriRen.Show()
        Else
            SetCreateError(Msg.Value(Of String)("Msg"))
        End If
    End Sub

    ''' <summary>
    ''' 回報主機，例如登出回報
    ''' </summary>
    Public Sub SetLoginReturn(sKind As String)
        SetHostSend(New JObject From {{"Type", sKind}, {"ID", UID}})
    End Sub

    Public Sub SetProblemUpload(sMsg As String)
        SetHostSend(New JObject From {{"Type", "問題回報"}, {"ID", UID}, {"Msg", sMsg}})
    End Sub
End Class
