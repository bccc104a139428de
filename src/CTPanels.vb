''' <summary>
''' 交易視窗旁的面板：無邊框、不顯示於工作列，位置由透明幕布同步(CTOpacityScreen_Move)。
''' 左側面板在選單右方(同 FenriRenModule 大小)，右側面板貼齊交易視窗右緣。
''' </summary>
Public MustInherit Class CTSidePanel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LeftPanel is the size used by CTBackup, CTExchangeList, CTGroupStrategyList, CTRing,
    ''' CTNotify and CTFollowTrading. RightPanel is used by CTShortCut, CTMessages and
    ''' CTMessagesNotice.
    ''' </summary>
    Protected Shared ReadOnly LeftPanel As New Size(1036, 740)
    Protected Shared ReadOnly RightPanel As New Size(328, 420)

    ''' <summary>
    ''' Only the look and size are set here. With StartPosition set to Manual the form does not
    ''' place itself, so its Location must be set by other code.
    ''' </summary>
    Protected Sub New(PanelSize As Size)
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        BackColor = Color.FromArgb(212, 215, 224)
        ClientSize = PanelSize
    End Sub
End Class

Public Class CTBackup
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(LeftPanel)
    End Sub
End Class

Public Class CTExchangeList
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(LeftPanel)
    End Sub
End Class

Public Class CTGroupStrategyList
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(LeftPanel)
    End Sub
End Class

Public Class CTRing
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(LeftPanel)
    End Sub
End Class

Public Class CTShortCut
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(RightPanel)
    End Sub
End Class

Public Class CTMessages
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(RightPanel)
    End Sub
End Class

Public Class CTMessagesNotice
    Inherits CTSidePanel
    Public Sub New()
        MyBase.New(RightPanel)
    End Sub
End Class

''' <summary>
''' 通知設定；問題回報勾選日誌上傳時，Timer_CT_TG 將所選日期的日誌上傳至客服一次
''' </summary>
Public Class CTNotify
    Inherits CTSidePanel

    Friend WithEvents Timer_CT_TG As New Timer With {.Interval = 1000}

    Public Sub New()
        MyBase.New(LeftPanel)
    End Sub

    ''' <summary>
    ''' The timer is stopped first, so each Start gives a single upload attempt, even when reading
    ''' the log fails.
    ''' </summary>
    Private Sub Timer_CT_TG_Tick(sender As Object, e As EventArgs) Handles Timer_CT_TG.Tick
        Timer_CT_TG.Stop()
        Dim LogDate As Date = FenriRen.DateTimePicker_Log.Value
        Try
            ' The file name comes from the date picker as yyyyMMdd. If no log exists for that day,
            ' ReadAllLines throws, the error is logged, and nothing is uploaded.
            Dim Lines = IO.File.ReadAllLines(Application.StartupPath & "/Log/" & LogDate.ToString("yyyyMMdd") & ".txt")
            ' Lines are joined with "|" after the header, so a "|" inside a log line cannot be
            ' told apart from a line break.
            CTLogin.SetProblemUpload("【日誌 " & LogDate.ToString("yyyy/MM/dd") & "】|" & String.Join("|", Lines))
            FenriRen.Log_Add("系統", "上傳" & LogDate.ToString("yyyy/MM/dd") & "日誌紀錄至客服", True, True)
        Catch ex As Exception
            FenriRen.Log_Add("異常", "上傳日誌紀錄事件，" & ex.Message, True, True)
        End Try
    End Sub
End Class

''' <summary>
''' 跟單交易：跟單部位依庫存列表(dt_Acc_List)同步
''' </summary>
Public Class CTFollowTrading
    Inherits CTSidePanel

    Friend WithEvents DataGridView_Follow As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
    Private dt_Follow As DataTable

    Public Sub New()
        MyBase.New(LeftPanel)
        Controls.Add(DataGridView_Follow)
    End Sub

    ''' <summary>
    ''' e模式：成交商品的部位立即更新到跟單部位
    ''' </summary>
    Public Sub SeteToroFun2(dt As DataTable, Symb As String)
        ' On the first call the whole table is copied in before the single row is merged.
        If dt_Follow Is Nothing Then SeteToroFun3(dt)
        Dim DR As DataRow = dt.Rows.Find(Symb)
        ' LoadDataRow matches on the copied primary key, so it updates the symbol's existing row
        ' or adds it. A symbol that is not in dt changes nothing.
        If DR IsNot Nothing Then dt_Follow.LoadDataRow(DR.ItemArray, True)
    End Sub

    ''' <summary>
    ''' 跟單部位整批同步(庫存列表已無的商品一併移除)
    ''' </summary>
    Public Sub SeteToroFun3(dt As DataTable)
        ' A fresh copy replaces the previous table, which drops symbols no longer in dt, and the
        ' grid is rebound to it.
        dt_Follow = dt.Copy()
        DataGridView_Follow.DataSource = dt_Follow
    End Sub
End Class
