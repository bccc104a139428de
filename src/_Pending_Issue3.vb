' TEMPORARY scaffold (issue 3): each member here is replaced by its real code, then this file is deleted.
Partial Public Class CTLogin
    Public Function GetCTHostConnectStatus() As Boolean
        Throw New NotImplementedException()
    End Function
    Public Sub SetLoginReturn(Msg As String)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetProblemUpload(Msg As String)
        Throw New NotImplementedException()
    End Sub
End Class
Partial Public Class FenriRen
    Public Sub GetDueday()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetSignalDueday()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetAutoBackup()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetStrategyConnect()
        Throw New NotImplementedException()
    End Sub
    Public Sub CheckOpeningTime()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetReturn_Str(Str As String)
        Throw New NotImplementedException()
    End Sub
    Private Sub Websocket_MessageReceived(sender As Object, e As WebSocket4Net.MessageReceivedEventArgs)
        Throw New NotImplementedException()
    End Sub
    Private Sub Websocket_DataReceived(sender As Object, e As WebSocket4Net.DataReceivedEventArgs)
        Throw New NotImplementedException()
    End Sub
    Private Sub Websocket_Opened(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub
    Private Sub Websocket_Closed(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub
    Private Sub Websocket_Error(sender As Object, e As SuperSocket.ClientEngine.ErrorEventArgs)
        Throw New NotImplementedException()
    End Sub
End Class
