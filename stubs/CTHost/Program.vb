' Stand-in for the vendor's sign-in host and Adviser, which can't be had here: a WebSocket server on
' 127.0.0.1. It checks sign-ins against the accounts it is started with, takes logout and problem
' reports, and passes every line typed on its standard input on to all connected clients, each as one
' binary message (UTF-8), so a long line arrives whole. It keeps serving after its input ends.
' Usage: CTHost <port> <ID:PW:due date yyyy/MM/dd> [more accounts]
Imports Newtonsoft.Json.Linq
Imports WebSocketSharp
Imports WebSocketSharp.Server

Module Program
    Public Accounts As New Dictionary(Of String, String())
    Public LastID As String = ""

    Sub Main(args As String())
        For Each Acc In args.Skip(1)
            Dim Parts = Acc.Split(":"c)
            Accounts(Parts(0)) = Parts
        Next
        Dim Server As New WebSocketServer(System.Net.IPAddress.Loopback, CInt(args(0)))
        Server.AddWebSocketService(Of Client)("/")
        Server.Start()
        Console.WriteLine("listening " & args(0))
        Dim Line = Console.ReadLine()
        While Line IsNot Nothing
            Server.WebSocketServices.Broadcast(Text.Encoding.UTF8.GetBytes(Line))
            Line = Console.ReadLine()
        End While
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Function Reply(sType As String, Result As String, Msg As String) As String
        Dim Due = If(Accounts.ContainsKey(LastID), Accounts(LastID)(2), "")
        Return New JObject From {{"Type", sType}, {"Result", Result}, {"Msg", Msg}, {"到期日", Due}}.ToString(Newtonsoft.Json.Formatting.None)
    End Function
End Module

Public Class Client
    Inherits WebSocketBehavior

    Protected Overrides Sub OnMessage(e As MessageEventArgs)
        Console.WriteLine(e.Data)
        If Not e.Data.StartsWith("{") Then
            ' The Adviser's client says hello in plain text and gets the account's due date.
            Send(Reply("到期日", "成功", ""))
            Return
        End If
        Dim Msg = JObject.Parse(e.Data)
        Select Case Msg.Value(Of String)("Type")
            Case "登入"
                Dim ID = Msg.Value(Of String)("ID")
                If Not Accounts.ContainsKey(ID) Then
                    Send(Reply("登入回報", "失敗", "查無此帳號"))
                ElseIf Accounts(ID)(1) <> Msg.Value(Of String)("PW") Then
                    Send(Reply("登入回報", "失敗", "密碼錯誤"))
                Else
                    LastID = ID
                    Send(Reply("登入回報", "成功", ""))
                End If
            Case Else
                Send(Reply(Msg.Value(Of String)("Type"), "成功", ""))
        End Select
    End Sub
End Class
