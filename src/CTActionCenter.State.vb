' Holds the form's per-instance state (flags, log text, a selected module, signal names and a
' window-move flag, all starting false or empty) and builds and releases its designer-created
' components.
Imports Telegram.Bot
Imports Telegram.Bot.Types.ReplyMarkups
Imports Telegram.Bot.Types
Imports System.Drawing.Imaging
Imports Newtonsoft.Json.Linq
Imports Concord

Partial Public Class CTActionCenter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim ActionGo As Boolean = False
    Dim UploadStatus As Boolean = False

    Dim LogMsg As String = ""
    Dim LogGroup As String = ""

#Region "Query 查询数据逻辑"
    Dim SelectModule As String = ""

#End Region

    Dim SubSignalName As String = ""
    Dim SubSignalSymbName As String = ""

#Region "移动窗体"

    Dim MoveStatus As Boolean = False

#End Region

    ''' <summary>
    ''' Builds the form's designer-created controls before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally runs the base disposal even if releasing the component container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
